' Pairs an AssocId value with a RootCause as an Entity Framework entity with its own integer key.
' The parent RootCause is reached through the FK_RootCauseAssignedAssocs_RootCause relationship,
' both as the entity itself and as its EntityReference. RootCause exposes the same relationship
' from its side as the RootCauseAssignedAssocs collection.
Option Strict On
Imports System
Imports System.ComponentModel
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="RootCauseAssignedAssoc")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Partial Public Class RootCauseAssignedAssoc
    Inherits EntityObject
    '''<summary>
    ''' Create a new RootCauseAssignedAssoc object.
    '''</summary>
    '''<param name="rootCauseAssignedAssocId">Initial value of the RootCauseAssignedAssocId property.</param>
    '''<param name="assocId">Initial value of the AssocId property.</param>
    Public Shared Function CreateRootCauseAssignedAssoc(rootCauseAssignedAssocId As Integer, assocId As Integer) As RootCauseAssignedAssoc
        ' The factory sets the two non-nullable scalars only. The parent RootCause is not set here
        ' and has to be attached through RootCause or RootCauseReference.
        Dim newAssignedAssoc As New RootCauseAssignedAssoc()
        newAssignedAssoc.RootCauseAssignedAssocId = rootCauseAssignedAssocId
        newAssignedAssoc.AssocId = assocId
        Return newAssignedAssoc
    End Function

    '''<summary>
    ''' There are no comments for Property RootCauseAssignedAssocId in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property RootCauseAssignedAssocId() As Integer
        Get
            Return _RootCauseAssignedAssocId
        End Get
        Set(value As Integer)
            ' The guard works as on the other key setters: reassigning the current key (0 on a
            ' fresh object) raises no notifications.
            If _RootCauseAssignedAssocId <> value Then
                OnRootCauseAssignedAssocIdChanging(value)
                ReportPropertyChanging("RootCauseAssignedAssocId")
                _RootCauseAssignedAssocId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("RootCauseAssignedAssocId")
                OnRootCauseAssignedAssocIdChanged()
            End If
        End Set
    End Property
    Private _RootCauseAssignedAssocId As Integer
    Partial Private Sub OnRootCauseAssignedAssocIdChanging(value As Integer)
    End Sub
    Partial Private Sub OnRootCauseAssignedAssocIdChanged()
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
            ' AssocId has no guard, so every assignment is reported as a change, even one with an
            ' equal value.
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
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_RootCauseAssignedAssocs_RootCause", "RootCause")>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    Public Property RootCause() As RootCause
        Get
            ' Reads Value from the EntityReference, which is Nothing when no RootCause is linked
            ' or the reference has not been loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RootCause)("SE0085VMSModel.FK_RootCauseAssignedAssocs_RootCause", "RootCause").Value
        End Get
        Set(value As RootCause)
            ' Setting Value points this entry at another RootCause, or drops the link when it is
            ' Nothing. The RootCause side sees the change through its RootCauseAssignedAssocs
            ' collection.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RootCause)("SE0085VMSModel.FK_RootCauseAssignedAssocs_RootCause", "RootCause").Value = value
        End Set
    End Property

    '''<summary>
    ''' There are no comments for RootCause in the schema.
    '''</summary>
    <BrowsableAttribute(False)>
    <DataMember()>
    Public Property RootCauseReference() As EntityReference(Of RootCause)
        Get
            ' Returns the reference object itself, which a caller can use to load or inspect the
            ' link; RootCause returns only the Value.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RootCause)("SE0085VMSModel.FK_RootCauseAssignedAssocs_RootCause", "RootCause")
        End Get
        Set(value As EntityReference(Of RootCause))
            ' A Nothing reference is ignored instead of clearing the link.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RootCause)("SE0085VMSModel.FK_RootCauseAssignedAssocs_RootCause", "RootCause", value)
            End If
        End Set
    End Property

End Class
