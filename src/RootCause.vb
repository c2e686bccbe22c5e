' Holds one root-cause record as an Entity Framework entity object. Scalar properties carry its
' key, an Rv byte array, a Composite number, free-text details, due, completion and update dates,
' an updating login and a history text. Three navigation properties reach related
' ProductNonConformance, RootCauseAssignedAssoc and RootCauseCompByAssoc entities through the
' relationship manager. Each scalar setter runs the same order: a partial Changing hook,
' ReportPropertyChanging, the write through StructuralObject.SetValidValue, ReportPropertyChanged,
' then a partial Changed hook; the key setter does this only for a new value. The two Assoc
' classes point back here under the same relationship names, so the link can be made from either
' side.
Option Strict On
Imports System
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="RootCause")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Partial Public Class RootCause
    Inherits EntityObject
    '''<summary>
    ''' Create a new RootCause object.
    '''</summary>
    '''<param name="rootCauseId">Initial value of the RootCauseId property.</param>
    '''<param name="rootCauseRv">Initial value of the RootCauseRv property.</param>
    '''<param name="rootCauseComposite">Initial value of the RootCauseComposite property.</param>
    Public Shared Function CreateRootCause(rootCauseId As Integer, rootCauseRv As Byte(), rootCauseComposite As Long) As RootCause
        ' The factory fills only the three properties the model marks non-nullable; the dates,
        ' details, login and history stay Nothing until set. Each assignment goes through the
        ' property setters, so the change notifications run here too.
        Dim newRootCause As New RootCause()
        ' The key setter compares before writing, and a new object holds 0. So CreateRootCause(0,
        ' ...) leaves the key untouched and raises no notifications, while CreateRootCause(7, ...)
        ' runs the full Changing/Changed sequence once.
        newRootCause.RootCauseId = rootCauseId
        newRootCause.RootCauseRv = rootCauseRv
        newRootCause.RootCauseComposite = rootCauseComposite
        Return newRootCause
    End Function

    '''<summary>
    ''' There are no comments for Property RootCauseId in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property RootCauseId() As Integer
        Get
            Return _RootCauseId
        End Get
        Set(value As Integer)
            ' Only a differing key triggers the change sequence, so assigning the current key
            ' again does nothing. The other setters in this class have no such guard and report
            ' every assignment, even of an equal value.
            If _RootCauseId <> value Then
                OnRootCauseIdChanging(value)
                ' ReportPropertyChanging comes before the field write so the state manager is told
                ' while the old value is still in place; the matching ReportPropertyChanged
                ' follows the write.
                ReportPropertyChanging("RootCauseId")
                _RootCauseId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("RootCauseId")
                OnRootCauseIdChanged()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the entity key; it is 0 on a new object, which is what the guard in the
    ''' setter compares against.
    ''' </summary>
    Private _RootCauseId As Integer
    Partial Private Sub OnRootCauseIdChanging(value As Integer)
    End Sub
    Partial Private Sub OnRootCauseIdChanged()
    End Sub

    '''<summary>
    ''' There are no comments for Property RootCauseRv in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property RootCauseRv() As Byte()
        Get
            ' Unlike the other getters in this class, this one passes the stored array through
            ' StructuralObject.GetValidValue instead of returning the field directly.
            Return StructuralObject.GetValidValue(_RootCauseRv)
        End Get
        Set(value As Byte())
            ' There is no equality check, so assigning the same array again is still reported as a
            ' change.
            OnRootCauseRvChanging(value)
            ReportPropertyChanging("RootCauseRv")
            _RootCauseRv = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RootCauseRv")
            OnRootCauseRvChanged()
        End Set
    End Property
    Private _RootCauseRv As Byte()
    Partial Private Sub OnRootCauseRvChanging(value As Byte())
    End Sub
    Partial Private Sub OnRootCauseRvChanged()
    End Sub

    '''<summary>
    ''' There are no comments for Property RootCauseComposite in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property RootCauseComposite() As Long
        Get
            Return _RootCauseComposite
        End Get
        Set(value As Long)
            ' Composite is a Long with no range check in this class; any 64-bit value is stored as
            ' given.
            OnRootCauseCompositeChanging(value)
            ReportPropertyChanging("RootCauseComposite")
            _RootCauseComposite = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RootCauseComposite")
            OnRootCauseCompositeChanged()
        End Set
    End Property
    Private _RootCauseComposite As Long
    Partial Private Sub OnRootCauseCompositeChanging(value As Long)
    End Sub
    Partial Private Sub OnRootCauseCompositeChanged()
    End Sub

    '''<summary>
    ''' There are no comments for Property RootCauseDetails in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RootCauseDetails() As String
        Get
            Return _RootCauseDetails
        End Get
        Set(value As String)
            OnRootCauseDetailsChanging(value)
            ReportPropertyChanging("RootCauseDetails")
            ' True marks the details text as optional, matching IsNullable:=True on its attribute,
            ' so Nothing is an accepted value.
            _RootCauseDetails = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RootCauseDetails")
            OnRootCauseDetailsChanged()
        End Set
    End Property
    Private _RootCauseDetails As String
    Partial Private Sub OnRootCauseDetailsChanging(value As String)
    End Sub
    Partial Private Sub OnRootCauseDetailsChanged()
    End Sub

    '''<summary>
    ''' There are no comments for Property RootCauseDueDt in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RootCauseDueDt() As Nullable(Of Date)
        Get
            Return _RootCauseDueDt
        End Get
        Set(value As Nullable(Of Date))
            OnRootCauseDueDtChanging(value)
            ReportPropertyChanging("RootCauseDueDt")
            ' No check in this class relates the due date to RootCauseCompDt or
            ' RootCauseUpdatedDt, so any combination of the three, including Nothing, is stored.
            _RootCauseDueDt = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RootCauseDueDt")
            OnRootCauseDueDtChanged()
        End Set
    End Property
    Private _RootCauseDueDt As Nullable(Of Date)
    Partial Private Sub OnRootCauseDueDtChanging(value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnRootCauseDueDtChanged()
    End Sub

    '''<summary>
    ''' There are no comments for Property RootCauseCompDt in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RootCauseCompDt() As Nullable(Of Date)
        Get
            Return _RootCauseCompDt
        End Get
        Set(value As Nullable(Of Date))
            OnRootCauseCompDtChanging(value)
            ReportPropertyChanging("RootCauseCompDt")
            _RootCauseCompDt = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RootCauseCompDt")
            OnRootCauseCompDtChanged()
        End Set
    End Property
    Private _RootCauseCompDt As Nullable(Of Date)
    Partial Private Sub OnRootCauseCompDtChanging(value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnRootCauseCompDtChanged()
    End Sub

    '''<summary>
    ''' There are no comments for Property RootCauseUpdatedLogin in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RootCauseUpdatedLogin() As String
        Get
            Return _RootCauseUpdatedLogin
        End Get
        Set(value As String)
            OnRootCauseUpdatedLoginChanging(value)
            ReportPropertyChanging("RootCauseUpdatedLogin")
            ' The login text is optional, like the details, so Nothing is accepted.
            _RootCauseUpdatedLogin = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RootCauseUpdatedLogin")
            OnRootCauseUpdatedLoginChanged()
        End Set
    End Property
    Private _RootCauseUpdatedLogin As String
    Partial Private Sub OnRootCauseUpdatedLoginChanging(value As String)
    End Sub
    Partial Private Sub OnRootCauseUpdatedLoginChanged()
    End Sub

    '''<summary>
    ''' There are no comments for Property RootCauseUpdatedDt in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RootCauseUpdatedDt() As Nullable(Of Date)
        Get
            Return _RootCauseUpdatedDt
        End Get
        Set(value As Nullable(Of Date))
            OnRootCauseUpdatedDtChanging(value)
            ReportPropertyChanging("RootCauseUpdatedDt")
            ' No setter in this class stamps this date when other properties change; any update
            ' time comes from the code that sets the properties.
            _RootCauseUpdatedDt = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RootCauseUpdatedDt")
            OnRootCauseUpdatedDtChanged()
        End Set
    End Property
    Private _RootCauseUpdatedDt As Nullable(Of Date)
    Partial Private Sub OnRootCauseUpdatedDtChanging(value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnRootCauseUpdatedDtChanged()
    End Sub

    '''<summary>
    ''' There are no comments for Property RootCauseHistory in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RootCauseHistory() As String
        Get
            Return _RootCauseHistory
        End Get
        Set(value As String)
            OnRootCauseHistoryChanging(value)
            ReportPropertyChanging("RootCauseHistory")
            ' The history text is optional and is replaced whole on each assignment; nothing here
            ' appends to it.
            _RootCauseHistory = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RootCauseHistory")
            OnRootCauseHistoryChanged()
        End Set
    End Property
    Private _RootCauseHistory As String
    Partial Private Sub OnRootCauseHistoryChanging(value As String)
    End Sub
    Partial Private Sub OnRootCauseHistoryChanged()
    End Sub

    '''<summary>
    ''' There are no comments for ProductNonConformances in the schema.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_ProductNonConformance_RootCause", "ProductNonConformance")>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    Public Property ProductNonConformances() As EntityCollection(Of ProductNonConformance)
        Get
            ' Returns the collection that the relationship manager keeps for this entity under
            ' FK_ProductNonConformance_RootCause, with ProductNonConformance as the target role.
            ' The relationship and role strings must match the model exactly for the lookup to
            ' find the relationship.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProductNonConformance)("SE0085VMSModel.FK_ProductNonConformance_RootCause", "ProductNonConformance")
        End Get
        Set(value As EntityCollection(Of ProductNonConformance))
            ' A Nothing value is ignored, so this setter can only attach a supplied collection and
            ' never clears the existing one.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProductNonConformance)("SE0085VMSModel.FK_ProductNonConformance_RootCause", "ProductNonConformance", value)
            End If
        End Set
    End Property

    '''<summary>
    ''' There are no comments for RootCauseAssignedAssocs in the schema.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_RootCauseAssignedAssocs_RootCause", "RootCauseAssignedAssoc")>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    Public Property RootCauseAssignedAssocs() As EntityCollection(Of RootCauseAssignedAssoc)
        Get
            ' RootCauseAssignedAssoc.RootCause uses the same relationship name from the other end.
            ' Adding an item here and setting RootCause on that item describe one and the same
            ' link.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RootCauseAssignedAssoc)("SE0085VMSModel.FK_RootCauseAssignedAssocs_RootCause", "RootCauseAssignedAssoc")
        End Get
        Set(value As EntityCollection(Of RootCauseAssignedAssoc))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RootCauseAssignedAssoc)("SE0085VMSModel.FK_RootCauseAssignedAssocs_RootCause", "RootCauseAssignedAssoc", value)
            End If
        End Set
    End Property

    '''<summary>
    ''' There are no comments for RootCauseCompByAssocs in the schema.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_RootCauseCompByAssocs_RootCause", "RootCauseCompByAssoc")>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    Public Property RootCauseCompByAssocs() As EntityCollection(Of RootCauseCompByAssoc)
        Get
            ' This collection shares FK_RootCauseCompByAssocs_RootCause with
            ' RootCauseCompByAssoc.RootCause, so the two ends describe a single relationship.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RootCauseCompByAssoc)("SE0085VMSModel.FK_RootCauseCompByAssocs_RootCause", "RootCauseCompByAssoc")
        End Get
        Set(value As EntityCollection(Of RootCauseCompByAssoc))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RootCauseCompByAssoc)("SE0085VMSModel.FK_RootCauseCompByAssocs_RootCause", "RootCauseCompByAssoc", value)
            End If
        End Set
    End Property

End Class
