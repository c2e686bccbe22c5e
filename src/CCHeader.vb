' Maps the CCHeader entity type of SE0085VMSModel, the parent side of two one-to-many
' relationships. CCChartDefs holds the CCChartDef rows of FK_CCChartDef_CCHeader, and CCDatas
' holds the CCData rows of FK_CCData_CCHeader. Besides its Int32 key it carries nullable strings,
' flags, an ordering number, four nullable Double values and a byte array, each written through
' setters that report to the change tracker before and after the store. Adding an object to either
' collection links it to this header, which the child's CCHeader property then returns, because
' both ends name the same relationship.
Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization
Imports System.Data.Objects.DataClasses
Imports System.Xml.Serialization

''' <summary>
''' IsReference true lets a header and the children in its collections, which point back at it,
''' serialize as one graph without endless recursion.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="CCHeader"), _
 Serializable(), _
 DataContractAttribute(IsReference:=true)> _
Public Class CCHeader
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new CCHeader object.
    ''' </summary>
    '''<param name="cChdrId">Initial value of the CChdrId property.</param>
    Public Shared Function CreateCCHeader(cChdrId As Global.System.Int32) As CCHeader
        ' Only the key is set here. Strings, numbers and flags start as Nothing, and the two
        ' collections stay empty until children are added or loaded.
        Dim header As CCHeader = New CCHeader
        header.CChdrId = cChdrId
        Return header
    End Function

    #End Region

    #Region "Primitive Properties"
    
    ''' <summary>
    ''' EntityKeyProperty marks CChdrId as the key the ObjectContext tracks this header by.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True,IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CChdrId() As Global.System.Int32
        Get
            Return Me._CChdrId
        End Get
        Set(value As Global.System.Int32)
            ' Unchanged keys are not reported: with 3 stored, assigning 3 does nothing, whereas 4
            ' is bracketed by ReportPropertyChanging and ReportPropertyChanged.
            If ((Me._CChdrId = value) <> True) Then
                Me.ReportPropertyChanging("CChdrId")
                Me._CChdrId = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("CChdrId")
            End If
        End Set
    End Property
    Private _CChdrId As Global.System.Int32
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False,IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CCHdrName() As Global.System.String
        Get
            Return Me._CCHdrName
        End Get
        Set(value As Global.System.String)
            Me.ReportPropertyChanging("CCHdrName")
            ' True marks the string as nullable, matching IsNullable:=true in the attribute. The
            ' same flag appears on every String and Byte() setter of this class and must follow
            ' the attribute if a column changes.
            Me._CCHdrName = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CCHdrName")
        End Set
    End Property
    Private _CCHdrName As Global.System.String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False,IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CCHdrType() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._CCHdrType
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Int32))
            ' Nullable setters report without comparing values, so re-assigning CCHdrType still
            ' raises both notifications.
            Me.ReportPropertyChanging("CCHdrType")
            Me._CCHdrType = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCHdrType")
        End Set
    End Property
    Private _CCHdrType As Global.System.Nullable(Of Global.System.Int32)
    
    ''' <summary>
    ''' Form name, heading and titles are plain optional strings; this class enforces no length or
    ''' format on them.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False,IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CCHdrFormName() As Global.System.String
        Get
            Return Me._CCHdrFormName
        End Get
        Set(value As Global.System.String)
            Me.ReportPropertyChanging("CCHdrFormName")
            Me._CCHdrFormName = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CCHdrFormName")
        End Set
    End Property
    Private _CCHdrFormName As Global.System.String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False,IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CCHdrHeading() As Global.System.String
        Get
            Return Me._CCHdrHeading
        End Get
        Set(value As Global.System.String)
            Me.ReportPropertyChanging("CCHdrHeading")
            Me._CCHdrHeading = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CCHdrHeading")
        End Set
    End Property
    Private _CCHdrHeading As Global.System.String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False,IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CCHdrTitle1() As Global.System.String
        Get
            Return Me._CCHdrTitle1
        End Get
        Set(value As Global.System.String)
            Me.ReportPropertyChanging("CCHdrTitle1")
            Me._CCHdrTitle1 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CCHdrTitle1")
        End Set
    End Property
    Private _CCHdrTitle1 As Global.System.String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False,IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CCHdrTitle2() As Global.System.String
        Get
            Return Me._CCHdrTitle2
        End Get
        Set(value As Global.System.String)
            Me.ReportPropertyChanging("CCHdrTitle2")
            Me._CCHdrTitle2 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CCHdrTitle2")
        End Set
    End Property
    Private _CCHdrTitle2 As Global.System.String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False,IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CCHdrLogoGrpFile() As Global.System.String
        Get
            Return Me._CCHdrLogoGrpFile
        End Get
        Set(value As Global.System.String)
            Me.ReportPropertyChanging("CCHdrLogoGrpFile")
            Me._CCHdrLogoGrpFile = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CCHdrLogoGrpFile")
        End Set
    End Property
    Private _CCHdrLogoGrpFile As Global.System.String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False,IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CCHdrChartActive() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            Return Me._CCHdrChartActive
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Boolean))
            Me.ReportPropertyChanging("CCHdrChartActive")
            ' A nullable Boolean has three states, True, False and Nothing, so callers must handle
            ' Nothing rather than treat it as False.
            Me._CCHdrChartActive = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCHdrChartActive")
        End Set
    End Property
    Private _CCHdrChartActive As Global.System.Nullable(Of Global.System.Boolean)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False,IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CCHdrListOrder() As Global.System.Nullable(Of Global.System.Int32)
        Get
            ' This class enforces no uniqueness among headers here, so two headers may share a
            ' list order or have none.
            Return Me._CCHdrListOrder
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Int32))
            Me.ReportPropertyChanging("CCHdrListOrder")
            Me._CCHdrListOrder = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCHdrListOrder")
        End Set
    End Property
    Private _CCHdrListOrder As Global.System.Nullable(Of Global.System.Int32)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False,IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CCHdrUCLMax() As Global.System.Nullable(Of Global.System.Double)
        Get
            Return Me._CCHdrUCLMax
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Double))
            Me.ReportPropertyChanging("CCHdrUCLMax")
            ' No relation between CCHdrUCLMax and CCHdrLCLMin is checked; either can be set on its
            ' own, including to Nothing.
            Me._CCHdrUCLMax = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCHdrUCLMax")
        End Set
    End Property
    Private _CCHdrUCLMax As Global.System.Nullable(Of Global.System.Double)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False,IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CCHdrLCLMin() As Global.System.Nullable(Of Global.System.Double)
        Get
            Return Me._CCHdrLCLMin
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Double))
            Me.ReportPropertyChanging("CCHdrLCLMin")
            Me._CCHdrLCLMin = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCHdrLCLMin")
        End Set
    End Property
    Private _CCHdrLCLMin As Global.System.Nullable(Of Global.System.Double)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False,IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CCHdrHistoricalMean() As Global.System.Nullable(Of Global.System.Double)
        Get
            Return Me._CCHdrHistoricalMean
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Double))
            Me.ReportPropertyChanging("CCHdrHistoricalMean")
            Me._CCHdrHistoricalMean = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCHdrHistoricalMean")
        End Set
    End Property
    Private _CCHdrHistoricalMean As Global.System.Nullable(Of Global.System.Double)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False,IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CCHdrTargetMean() As Global.System.Nullable(Of Global.System.Double)
        Get
            Return Me._CCHdrTargetMean
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Double))
            Me.ReportPropertyChanging("CCHdrTargetMean")
            Me._CCHdrTargetMean = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCHdrTargetMean")
        End Set
    End Property
    Private _CCHdrTargetMean As Global.System.Nullable(Of Global.System.Double)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False,IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CCHdrKeyInMargin() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            Return Me._CCHdrKeyInMargin
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Boolean))
            Me.ReportPropertyChanging("CCHdrKeyInMargin")
            Me._CCHdrKeyInMargin = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCHdrKeyInMargin")
        End Set
    End Property
    Private _CCHdrKeyInMargin As Global.System.Nullable(Of Global.System.Boolean)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False,IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CCHdrGraphImage() As Global.System.Byte()
        Get
            ' Unlike the other getters, this one reads the array through GetValidValue instead of
            ' returning the field directly. A caller that changes the array's contents should
            ' assign it back through the setter so the change is reported.
            Return Global.System.Data.Objects.DataClasses.StructuralObject.GetValidValue(Me._CCHdrGraphImage)
        End Get
        Set(value As Global.System.Byte())
            Me.ReportPropertyChanging("CCHdrGraphImage")
            ' The array goes to SetValidValue with True for nullability, so assigning Nothing
            ' clears the image.
            Me._CCHdrGraphImage = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CCHdrGraphImage")
        End Set
    End Property
    ''' <summary>
    ''' Code inside the class that writes this field directly skips both change notifications.
    ''' </summary>
    Private _CCHdrGraphImage As Global.System.Byte()

    #End Region

    #Region "Navigation Properties"
    
    ''' <summary>
    ''' Collection end of FK_CCChartDef_CCHeader with role CCChartDef. The name must equal the one
    ''' CCChartDef uses for its CCHeader property, so adding here sets that property, and setting
    ''' that property adds here.
    ''' </summary>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_CCChartDef_CCHeader", "CCChartDef"),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property CCChartDefs() As EntityCollection(Of CCChartDef)
        Get
            ' Returns the live EntityCollection owned by the RelationshipManager, which stays
            ' empty until children are added or loaded with Load.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CCChartDef)("SE0085VMSModel.FK_CCChartDef_CCHeader", "CCChartDef")
        End Get
        Set(value As EntityCollection(Of CCChartDef))
            ' Nothing is ignored, so deserializing with no collection keeps the current one. A
            ' non-null collection is installed with InitializeRelatedCollection under the same
            ' relationship and role.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CCChartDef)("SE0085VMSModel.FK_CCChartDef_CCHeader", "CCChartDef", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Collection end of FK_CCData_CCHeader with role CCData, paired with CCData.CCHeader.
    ''' XmlIgnore and SoapIgnore leave both collections out of XML and SOAP output, while DataMember
    ''' keeps them in data contract output.
    ''' </summary>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_CCData_CCHeader", "CCData"),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property CCDatas() As EntityCollection(Of CCData)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CCData)("SE0085VMSModel.FK_CCData_CCHeader", "CCData")
        End Get
        Set(value As EntityCollection(Of CCData))
            ' As with CCChartDefs, a Nothing value leaves the existing collection untouched.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CCData)("SE0085VMSModel.FK_CCData_CCHeader", "CCData", value)
            End If
        End Set
    End Property

    #End Region

End Class
