' Maps the CCData entity type of SE0085VMSModel. Each row carries an Int32 key, a label, two
' Double values, an Int32 group and a sample date, and is tied to one CCHeader through
' FK_CCData_CCHeader. Setters report each write to the change tracker through
' ReportPropertyChanging and ReportPropertyChanged. The navigation properties share the
' relationship that CCHeader.CCDatas reads from the other end.
Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization
Imports System.Data.Objects.DataClasses
Imports System.Xml.Serialization
Imports System.ComponentModel

''' <summary>
''' IsReference true lets a data contract serializer write a CCData and its CCHeader, which lists it
''' again in CCDatas, without recursing forever.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="CCData"), _
 Serializable(), _
 DataContractAttribute(IsReference:=true)> _
Public Class CCData
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new CCData object.
    ''' </summary>
    '''<param name="cCDataId">Initial value of the CCDataId property.</param>
    '''<param name="cCDataPointLabel">Initial value of the CCDataPointLabel property.</param>
    '''<param name="cCDataSubGroupCount">Initial value of the CCDataSubGroupCount property.</param>
    '''<param name="cCDataSubGroupSize">Initial value of the CCDataSubGroupSize property.</param>
    '''<param name="cCDataGroup">Initial value of the CCDataGroup property.</param>
    '''<param name="cCDataSampleDate">Initial value of the CCDataSampleDate property.</param>
    Public Shared Function CreateCCData(cCDataId As Global.System.Int32, cCDataPointLabel As Global.System.String, cCDataSubGroupCount As Global.System.Double, cCDataSubGroupSize As Global.System.Double, cCDataGroup As Global.System.Int32, cCDataSampleDate As Global.System.DateTime) As CCData
        ' Every scalar column here is non-nullable, so the factory takes a value for each.
        ' Building with New and skipping one leaves CCDataPointLabel as Nothing, a value the
        ' column is declared not to allow.
        Dim dataPoint As CCData = New CCData
        dataPoint.CCDataId = cCDataId
        dataPoint.CCDataPointLabel = cCDataPointLabel
        dataPoint.CCDataSubGroupCount = cCDataSubGroupCount
        dataPoint.CCDataSubGroupSize = cCDataSubGroupSize
        dataPoint.CCDataGroup = cCDataGroup
        dataPoint.CCDataSampleDate = cCDataSampleDate
        Return dataPoint
    End Function

    #End Region

    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True,IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CCDataId() As Global.System.Int32
        Get
            Return Me._CCDataId
        End Get
        Set(value As Global.System.Int32)
            ' Only a different key is reported: with CCDataId 12 stored, assigning 12 does
            ' nothing, while 13 is bracketed by the two notifications.
            If ((Me._CCDataId = value) <> True) Then
                Me.ReportPropertyChanging("CCDataId")
                Me._CCDataId = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("CCDataId")
            End If
        End Set
    End Property
    Private _CCDataId As Global.System.Int32
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False,IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CCDataPointLabel() As Global.System.String
        Get
            Return Me._CCDataPointLabel
        End Get
        Set(value As Global.System.String)
            Me.ReportPropertyChanging("CCDataPointLabel")
            ' False marks the label as not nullable, matching IsNullable:=false in the attribute
            ' above; the two must change together.
            Me._CCDataPointLabel = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("CCDataPointLabel")
        End Set
    End Property
    Private _CCDataPointLabel As Global.System.String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False,IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CCDataSubGroupCount() As Global.System.Double
        Get
            Return Me._CCDataSubGroupCount
        End Get
        Set(value As Global.System.Double)
            ' Non-key setters report unconditionally, so assigning the same count again still
            ' reaches the change tracker.
            Me.ReportPropertyChanging("CCDataSubGroupCount")
            Me._CCDataSubGroupCount = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCDataSubGroupCount")
        End Set
    End Property
    Private _CCDataSubGroupCount As Global.System.Double
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False,IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CCDataSubGroupSize() As Global.System.Double
        Get
            Return Me._CCDataSubGroupSize
        End Get
        Set(value As Global.System.Double)
            Me.ReportPropertyChanging("CCDataSubGroupSize")
            Me._CCDataSubGroupSize = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCDataSubGroupSize")
        End Set
    End Property
    Private _CCDataSubGroupSize As Global.System.Double
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False,IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CCDataGroup() As Global.System.Int32
        Get
            Return Me._CCDataGroup
        End Get
        Set(value As Global.System.Int32)
            Me.ReportPropertyChanging("CCDataGroup")
            Me._CCDataGroup = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCDataGroup")
        End Set
    End Property
    Private _CCDataGroup As Global.System.Int32
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False,IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CCDataSampleDate() As Global.System.DateTime
        Get
            Return Me._CCDataSampleDate
        End Get
        Set(value As Global.System.DateTime)
            Me.ReportPropertyChanging("CCDataSampleDate")
            Me._CCDataSampleDate = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CCDataSampleDate")
        End Set
    End Property
    Private _CCDataSampleDate As Global.System.DateTime

    #End Region

    #Region "Navigation Properties"
    
    ''' <summary>
    ''' Returns or sets the one CCHeader this point belongs to, through role CCHeader of
    ''' FK_CCData_CCHeader. The name strings must match CCHeader.CCDatas and CCHeaderReference, or
    ''' the two sides stop describing the same link. XmlIgnore and SoapIgnore keep the header out of
    ''' XML and SOAP output.
    ''' </summary>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_CCData_CCHeader", "CCHeader"),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property CCHeader() As CCHeader
        Get
            ' Nothing when no header is linked or when it has not been loaded into the context.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CCHeader)("SE0085VMSModel.FK_CCData_CCHeader", "CCHeader").Value
        End Get
        Set(value As CCHeader)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CCHeader)("SE0085VMSModel.FK_CCData_CCHeader", "CCHeader").Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gives access to the EntityReference itself, for example for Load or IsLoaded; Browsable
    ''' false hides it from designers.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property CCHeaderReference() As EntityReference(Of CCHeader)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CCHeader)("SE0085VMSModel.FK_CCData_CCHeader", "CCHeader")
        End Get
        Set(value As EntityReference(Of CCHeader))
            ' A Nothing reference from a serializer is skipped, leaving the reference the
            ' RelationshipManager already holds.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CCHeader)("SE0085VMSModel.FK_CCData_CCHeader", "CCHeader", value)
            End If
        End Set
    End Property

    #End Region

End Class
