' Defines an Entity Framework entity for the SECTModel FlowLaneType type, with change tracking
' supplied by the EntityObject base class. Each property setter wraps its field write in
' ReportPropertyChanging and ReportPropertyChanged, so the context sees every edit. The factory
' builds an instance by passing its arguments through those same setters. ProdFlowLanes is not
' kept in a field; each access fetches it from the relationship manager under the
' FK_ProdFlowLanes_FlowLaneType association.
Imports System
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="FlowLaneType")> _
<Serializable()> _
<DataContractAttribute(IsReference:=True)> _
Partial Public Class FlowLaneType
    Inherits EntityObject

#Region "Factory Method"

    '''<summary>
    '''Create a new FlowLaneType object.
    '''</summary>
    '''<param name="fLTypeId">Initial value of the FLTypeId property.</param>
    '''<param name="fLTypeAbbr">Initial value of the FLTypeAbbr property.</param>
    '''<param name="fLTypeDesc">Initial value of the FLTypeDesc property.</param>
    Public Shared Function CreateFlowLaneType(ByVal fLTypeId As Int32, ByVal fLTypeAbbr As String, ByVal fLTypeDesc As String) As FlowLaneType
        ' The values go through the properties rather than the fields, so the string arguments are
        ' checked: Nothing for fLTypeAbbr or fLTypeDesc makes SetValidValue throw. FLTypeOrder,
        ' FLTypeControl, FLTypeValue and FLTypeActive are not set and start as Nothing.
        Dim flowLaneType As New FlowLaneType
        flowLaneType.FLTypeId = fLTypeId
        flowLaneType.FLTypeAbbr = fLTypeAbbr
        flowLaneType.FLTypeDesc = fLTypeDesc
        Return flowLaneType
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' FLTypeId alone is the entity key, so the context uses it to tell one tracked FlowLaneType
    ''' from another.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property FLTypeId() As Int32
        Get
            Return Me._FLTypeId
        End Get
        Set(ByVal value As Int32)
            ' Only a real change is reported. For example, CreateFlowLaneType(0, ...) on a new
            ' instance, whose field already holds 0, skips both notifications. Reassigning the
            ' current key of an attached entity therefore never reaches the change tracker, which
            ' refuses changes to key members.
            If Me._FLTypeId <> value Then
                Me.ReportPropertyChanging("FLTypeId")
                Me._FLTypeId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("FLTypeId")
            End If
        End Set
    End Property
    Private _FLTypeId As Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property FLTypeAbbr() As String
        Get
            Return Me._FLTypeAbbr
        End Get
        Set(ByVal value As String)
            ' Unlike the key setter, this one reports even when the new text equals the old.
            ' Assigning the same value therefore still records the property as modified.
            Me.ReportPropertyChanging("FLTypeAbbr")
            ' False marks the value as non-nullable, so SetValidValue throws a ConstraintException
            ' for Nothing; an empty string is accepted.
            Me._FLTypeAbbr = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("FLTypeAbbr")
        End Set
    End Property
    Private _FLTypeAbbr As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property FLTypeDesc() As String
        Get
            Return Me._FLTypeDesc
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("FLTypeDesc")
            Me._FLTypeDesc = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("FLTypeDesc")
        End Set
    End Property
    Private _FLTypeDesc As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property FLTypeOrder() As Nullable(Of Int32)
        Get
            Return Me._FLTypeOrder
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.ReportPropertyChanging("FLTypeOrder")
            ' For a Nullable(Of Int32), SetValidValue passes the value through, so Nothing is
            ' stored as given.
            Me._FLTypeOrder = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FLTypeOrder")
        End Set
    End Property
    Private _FLTypeOrder As Nullable(Of Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property FLTypeControl() As Nullable(Of Int32)
        Get
            Return Me._FLTypeControl
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.ReportPropertyChanging("FLTypeControl")
            Me._FLTypeControl = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FLTypeControl")
        End Set
    End Property
    Private _FLTypeControl As Nullable(Of Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property FLTypeValue() As Nullable(Of Int32)
        Get
            Return Me._FLTypeValue
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.ReportPropertyChanging("FLTypeValue")
            Me._FLTypeValue = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FLTypeValue")
        End Set
    End Property
    Private _FLTypeValue As Nullable(Of Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property FLTypeActive() As Nullable(Of Boolean)
        Get
            Return Me._FLTypeActive
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            Me.ReportPropertyChanging("FLTypeActive")
            Me._FLTypeActive = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FLTypeActive")
        End Set
    End Property
    Private _FLTypeActive As Nullable(Of Boolean)

#End Region
#Region "Navigation Properties"

    ''' <summary>
    ''' The collection is left out of XML and SOAP serialization but kept in the data contract.
    ''' IsReference on the class lets a shared or cyclic object graph be written by reference
    ''' instead of being duplicated.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_ProdFlowLanes_FlowLaneType", "ProdFlowLane")> _
    Public Property ProdFlowLanes() As EntityCollection(Of ProdFlowLane)
        Get
            ' Each call asks the relationship manager for this entity's end of the association.
            ' Later calls get the same EntityCollection, holding whatever related rows have been
            ' loaded or added.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProdFlowLane)("SECTModel.FK_ProdFlowLanes_FlowLaneType", "ProdFlowLane")
        End Get
        Set(ByVal value As EntityCollection(Of ProdFlowLane))
            ' Nothing is ignored, so the existing collection stays in place. A non-null collection
            ' is handed to InitializeRelatedCollection, which is how a deserialized collection is
            ' attached to this entity.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProdFlowLane)("SECTModel.FK_ProdFlowLanes_FlowLaneType", "ProdFlowLane", value)
            End If
        End Set
    End Property

#End Region

End Class
