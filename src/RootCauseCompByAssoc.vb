' Pairs an AssocId value with a RootCause as an Entity Framework entity, alongside
' RootCauseAssignedAssoc but under its own relationship, FK_RootCauseCompByAssocs_RootCause. The
' key and AssocId are plain scalar properties. The parent is reachable both as the RootCause
' entity and as the EntityReference that holds it, and RootCause lists these entries in
' RootCauseCompByAssocs.
Option Strict On
Imports System
Imports System.ComponentModel
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="RootCauseCompByAssoc")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Partial Public Class RootCauseCompByAssoc
    Inherits EntityObject
    '''<summary>
    ''' Create a new RootCauseCompByAssoc object.
    '''</summary>
    '''<param name="rootCauseCompByAssocId">Initial value of the RootCauseCompByAssocId property.</param>
    '''<param name="assocId">Initial value of the AssocId property.</param>
    Public Shared Function CreateRootCauseCompByAssoc(rootCauseCompByAssocId As Integer, assocId As Integer) As RootCauseCompByAssoc
        ' Only the key and AssocId are set; a new entry has no RootCause until one is assigned or
        ' the entry is added to a RootCause's RootCauseCompByAssocs collection.
        Dim newCompByAssoc As New RootCauseCompByAssoc()
        newCompByAssoc.RootCauseCompByAssocId = rootCauseCompByAssocId
        newCompByAssoc.AssocId = assocId
        Return newCompByAssoc
    End Function

    '''<summary>
    ''' There are no comments for Property RootCauseCompByAssocId in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property RootCauseCompByAssocId() As Integer
        Get
            Return _RootCauseCompByAssocId
        End Get
        Set(value As Integer)
            ' The key change is reported only when the value differs; on a fresh object, passing 0
            ' skips the notifications entirely.
            If _RootCauseCompByAssocId <> value Then
                OnRootCauseCompByAssocIdChanging(value)
                ReportPropertyChanging("RootCauseCompByAssocId")
                _RootCauseCompByAssocId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("RootCauseCompByAssocId")
                OnRootCauseCompByAssocIdChanged()
            End If
        End Set
    End Property
    Private _RootCauseCompByAssocId As Integer
    Partial Private Sub OnRootCauseCompByAssocIdChanging(value As Integer)
    End Sub
    Partial Private Sub OnRootCauseCompByAssocIdChanged()
    End Sub

    '''<summary>
    ''' There are no comments for Property AssocId in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property AssocId() As Integer
        Get
            Return _AssocId
        End Get
        Set(value As Integer)
            ' This setter has no guard: every assignment raises the changing and changed reports,
            ' even of the same number.
            OnAssocIdChanging(value)
            ReportPropertyChanging("AssocId")
            _AssocId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AssocId")
            OnAssocIdChanged()
        End Set
    End Property
    Private _AssocId As Integer
    Partial Private Sub OnAssocIdChanging(value As Integer)
    End Sub
    Partial Private Sub OnAssocIdChanged()
    End Sub

    '''<summary>
    ''' There are no comments for RootCause in the schema.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_RootCauseCompByAssocs_RootCause", "RootCause")>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    Public Property RootCause() As RootCause
        Get
            ' Reads the linked RootCause through the reference's Value, which is Nothing when
            ' unlinked or not yet loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RootCause)("SE0085VMSModel.FK_RootCauseCompByAssocs_RootCause", "RootCause").Value
        End Get
        Set(value As RootCause)
            ' Assigning another RootCause moves this entry under it, and assigning Nothing removes
            ' the link; both ends share one relationship.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RootCause)("SE0085VMSModel.FK_RootCauseCompByAssocs_RootCause", "RootCause").Value = value
        End Set
    End Property

    '''<summary>
    ''' There are no comments for RootCause in the schema.
    '''</summary>
    <BrowsableAttribute(False)>
    <DataMember()>
    Public Property RootCauseReference() As EntityReference(Of RootCause)
        Get
            ' Exposes the EntityReference itself so callers can load or inspect the link without
            ' going through its Value.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RootCause)("SE0085VMSModel.FK_RootCauseCompByAssocs_RootCause", "RootCause")
        End Get
        Set(value As EntityReference(Of RootCause))
            ' Passing Nothing leaves the current reference in place.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RootCause)("SE0085VMSModel.FK_RootCauseCompByAssocs_RootCause", "RootCause", value)
            End If
        End Set
    End Property

End Class
