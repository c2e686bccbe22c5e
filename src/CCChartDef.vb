' Maps the CCChartDef entity type of the SE0085VMSModel conceptual model onto an Entity Framework
' EntityObject. It holds an Int32 key, several nullable Int64, Int32 and String columns, and one
' CCHeader that owns the row through FK_CCChartDef_CCHeader. Every scalar setter wraps its store
' between ReportPropertyChanging and ReportPropertyChanged, so an attached ObjectContext sees the
' edit and the PropertyChanging and PropertyChanged events fire. CCHeader and CCHeaderReference
' both go through the RelationshipManager. They use the same relationship and role names that
' CCHeader.CCChartDefs uses from the other end, so setting either side changes one shared link.
Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization
Imports System.Data.Objects.DataClasses
Imports System.Xml.Serialization
Imports System.ComponentModel

''' <summary>
''' DataContract with IsReference true writes each object once and refers back to it afterwards.
''' This lets the cycle between a chart definition and its CCHeader, whose CCChartDefs lists it
''' again, be serialized without looping.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="CCChartDef"), _
 Serializable(), _
 DataContractAttribute(IsReference:=true)> _
Public Class CCChartDef
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new CCChartDef object.
    ''' </summary>
    '''<param name="cCDefId">Initial value of the CCDefId property.</param>
    Public Shared Function CreateCCChartDef(cCDefId As Global.System.Int32) As CCChartDef
        ' Only the key is required, because every other scalar column is nullable;
        ' CreateCCChartDef(7) gives CCDefId 7, with every other column left Nothing and no
        ' CCHeader linked.
        Dim chartDef As CCChartDef = New CCChartDef
        chartDef.CCDefId = cCDefId
        Return chartDef
    End Function

    #End Region

    #Region "Primitive Properties"
    
    ''' <summary>
    ''' EntityKeyProperty makes this the value the ObjectContext builds the entity key from when it
    ''' tracks or attaches the object.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True,IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CCDefId() As Global.System.Int32
        Get
            Return Me._CCDefId
        End Get
        Set(value As Global.System.Int32)
            ' Unlike the other setters, the key setter reports nothing when the value is
            ' unchanged. With 7 stored, assigning 7 does nothing, while assigning 8 raises
            ' Changing, stores 8 and raises Changed, so re-assigning the same key is never
            ' reported as an edit to the key.
            If ((Me._CCDefId = value) <> True) Then
                ' The two reports must bracket the write in this order, here and in every setter
                ' of this class.
                Me.ReportPropertyChanging("CCDefId")
                Me._CCDefId = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("CCDefId")
            End If
        End Set
    End Property
    ''' <summary>
    ''' The getter reads this field directly, and code inside the class that writes it bypasses the
    ''' change notifications the setter raises.
    ''' </summary>
    Private _CCDefId As Global.System.Int32
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False,IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CCDefResponsibleComposite() As Global.System.Nullable(Of Global.System.Int64)
        Get
            Return Me._CCDefResponsibleComposite
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Int64))
            ' Nullable columns report without comparing values, so setting
            ' CCDefResponsibleComposite to its current value still produces both notifications.
            Me.ReportPropertyChanging("CCDefResponsibleComposite")
            Me._CCDefResponsibleComposite = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCDefResponsibleComposite")
        End Set
    End Property
    Private _CCDefResponsibleComposite As Global.System.Nullable(Of Global.System.Int64)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False,IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CCDefAffectedComposite() As Global.System.Nullable(Of Global.System.Int64)
        Get
            Return Me._CCDefAffectedComposite
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Int64))
            Me.ReportPropertyChanging("CCDefAffectedComposite")
            Me._CCDefAffectedComposite = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCDefAffectedComposite")
        End Set
    End Property
    Private _CCDefAffectedComposite As Global.System.Nullable(Of Global.System.Int64)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False,IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CCDefDefectComposite() As Global.System.Nullable(Of Global.System.Int64)
        Get
            Return Me._CCDefDefectComposite
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Int64))
            Me.ReportPropertyChanging("CCDefDefectComposite")
            Me._CCDefDefectComposite = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCDefDefectComposite")
        End Set
    End Property
    Private _CCDefDefectComposite As Global.System.Nullable(Of Global.System.Int64)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False,IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CCDefDeviceComposite() As Global.System.Nullable(Of Global.System.Int64)
        Get
            Return Me._CCDefDeviceComposite
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Int64))
            Me.ReportPropertyChanging("CCDefDeviceComposite")
            Me._CCDefDeviceComposite = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCDefDeviceComposite")
        End Set
    End Property
    Private _CCDefDeviceComposite As Global.System.Nullable(Of Global.System.Int64)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False,IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CCDefQCProgramComposite() As Global.System.Nullable(Of Global.System.Int64)
        Get
            Return Me._CCDefQCProgramComposite
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Int64))
            Me.ReportPropertyChanging("CCDefQCProgramComposite")
            Me._CCDefQCProgramComposite = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCDefQCProgramComposite")
        End Set
    End Property
    Private _CCDefQCProgramComposite As Global.System.Nullable(Of Global.System.Int64)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False,IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CCDefChartType() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._CCDefChartType
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Int32))
            Me.ReportPropertyChanging("CCDefChartType")
            Me._CCDefChartType = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCDefChartType")
        End Set
    End Property
    Private _CCDefChartType As Global.System.Nullable(Of Global.System.Int32)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False,IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CCDefUpdateSched() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._CCDefUpdateSched
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Int32))
            Me.ReportPropertyChanging("CCDefUpdateSched")
            Me._CCDefUpdateSched = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCDefUpdateSched")
        End Set
    End Property
    Private _CCDefUpdateSched As Global.System.Nullable(Of Global.System.Int32)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False,IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CCDefMinSampleSize() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._CCDefMinSampleSize
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Int32))
            Me.ReportPropertyChanging("CCDefMinSampleSize")
            Me._CCDefMinSampleSize = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCDefMinSampleSize")
        End Set
    End Property
    Private _CCDefMinSampleSize As Global.System.Nullable(Of Global.System.Int32)
    
    ''' <summary>
    ''' String columns pass True as the second argument of SetValidValue, matching IsNullable:=true
    ''' in the attribute. If a column's nullability changes, the flag and the attribute must change
    ''' together.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False,IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CCDefWorkCenter() As Global.System.String
        Get
            Return Me._CCDefWorkCenter
        End Get
        Set(value As Global.System.String)
            Me.ReportPropertyChanging("CCDefWorkCenter")
            Me._CCDefWorkCenter = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CCDefWorkCenter")
        End Set
    End Property
    Private _CCDefWorkCenter As Global.System.String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False,IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CCDefWorkCtrFilter() As Global.System.String
        Get
            Return Me._CCDefWorkCtrFilter
        End Get
        Set(value As Global.System.String)
            Me.ReportPropertyChanging("CCDefWorkCtrFilter")
            Me._CCDefWorkCtrFilter = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CCDefWorkCtrFilter")
        End Set
    End Property
    Private _CCDefWorkCtrFilter As Global.System.String

    #End Region

    #Region "Navigation Properties"
    
    ''' <summary>
    ''' Reads or replaces the one CCHeader this definition belongs to, using the entity reference
    ''' for role CCHeader of FK_CCChartDef_CCHeader. Assigning a header adds this object to that
    ''' header's CCChartDefs. XmlIgnore and SoapIgnore leave the header out of XML and SOAP output,
    ''' while DataMember keeps it in data contract output.
    ''' </summary>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_CCChartDef_CCHeader", "CCHeader"),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property CCHeader() As CCHeader
        Get
            ' Value is Nothing when no header is linked or when the header has not been loaded;
            ' Load on CCHeaderReference brings it in.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CCHeader)("SE0085VMSModel.FK_CCChartDef_CCHeader", "CCHeader").Value
        End Get
        Set(value As CCHeader)
            ' The relationship name and role strings must stay identical to those in the getter,
            ' in CCHeaderReference and in the attribute above, or the property reads one link and
            ' writes another.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CCHeader)("SE0085VMSModel.FK_CCChartDef_CCHeader", "CCHeader").Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' Exposes the EntityReference itself, for callers that need Load, IsLoaded or the related key
    ''' rather than the header object. Browsable false hides it from designer property grids.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property CCHeaderReference() As EntityReference(Of CCHeader)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CCHeader)("SE0085VMSModel.FK_CCChartDef_CCHeader", "CCHeader")
        End Get
        Set(value As EntityReference(Of CCHeader))
            ' Assigning Nothing is ignored, so a serializer that supplies no reference leaves the
            ' existing one in place.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CCHeader)("SE0085VMSModel.FK_CCChartDef_CCHeader", "CCHeader", value)
            End If
        End Set
    End Property

    #End Region

End Class
