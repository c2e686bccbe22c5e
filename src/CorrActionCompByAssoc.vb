' Defines the CorrActionCompByAssoc entity, which pairs its own integer key with an AssocId and
' links to one CorrectiveAction. Scalar columns are stored in private fields behind
' change-reporting setters. The CorrectiveAction link is held by the RelationshipManager and
' reached through a Value property and a reference property that share one relationship name.
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization


<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="CorrActionCompByAssoc")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Partial Public Class CorrActionCompByAssoc
    Inherits EntityObject
    
    ''' <summary>
    ''' Sets only the two non-nullable integers, and the CorrectiveAction link stays empty until it
    ''' is assigned. For example, CreateCorrActionCompByAssoc(3, 12) yields key 3 and AssocId 12,
    ''' each set through its setter so that change reporting runs.
    ''' </summary>
    Public Shared Function CreateCorrActionCompByAssoc(ByVal corrActionCompByAssocId As Integer, ByVal assocId As Integer) As CorrActionCompByAssoc
        Dim item As CorrActionCompByAssoc = New CorrActionCompByAssoc
        item.CorrActionCompByAssocId = corrActionCompByAssocId
        item.AssocId = assocId
        Return item
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property CorrActionCompByAssocId As Integer
        Get
            Return Me._CorrActionCompByAssocId
        End Get
        Set
            ' The key guard lets an equal value leave the tracker untouched.
            If (Me._CorrActionCompByAssocId <> value) Then
                Me.OnCorrActionCompByAssocIdChanging(value)
                Me.ReportPropertyChanging("CorrActionCompByAssocId")
                Me._CorrActionCompByAssocId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("CorrActionCompByAssocId")
                Me.OnCorrActionCompByAssocIdChanged
            End If
        End Set
    End Property
    Private _CorrActionCompByAssocId As Integer
    Partial Private Sub OnCorrActionCompByAssocIdChanging(value As Integer)
    End Sub
    Partial Private Sub OnCorrActionCompByAssocIdChanged
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property AssocId As Integer
        Get
            Return Me._AssocId
        End Get
        Set
            ' AssocId has no equality guard, so every assignment reports a change, including one
            ' that repeats the value already held.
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
    
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_CorrActionCompByAssocs_CorrectiveAction", "CorrectiveAction")>  _
    <System.Xml.Serialization.XmlIgnoreAttribute(),  _
     System.Xml.Serialization.SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property CorrectiveAction As CorrectiveAction
        Get
            ' The relationship name here must match the one in the
            ' EdmRelationshipNavigationPropertyAttribute above word for word; it is repeated in
            ' all four relationship calls of this class.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CorrectiveAction)("SE0085VMSModel.FK_CorrActionCompByAssocs_CorrectiveAction", "CorrectiveAction").Value
        End Get
        Set
            ' Setting Nothing removes the link; setting a CorrectiveAction relates it through the
            ' same reference the getter reads.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CorrectiveAction)("SE0085VMSModel.FK_CorrActionCompByAssocs_CorrectiveAction", "CorrectiveAction").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property CorrectiveActionReference As EntityReference(Of CorrectiveAction)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CorrectiveAction)("SE0085VMSModel.FK_CorrActionCompByAssocs_CorrectiveAction", "CorrectiveAction")
        End Get
        Set
            ' An assignment of Nothing is skipped, which leaves the existing reference unchanged
            ' rather than clearing it.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CorrectiveAction)("SE0085VMSModel.FK_CorrActionCompByAssocs_CorrectiveAction", "CorrectiveAction", value)
            End If
        End Set
    End Property
End Class
