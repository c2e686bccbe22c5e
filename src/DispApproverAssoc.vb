' Maps the SE0085VMSModel entity DispApproverAssoc, which is identified by DispApprvAssocId alone,
' carries a required AssocId, and has a single-valued link to ProductNonConformance over
' FK_DispApproverAssocs_ProductNonConformance. The factory sets the two scalars. The link can be
' set either as an entity through ProductNonConformance or as an EntityReference through
' ProductNonConformanceReference, and both resolve to the same related end, so a change through
' one is visible through the other.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Data.Objects.DataClasses
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="DispApproverAssoc")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class DispApproverAssoc
    Inherits EntityObject
#Region "Factory Method"

    ''' <summary>
    ''' Create a new DispApproverAssoc object.
    ''' </summary>
    ''' <param name="dispApprvAssocId">Initial value of the DispApprvAssocId property.</param>
    ''' <param name="assocId">Initial value of the AssocId property.</param>
    Public Shared Function CreateDispApproverAssoc(dispApprvAssocId As Integer, assocId As Integer) As DispApproverAssoc
        ' Example: dispApprvAssocId 0 leaves the key untouched and unreported because of its
        ' guard, whereas assocId always raises both notifications, even when it is 0.
        Dim newDispApproverAssoc As New DispApproverAssoc
        newDispApproverAssoc.DispApprvAssocId = dispApprvAssocId
        newDispApproverAssoc.AssocId = assocId
        Return newDispApproverAssoc
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=False, EntityKeyProperty:=True)>
    <DataMemberAttribute()>
    Public Property DispApprvAssocId() As Integer
        Get
            Return Me._DispApprvAssocId
        End Get
        Set(ByVal value As Integer)
            If (Me._DispApprvAssocId <> value) Then
                ReportPropertyChanging("DispApprvAssocId")
                Me._DispApprvAssocId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("DispApprvAssocId")
            End If
        End Set
    End Property
    Private _DispApprvAssocId As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property AssocId() As Integer
        Get
            Return Me._AssocId
        End Get
        Set(ByVal value As Integer)
            ' AssocId is not part of the key, so it has no equality guard and every assignment
            ' reports a change, even with the same number.
            Me.ReportPropertyChanging("AssocId")
            Me._AssocId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssocId")
        End Set
    End Property
    Private _AssocId As Integer

#End Region
#Region "Navigation Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_DispApproverAssocs_ProductNonConformance", "ProductNonConformance")>
    Public Property ProductNonConformance() As ProductNonConformance
        Get
            ' The namespace-qualified relationship name and the role name ProductNonConformance
            ' must match the model exactly. The getter, the setter and the Reference property all
            ' repeat this pair, so a rename must change all three. Value is Nothing when no
            ' related entity is present.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProductNonConformance)("SE0085VMSModel.FK_DispApproverAssocs_ProductNonConformance", "ProductNonConformance").Value
        End Get
        Set(ByVal value As ProductNonConformance)
            ' Assigning an entity changes the link through the shared EntityReference; assigning
            ' Nothing clears it.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProductNonConformance)("SE0085VMSModel.FK_DispApproverAssocs_ProductNonConformance", "ProductNonConformance").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property ProductNonConformanceReference() As EntityReference(Of ProductNonConformance)
        Get
            ' Returns the EntityReference itself, which exposes members such as Load and EntityKey
            ' that the entity-typed property hides.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProductNonConformance)("SE0085VMSModel.FK_DispApproverAssocs_ProductNonConformance", "ProductNonConformance")
        End Get
        Set(ByVal value As EntityReference(Of ProductNonConformance))
            ' DataMember makes this property part of data-contract serialization, which sets it
            ' during deserialization. A Nothing argument is ignored and the current reference left
            ' in place; only a real reference is passed to InitializeRelatedReference.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ProductNonConformance)("SE0085VMSModel.FK_DispApproverAssocs_ProductNonConformance", "ProductNonConformance", value)
            End If
        End Set
    End Property

#End Region

End Class
