' Defines an Entity Framework entity for the SECTModel type AssocAssigned, with an integer key,
' one required Int64 value and a single reference to an Associate. The Associate property reads
' and writes the related entity through the same EntityReference that AssociateReference exposes.
' Both come from the RelationshipManager under one relationship name and role, so each sees
' changes made through the other.
Imports System.ComponentModel
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="AssocAssigned")> _
<Serializable()> _
<DataContractAttribute(IsReference:=True)> _
Public Class AssocAssigned
    Inherits EntityObject
    #Region "Factory Method"

    ''' <summary>
    ''' Create a new AssocAssigned object.
    ''' </summary>
    ''' <param name="assocAsgId">Initial value of the AssocAsgId property.</param>
    ''' <param name="assocAreaComposite">Initial value of the AssocAreaComposite property.</param>
    Public Shared Function CreateAssocAssigned(assocAsgId As Int32, assocAreaComposite As Int64) As AssocAssigned
        ' Sets the key and the required AssocAreaComposite; the Associate relationship starts
        ' empty and is set separately.
        Dim newAssocAssigned As New AssocAssigned()
        newAssocAssigned.AssocAsgId = assocAsgId
        newAssocAssigned.AssocAreaComposite = assocAreaComposite
        Return newAssocAssigned
    End Function

    #End Region
    #Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property AssocAsgId() As Int32
        Get
            Return _AssocAsgId
        End Get
        Set(value As Int32)
            If (_AssocAsgId <> value) Then
                ReportPropertyChanging("AssocAsgId")
                _AssocAsgId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("AssocAsgId")
            End If
        End Set
    End Property
    Private _AssocAsgId As Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property AssocAreaComposite() As Int64
        Get
            Return _AssocAreaComposite
        End Get
        Set(value As Int64)
            ' Not a key in this entity, unlike in AssocAssignVw, so there is no equality guard and
            ' every assignment notifies.
            ReportPropertyChanging("AssocAreaComposite")
            _AssocAreaComposite = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AssocAreaComposite")
        End Set
    End Property
    Private _AssocAreaComposite As Int64

    #End Region
    #Region "Navigation Properties"

    <XmlIgnoreAttribute(), SoapIgnore()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_AssocAssigned_Associates", "Associate")> _
    Public Property Associate() As Associate
        Get
            ' Gives Nothing when the reference holds no Associate.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Associate)("SECTModel.FK_AssocAssigned_Associates", "Associate").Value
        End Get
        Set(value As Associate)
            ' Assigning Nothing removes the relationship. Assigning an entity replaces any
            ' previous Associate, since the reference holds at most one.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Associate)("SECTModel.FK_AssocAssigned_Associates", "Associate").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Browsable(False) hides the reference object from designer property grids. Through this
    ''' object a caller can reach members such as Load or EntityKey without going through the
    ''' Associate value.
    ''' </summary>
    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property AssociateReference() As EntityReference(Of Associate)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Associate)("SECTModel.FK_AssocAssigned_Associates", "Associate")
        End Get
        Set(value As EntityReference(Of Associate))
            ' A Nothing value is ignored. A non-Nothing reference is installed as this end's
            ' reference, as when deserialization supplies one.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Associate)("SECTModel.FK_AssocAssigned_Associates", "Associate", value)
            End If
        End Set
    End Property

    #End Region

End Class
