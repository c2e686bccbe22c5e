' Defines an Entity Framework entity for the SECTModel type AssocAssignType, with a factory for
' its required values, five scalar properties and two collection navigation properties. Each
' scalar setter wraps its field write between ReportPropertyChanging and ReportPropertyChanged, so
' the ObjectContext change tracker sees the edit. StructuralObject.SetValidValue applies the
' nullability declared in each property's attribute. The navigation properties hold no fields of
' their own. They read and install related collections through the RelationshipManager inherited
' from EntityObject, addressed by relationship name and target role.
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' The attributes bind the class to the model type by name for metadata lookup. IsReference:=True
''' makes DataContract serialization keep object identity, so an instance reachable by more than one
''' path is written once and referenced after that.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="AssocAssignType")> _
<Serializable()> _
<DataContractAttribute(IsReference:=True)> _
Public Class AssocAssignType
    Inherits EntityObject
    #Region "Factory Method"

    ''' <summary>
    ''' Create a new AssocAssignType object.
    ''' </summary>
    ''' <param name="assocAssignTypeId">Initial value of the AssocAssignTypeId property.</param>
    ''' <param name="assocAssignTypeDesc">Initial value of the AssocAssignTypeDesc property.</param>
    ''' <param name="assocAssignTypeCode">Initial value of the AssocAssignTypeCode property.</param>
    ''' <param name="assocAssignTypeValue">Initial value of the AssocAssignTypeValue property.</param>
    Public Shared Function CreateAssocAssignType(assocAssignTypeId As Int32, assocAssignTypeDesc As String, assocAssignTypeCode As Int64, assocAssignTypeValue As Int32) As AssocAssignType
        ' Only the non-nullable properties are set here; AssocAssignTypeActive stays Nothing.
        ' Every assignment goes through its property setter, so change notifications fire, and a
        ' Nothing description throws from SetValidValue.
        Dim newAssocAssignType As New AssocAssignType()
        newAssocAssignType.AssocAssignTypeId = assocAssignTypeId
        newAssocAssignType.AssocAssignTypeDesc = assocAssignTypeDesc
        newAssocAssignType.AssocAssignTypeCode = assocAssignTypeCode
        newAssocAssignType.AssocAssignTypeValue = assocAssignTypeValue
        Return newAssocAssignType
    End Function

    #End Region
    #Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property AssocAssignTypeId() As Int32
        Get
            Return _AssocAssignTypeId
        End Get
        Set(value As Int32)
            ' Only the key property compares before writing. Assigning 5 over a current 5 returns
            ' without notifying, while 7 over 5 raises changing, writes, then raises changed. The
            ' other setters in this class notify on every assignment, even of an equal value.
            If (_AssocAssignTypeId <> value) Then
                ReportPropertyChanging("AssocAssignTypeId")
                _AssocAssignTypeId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("AssocAssignTypeId")
            End If
        End Set
    End Property
    Private _AssocAssignTypeId As Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property AssocAssignTypeDesc() As String
        Get
            Return _AssocAssignTypeDesc
        End Get
        Set(value As String)
            ReportPropertyChanging("AssocAssignTypeDesc")
            ' False marks the string as required, so SetValidValue throws on Nothing instead of
            ' storing it, matching IsNullable:=False.
            _AssocAssignTypeDesc = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("AssocAssignTypeDesc")
        End Set
    End Property
    Private _AssocAssignTypeDesc As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property AssocAssignTypeCode() As Int64
        Get
            Return _AssocAssignTypeCode
        End Get
        Set(value As Int64)
            ReportPropertyChanging("AssocAssignTypeCode")
            _AssocAssignTypeCode = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AssocAssignTypeCode")
        End Set
    End Property
    Private _AssocAssignTypeCode As Int64

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocAssignTypeActive() As Nullable(Of Boolean)
        Get
            Return _AssocAssignTypeActive
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("AssocAssignTypeActive")
            ' The Nullable(Of Boolean) overload accepts Nothing, matching IsNullable:=True, so the
            ' flag has three states, and Nothing is not the same as False.
            _AssocAssignTypeActive = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AssocAssignTypeActive")
        End Set
    End Property
    Private _AssocAssignTypeActive As Nullable(Of Boolean)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property AssocAssignTypeValue() As Int32
        Get
            Return _AssocAssignTypeValue
        End Get
        Set(value As Int32)
            ReportPropertyChanging("AssocAssignTypeValue")
            _AssocAssignTypeValue = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AssocAssignTypeValue")
        End Set
    End Property
    Private _AssocAssignTypeValue As Int32

    #End Region
    #Region "Navigation Properties"

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the XML and SOAP serializers out of the related graph, while
    ''' DataMember still includes the collection in DataContract serialization.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnore()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_AssocLookup_AssocAssignType", "AssocLookup")> _
    Public Property AssocLookups() As EntityCollection(Of AssocLookup)
        Get
            ' Returns the collection the RelationshipManager keeps for this relationship end,
            ' created on first access. Adding to it or removing from it changes the relationship
            ' itself rather than a detached copy.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AssocLookup)("SECTModel.FK_AssocLookup_AssocAssignType", "AssocLookup")
        End Get
        Set(value As EntityCollection(Of AssocLookup))
            ' A Nothing value is ignored and the current collection stays in place. A non-Nothing
            ' collection is handed to the RelationshipManager to become this end's collection,
            ' which is how a deserialized collection gets attached.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AssocLookup)("SECTModel.FK_AssocLookup_AssocAssignType", "AssocLookup", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnore()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_OrdLineAssocAssigned_AssocAssign", "OrdLineAssocAssigned")> _
    Public Property OrdLineAssocAssigneds() As EntityCollection(Of OrdLineAssocAssigned)
        Get
            ' Same pattern as AssocLookups, for a second relationship whose other end is
            ' OrdLineAssocAssigned.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of OrdLineAssocAssigned)("SECTModel.FK_OrdLineAssocAssigned_AssocAssign", "OrdLineAssocAssigned")
        End Get
        Set(value As EntityCollection(Of OrdLineAssocAssigned))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of OrdLineAssocAssigned)("SECTModel.FK_OrdLineAssocAssigned_AssocAssign", "OrdLineAssocAssigned", value)
            End If
        End Set
    End Property

    #End Region

End Class
