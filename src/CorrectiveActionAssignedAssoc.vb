' Defines the CorrectiveActionAssignedAssoc entity: a key CorrActAssignedAssocId, an AssocId and a
' link to one CorrectiveAction. The factory sets both integers through their setters. The scalar
' setters report each field write to the change tracker. The link is held by the
' RelationshipManager under the relationship FK_CorrectiveActionAssignedAssocs_CorrectiveAction.
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization


<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="CorrectiveActionAssignedAssoc")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Partial Public Class CorrectiveActionAssignedAssoc
    Inherits EntityObject
    
    ''' <summary>
    ''' A factory call such as (8, 4) first runs the key setter, which fires because 8 differs from
    ''' the initial 0. It then runs the AssocId setter, which fires unconditionally.
    ''' </summary>
    Public Shared Function CreateCorrectiveActionAssignedAssoc(ByVal corrActAssignedAssocId As Integer, ByVal assocId As Integer) As CorrectiveActionAssignedAssoc
        Dim item As CorrectiveActionAssignedAssoc = New CorrectiveActionAssignedAssoc
        item.CorrActAssignedAssocId = corrActAssignedAssocId
        item.AssocId = assocId
        Return item
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property CorrActAssignedAssocId As Integer
        Get
            Return Me._CorrActAssignedAssocId
        End Get
        Set
            ' Comparing before notifying keeps an assignment of the same key from touching the
            ' tracker at all.
            If (Me._CorrActAssignedAssocId <> value) Then
                Me.OnCorrActAssignedAssocIdChanging(value)
                Me.ReportPropertyChanging("CorrActAssignedAssocId")
                Me._CorrActAssignedAssocId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("CorrActAssignedAssocId")
                Me.OnCorrActAssignedAssocIdChanged
            End If
        End Set
    End Property
    Private _CorrActAssignedAssocId As Integer
    Partial Private Sub OnCorrActAssignedAssocIdChanging(value As Integer)
    End Sub
    Partial Private Sub OnCorrActAssignedAssocIdChanged
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property AssocId As Integer
        Get
            Return Me._AssocId
        End Get
        Set
            ' Unlike the key, there is no comparison here: each assignment of AssocId runs both
            ' hooks and both notifications.
            Me.OnAssocIdChanging(value)
            Me.ReportPropertyChanging("AssocId")
            Me._AssocId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssocId")
            Me.OnAssocIdChanged
        End Set
    End Property
    Private _AssocId As Integer
    Partial Private Sub OnAssocIdChanging(value As Integer)
    End Sub
    Partial Private Sub OnAssocIdChanged
    End Sub
    
    ''' <summary>
    ''' XmlIgnore and SoapIgnore exclude the link from XML and SOAP output, while DataMember
    ''' includes it in data-contract output.
    ''' </summary>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_CorrectiveActionAssignedAssocs_CorrectiveAction", "CorrectiveAction"),  _
     System.Xml.Serialization.XmlIgnoreAttribute(),  _
     System.Xml.Serialization.SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property CorrectiveAction As CorrectiveAction
        Get
            ' Reads the related CorrectiveAction through the reference on each call, never from a
            ' cached field, so it reflects the relationship currently tracked for this entity.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CorrectiveAction)("SE0085VMSModel.FK_CorrectiveActionAssignedAssocs_CorrectiveAction", "CorrectiveAction").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CorrectiveAction)("SE0085VMSModel.FK_CorrectiveActionAssignedAssocs_CorrectiveAction", "CorrectiveAction").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property CorrectiveActionReference As EntityReference(Of CorrectiveAction)
        Get
            ' Exposes the EntityReference itself, so callers can Load it or test IsLoaded.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CorrectiveAction)("SE0085VMSModel.FK_CorrectiveActionAssignedAssocs_CorrectiveAction", "CorrectiveAction")
        End Get
        Set
            ' A Nothing assignment is skipped; otherwise InitializeRelatedReference binds the
            ' given reference to this entity under the same relationship name and role.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CorrectiveAction)("SE0085VMSModel.FK_CorrectiveActionAssignedAssocs_CorrectiveAction", "CorrectiveAction", value)
            End If
        End Set
    End Property
End Class
