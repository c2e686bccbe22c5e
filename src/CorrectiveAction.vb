Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization


<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="CorrectiveAction")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Partial Public Class CorrectiveAction
    Inherits EntityObject
    
    ''' <summary>
    ''' Only the key and CorrActRv are required here. Every nullable scalar starts as Nothing
    ''' and every related collection starts empty.
    ''' </summary>
    Public Shared Function CreateCorrectiveAction(ByVal corrActId As Integer, ByVal corrActRv As Byte()) As CorrectiveAction
        ' The new action is not attached to any ObjectContext here, so it stays detached and
        ' untracked until the caller adds or attaches it.
        Dim item As CorrectiveAction = New CorrectiveAction
        ' This goes through the property rather than the field, so the hooks and change reports
        ' run. On a fresh object the field is 0, so passing 0 fails the inequality test, nothing
        ' is raised and the key simply stays 0.
        item.CorrActId = corrActId
        ' The CorrActRv setter passes false as the nullable flag, so a Nothing array throws here
        ' and no action is returned. Callers must supply an array that is not Nothing.
        item.CorrActRv = corrActRv
        Return item
    End Function
    
    ''' <summary>
    ''' CorrActId is the only property in this class marked EntityKeyProperty true, so it alone
    ''' identifies an action to Entity Framework. One context cannot track two actions that share
    ''' the same CorrActId.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property CorrActId As Integer
        Get
            Return Me._CorrActId
        End Get
        Set
            ' A key write with the same value raises no events. Any other value on a tracked
            ' action is refused by Entity Framework.
            If (Me._CorrActId <> value) Then
                ' Order matters here. The Changing hook sees the new value while the field still
                ' holds the old one, and ReportPropertyChanging must run before the assignment so
                ' the old key can be captured. When no other partial declaration gives a hook a
                ' body, its call does nothing.
                Me.OnCorrActIdChanging(value)
                Me.ReportPropertyChanging("CorrActId")
                ' The field changes only between the two reports, so code that reads CorrActId
                ' inside OnCorrActIdChanging still gets the old key.
                Me._CorrActId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("CorrActId")
                ' The Changed hook runs last, after listeners have been told, so it sees the
                ' stored value.
                Me.OnCorrActIdChanged
            End If
        End Set
    End Property
    ''' <summary>
    ''' This holds 0 on a new instance until the factory or a materializer assigns it.
    ''' </summary>
    Private _CorrActId As Integer
    Partial Private Sub OnCorrActIdChanging(value As Integer)
    End Sub
    Partial Private Sub OnCorrActIdChanged
    End Sub
    
    ''' <summary>
    ''' IsNullable false here matches the false flag passed to SetValidValue in the setter. Both
    ''' state the same rule: CorrActRv must not be Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property CorrActRv As Byte()
        Get
            ' Reads go through GetValidValue, unlike the other properties in this class, which
            ' return their fields directly.
            Return StructuralObject.GetValidValue(Me._CorrActRv)
        End Get
        Set
            ' Unlike CorrActId, this setter has no equality check. Assigning the same array again
            ' still runs both hooks and both change reports.
            Me.OnCorrActRvChanging(value)
            ' ReportPropertyChanging precedes the assignment so change tracking captures the
            ' original bytes.
            Me.ReportPropertyChanging("CorrActRv")
            ' With false as the flag, a Nothing value throws at this point. By then
            ' OnCorrActRvChanging and ReportPropertyChanging have run, but the field keeps its
            ' previous bytes and ReportPropertyChanged is never reached.
            Me._CorrActRv = StructuralObject.SetValidValue(value,false)
            Me.ReportPropertyChanged("CorrActRv")
            Me.OnCorrActRvChanged
        End Set
    End Property
    ''' <summary>
    ''' This starts as Nothing on a new instance until the factory assigns it.
    ''' </summary>
    Private _CorrActRv As Byte()
    Partial Private Sub OnCorrActRvChanging(value As Byte())
    End Sub
    Partial Private Sub OnCorrActRvChanged
    End Sub
    
    ''' <summary>
    ''' Nothing means the date was never set. Read Value only after checking HasValue, or an
    ''' InvalidOperationException follows.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property CorrActDueDt As Nullable(Of Date)
        Get
            ' The stored Nullable is returned as it is, so callers get Nothing when no date was
            ' set.
            Return Me._CorrActDueDt
        End Get
        Set
            ' Each write runs both hooks and both change reports even when the new date equals the
            ' old one, because no comparison comes before them.
            Me.OnCorrActDueDtChanging(value)
            Me.ReportPropertyChanging("CorrActDueDt")
            ' For a Nullable(Of Date), Nothing is an accepted value, so clearing a date that was
            ' set does not throw.
            Me._CorrActDueDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CorrActDueDt")
            Me.OnCorrActDueDtChanged
        End Set
    End Property
    Private _CorrActDueDt As Nullable(Of Date)
    Partial Private Sub OnCorrActDueDtChanging(value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnCorrActDueDtChanged
    End Sub
    
    ''' <summary>
    ''' This has the same shape as CorrActDueDt. The two dates are independent, and nothing here
    ''' orders one before the other or requires one when the other is set.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property CorrActCompByDt As Nullable(Of Date)
        Get
            Return Me._CorrActCompByDt
        End Get
        Set
            Me.OnCorrActCompByDtChanging(value)
            Me.ReportPropertyChanging("CorrActCompByDt")
            ' An assigned Nothing is stored, so this date can be cleared after it was set.
            Me._CorrActCompByDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CorrActCompByDt")
            Me.OnCorrActCompByDtChanged
        End Set
    End Property
    Private _CorrActCompByDt As Nullable(Of Date)
    Partial Private Sub OnCorrActCompByDtChanging(value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnCorrActCompByDtChanged
    End Sub
    
    ''' <summary>
    ''' IsNullable true in the attribute matches the true flag the setter passes, so Nothing is a
    ''' legal value for the details.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property CorrActDetails As String
        Get
            ' This returns Nothing, not an empty string, when no details were set. Use
            ' String.IsNullOrEmpty when both should count as absent.
            Return Me._CorrActDetails
        End Get
        Set
            ' No equality check comes before the hooks, so assigning identical text again still
            ' reports a change.
            Me.OnCorrActDetailsChanging(value)
            Me.ReportPropertyChanging("CorrActDetails")
            ' True lets Nothing through, so the details may be absent. This differs from the
            ' required strings on CorrActItemsAffected.
            Me._CorrActDetails = StructuralObject.SetValidValue(value,true)
            Me.ReportPropertyChanged("CorrActDetails")
            Me.OnCorrActDetailsChanged
        End Set
    End Property
    Private _CorrActDetails As String
    Partial Private Sub OnCorrActDetailsChanging(value As String)
    End Sub
    Partial Private Sub OnCorrActDetailsChanged
    End Sub
    
    ''' <summary>
    ''' Counts and costs are whole numbers in an Int32, up to 2,147,483,647. A cost of 1234.56
    ''' cannot be held and must be rounded first. Nothing means unknown and is distinct from 0.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property CorrActIssuesCorrected As Nullable(Of Integer)
        Get
            ' Nothing comes back when the count was never recorded, and reading .Value on it then
            ' throws InvalidOperationException.
            Return Me._CorrActIssuesCorrected
        End Get
        Set
            Me.OnCorrActIssuesCorrectedChanging(value)
            Me.ReportPropertyChanging("CorrActIssuesCorrected")
            ' Negative counts are stored as given. This setter places no limit on the value beyond
            ' what an Int32 can hold.
            Me._CorrActIssuesCorrected = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CorrActIssuesCorrected")
            Me.OnCorrActIssuesCorrectedChanged
        End Set
    End Property
    ''' <summary>
    ''' This holds Nothing on a new instance, so an action created by the factory starts with the
    ''' count unknown.
    ''' </summary>
    Private _CorrActIssuesCorrected As Nullable(Of Integer)
    Partial Private Sub OnCorrActIssuesCorrectedChanging(value As Nullable(Of Integer))
    End Sub
    Partial Private Sub OnCorrActIssuesCorrectedChanged
    End Sub
    
    ''' <summary>
    ''' Adding the cost fields propagates Nothing: 500 + Nothing gives Nothing. Plain Integer
    ''' addition in Visual Basic checks overflow, so 2,000,000,000 + 500,000,000 throws an
    ''' OverflowException.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property CorrActICCostAvoided As Nullable(Of Integer)
        Get
            Return Me._CorrActICCostAvoided
        End Get
        Set
            Me.OnCorrActICCostAvoidedChanging(value)
            Me.ReportPropertyChanging("CorrActICCostAvoided")
            ' Like the other nullable Integer setters, this stores Nothing as given, so a cost
            ' that was recorded can be cleared back to unknown.
            Me._CorrActICCostAvoided = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CorrActICCostAvoided")
            Me.OnCorrActICCostAvoidedChanged
        End Set
    End Property
    Private _CorrActICCostAvoided As Nullable(Of Integer)
    Partial Private Sub OnCorrActICCostAvoidedChanging(value As Nullable(Of Integer))
    End Sub
    Partial Private Sub OnCorrActICCostAvoidedChanged
    End Sub
    
    ''' <summary>
    ''' CorrActIPDetails follows the same nullable-string pattern as CorrActDetails: both the
    ''' attribute and the true flag at the assignment allow Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property CorrActIPDetails As String
        Get
            Return Me._CorrActIPDetails
        End Get
        Set
            Me.OnCorrActIPDetailsChanging(value)
            Me.ReportPropertyChanging("CorrActIPDetails")
            ' Passing true here is what lets Nothing be stored. With false, as on CorrActRv, a
            ' Nothing value would throw instead.
            Me._CorrActIPDetails = StructuralObject.SetValidValue(value,true)
            Me.ReportPropertyChanged("CorrActIPDetails")
            Me.OnCorrActIPDetailsChanged
        End Set
    End Property
    Private _CorrActIPDetails As String
    Partial Private Sub OnCorrActIPDetailsChanging(value As String)
    End Sub
    Partial Private Sub OnCorrActIPDetailsChanged
    End Sub
    
    ''' <summary>
    ''' This pairs with CorrActIPCostAvoided below. Each is set on its own, and nothing here
    ''' requires one when the other holds a value.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property CorrActIssuesPrevented As Nullable(Of Integer)
        Get
            Return Me._CorrActIssuesPrevented
        End Get
        Set
            Me.OnCorrActIssuesPreventedChanging(value)
            Me.ReportPropertyChanging("CorrActIssuesPrevented")
            ' A count is stored without any comparison with CorrActIssuesCorrected, so both can be
            ' set, either can be set alone, or neither.
            Me._CorrActIssuesPrevented = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CorrActIssuesPrevented")
            Me.OnCorrActIssuesPreventedChanged
        End Set
    End Property
    Private _CorrActIssuesPrevented As Nullable(Of Integer)
    Partial Private Sub OnCorrActIssuesPreventedChanging(value As Nullable(Of Integer))
    End Sub
    Partial Private Sub OnCorrActIssuesPreventedChanged
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property CorrActIPCostAvoided As Nullable(Of Integer)
        Get
            Return Me._CorrActIPCostAvoided
        End Get
        Set
            Me.OnCorrActIPCostAvoidedChanging(value)
            Me.ReportPropertyChanging("CorrActIPCostAvoided")
            ' Worked example: with CorrActICCostAvoided at 200 and this at 300, their sum is 500.
            ' Clearing this to Nothing turns that same sum into Nothing, not 200.
            Me._CorrActIPCostAvoided = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CorrActIPCostAvoided")
            Me.OnCorrActIPCostAvoidedChanged
        End Set
    End Property
    Private _CorrActIPCostAvoided As Nullable(Of Integer)
    Partial Private Sub OnCorrActIPCostAvoidedChanging(value As Nullable(Of Integer))
    End Sub
    Partial Private Sub OnCorrActIPCostAvoidedChanged
    End Sub
    
    ''' <summary>
    ''' The one-time cost sits beside the issues-corrected and issues-prevented costs. A total
    ''' of all three is Nothing if any one is Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property CorrActOneTimeCostAv As Nullable(Of Integer)
        Get
            Return Me._CorrActOneTimeCostAv
        End Get
        Set
            Me.OnCorrActOneTimeCostAvChanging(value)
            Me.ReportPropertyChanging("CorrActOneTimeCostAv")
            ' The value is stored without a comparison, so setting the same amount twice reports
            ' two changes to any listener.
            Me._CorrActOneTimeCostAv = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CorrActOneTimeCostAv")
            Me.OnCorrActOneTimeCostAvChanged
        End Set
    End Property
    Private _CorrActOneTimeCostAv As Nullable(Of Integer)
    Partial Private Sub OnCorrActOneTimeCostAvChanging(value As Nullable(Of Integer))
    End Sub
    Partial Private Sub OnCorrActOneTimeCostAvChanged
    End Sub
    
    ''' <summary>
    ''' CorrActSchedImpDt and CorrActActualImpDt below are separate nullable dates. Neither setter
    ''' compares them, so either may be later than the other or be set without the other.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property CorrActSchedImpDt As Nullable(Of Date)
        Get
            Return Me._CorrActSchedImpDt
        End Get
        Set
            Me.OnCorrActSchedImpDtChanging(value)
            Me.ReportPropertyChanging("CorrActSchedImpDt")
            Me._CorrActSchedImpDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CorrActSchedImpDt")
            Me.OnCorrActSchedImpDtChanged
        End Set
    End Property
    Private _CorrActSchedImpDt As Nullable(Of Date)
    Partial Private Sub OnCorrActSchedImpDtChanging(value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnCorrActSchedImpDtChanged
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property CorrActActualImpDt As Nullable(Of Date)
        Get
            Return Me._CorrActActualImpDt
        End Get
        Set
            Me.OnCorrActActualImpDtChanging(value)
            Me.ReportPropertyChanging("CorrActActualImpDt")
            ' An actual date can be stored while CorrActSchedImpDt is still Nothing, because this
            ' setter checks nothing but the value it receives.
            Me._CorrActActualImpDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CorrActActualImpDt")
            Me.OnCorrActActualImpDtChanged
        End Set
    End Property
    Private _CorrActActualImpDt As Nullable(Of Date)
    Partial Private Sub OnCorrActActualImpDtChanging(value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnCorrActActualImpDtChanged
    End Sub
    
    ''' <summary>
    ''' This is three-state. Used directly in an If condition, Nothing behaves as False, so "not
    ''' recorded" and "not complete" take the same branch unless HasValue is checked.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property CorrActFollowUpComp As Nullable(Of Boolean)
        Get
            Return Me._CorrActFollowUpComp
        End Get
        Set
            Me.OnCorrActFollowUpCompChanging(value)
            Me.ReportPropertyChanging("CorrActFollowUpComp")
            ' Nothing can be assigned back, which returns the flag to the not-recorded state.
            Me._CorrActFollowUpComp = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CorrActFollowUpComp")
            Me.OnCorrActFollowUpCompChanged
        End Set
    End Property
    Private _CorrActFollowUpComp As Nullable(Of Boolean)
    Partial Private Sub OnCorrActFollowUpCompChanging(value As Nullable(Of Boolean))
    End Sub
    Partial Private Sub OnCorrActFollowUpCompChanged
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property CorrActUpdatedLogin As String
        Get
            ' This returns the login exactly as stored, and Nothing when none was recorded.
            Return Me._CorrActUpdatedLogin
        End Get
        Set
            Me.OnCorrActUpdatedLoginChanging(value)
            Me.ReportPropertyChanging("CorrActUpdatedLogin")
            ' Nothing is accepted, so the login may be absent even when CorrActUpdatedDt has a
            ' value.
            Me._CorrActUpdatedLogin = StructuralObject.SetValidValue(value,true)
            Me.ReportPropertyChanged("CorrActUpdatedLogin")
            Me.OnCorrActUpdatedLoginChanged
        End Set
    End Property
    Private _CorrActUpdatedLogin As String
    Partial Private Sub OnCorrActUpdatedLoginChanging(value As String)
    End Sub
    Partial Private Sub OnCorrActUpdatedLoginChanged
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property CorrActUpdatedDt As Nullable(Of Date)
        Get
            Return Me._CorrActUpdatedDt
        End Get
        Set
            Me.OnCorrActUpdatedDtChanging(value)
            Me.ReportPropertyChanging("CorrActUpdatedDt")
            ' This date and CorrActUpdatedLogin are set by separate assignments, each raising its
            ' own pair of change reports. Nothing here sets one when the other changes.
            Me._CorrActUpdatedDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CorrActUpdatedDt")
            Me.OnCorrActUpdatedDtChanged
        End Set
    End Property
    Private _CorrActUpdatedDt As Nullable(Of Date)
    Partial Private Sub OnCorrActUpdatedDtChanging(value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnCorrActUpdatedDtChanged
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property CorrActHistory As String
        Get
            ' This returns the whole history string. Any appending happens in the caller, which
            ' then assigns the full new string back through this setter.
            Return Me._CorrActHistory
        End Get
        Set
            Me.OnCorrActHistoryChanging(value)
            Me.ReportPropertyChanging("CorrActHistory")
            ' History is stored as one nullable string. Appending to Nothing with & yields
            ' just the appended text, while calling a String method on Nothing throws.
            Me._CorrActHistory = StructuralObject.SetValidValue(value,true)
            ' Because the history is one string, listeners see a change to the whole value rather
            ' than to a single appended entry.
            Me.ReportPropertyChanged("CorrActHistory")
            Me.OnCorrActHistoryChanged
        End Set
    End Property
    Private _CorrActHistory As String
    Partial Private Sub OnCorrActHistoryChanging(value As String)
    End Sub
    Partial Private Sub OnCorrActHistoryChanged
    End Sub
    
    ''' <summary>
    ''' These collections are excluded from XML and SOAP output so serializing an action does
    ''' not recurse through each child back to the action.
    ''' </summary>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_CAEffective_CorrectiveAction", "CAEffective"),  _
     System.Xml.Serialization.XmlIgnoreAttribute(),  _
     System.Xml.Serialization.SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property CAEffectives As EntityCollection(Of CAEffective)
        Get
            ' The getter always returns an EntityCollection. On a tracked action, an empty one
            ' may mean the rows are not loaded yet rather than that none exist.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CAEffective)("SE0085VMSModel.FK_CAEffective_CorrectiveAction", "CAEffective")
        End Get
        Set
            ' Nothing is skipped. The setter exists so a serializer that assigns properties
            ' can restore the collection.
            If (Not (value) Is Nothing) Then
                ' The given collection becomes the one the relationship manager uses for this
                ' association end. Later reads go through GetRelatedCollection with the same
                ' association and role names.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CAEffective)("SE0085VMSModel.FK_CAEffective_CorrectiveAction", "CAEffective", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The association name and role in this attribute must match the strings in the getter and
    ''' setter below, because the relationship manager finds the end by those strings.
    ''' </summary>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_CorrActionCompByAssocs_CorrectiveAction", "CorrActionCompByAssoc"),  _
     System.Xml.Serialization.XmlIgnoreAttribute(),  _
     System.Xml.Serialization.SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property CorrActionCompByAssocs As EntityCollection(Of CorrActionCompByAssoc)
        Get
            ' Each read asks the relationship manager again instead of keeping a field in this
            ' class, so this property holds no state of its own.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CorrActionCompByAssoc)("SE0085VMSModel.FK_CorrActionCompByAssocs_CorrectiveAction", "CorrActionCompByAssoc")
        End Get
        Set
            ' A Nothing value is ignored, as in the other collection setters, so the current
            ' collection stays in place.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CorrActionCompByAssoc)("SE0085VMSModel.FK_CorrActionCompByAssocs_CorrectiveAction", "CorrActionCompByAssoc", value)
            End If
        End Set
    End Property
    
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_CorrActItemsAffected_CorrectiveAction", "CorrActItemsAffected"),  _
     System.Xml.Serialization.XmlIgnoreAttribute(),  _
     System.Xml.Serialization.SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property CorrActItemsAffecteds As EntityCollection(Of CorrActItemsAffected)
        Get
            ' Adding an item to the returned collection links that item to this action, and
            ' removing it breaks that link in the relationship manager.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CorrActItemsAffected)("SE0085VMSModel.FK_CorrActItemsAffected_CorrectiveAction", "CorrActItemsAffected")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CorrActItemsAffected)("SE0085VMSModel.FK_CorrActItemsAffected_CorrectiveAction", "CorrActItemsAffected", value)
            End If
        End Set
    End Property
    
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_CorrectiveActionAssignedAssocs_CorrectiveAction", "CorrectiveActionAssignedAssoc"),  _
     System.Xml.Serialization.XmlIgnoreAttribute(),  _
     System.Xml.Serialization.SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property CorrectiveActionAssignedAssocs As EntityCollection(Of CorrectiveActionAssignedAssoc)
        Get
            ' The same pattern applies: the association string is prefixed with the model
            ' namespace SE0085VMSModel, and the role names the child end.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CorrectiveActionAssignedAssoc)("SE0085VMSModel.FK_CorrectiveActionAssignedAssocs_CorrectiveAction", "CorrectiveActionAssignedAssoc")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CorrectiveActionAssignedAssoc)("SE0085VMSModel.FK_CorrectiveActionAssignedAssocs_CorrectiveAction", "CorrectiveActionAssignedAssoc", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nonconformances link to the action through this association. The name string must match
    ''' the attribute above exactly.
    ''' </summary>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_ProductNonConformance_CorrectiveAction", "ProductNonConformance"),  _
     System.Xml.Serialization.XmlIgnoreAttribute(),  _
     System.Xml.Serialization.SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property ProductNonConformances As EntityCollection(Of ProductNonConformance)
        Get
            ' A nonconformance added here is linked to this action through the
            ' FK_ProductNonConformance_CorrectiveAction association when changes are tracked.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProductNonConformance)("SE0085VMSModel.FK_ProductNonConformance_CorrectiveAction", "ProductNonConformance")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProductNonConformance)("SE0085VMSModel.FK_ProductNonConformance_CorrectiveAction", "ProductNonConformance", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning Nothing here removes the action's type link. Assigning Nothing to
    ''' CorrectiveActionTypeReference changes nothing.
    ''' </summary>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_CorrectiveAction_CorrectiveActionTypes", "CorrectiveActionType"),  _
     System.Xml.Serialization.XmlIgnoreAttribute(),  _
     System.Xml.Serialization.SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property CorrectiveActionType As CorrectiveActionType
        Get
            ' Value on the reference returns Nothing when no type is related, or when the related
            ' type has not been loaded on a tracked action.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CorrectiveActionType)("SE0085VMSModel.FK_CorrectiveAction_CorrectiveActionTypes", "CorrectiveActionType").Value
        End Get
        Set
            ' This writes Value on the same EntityReference that CorrectiveActionTypeReference
            ' returns, so a type set here is visible through that reference, and the other way
            ' round.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CorrectiveActionType)("SE0085VMSModel.FK_CorrectiveAction_CorrectiveActionTypes", "CorrectiveActionType").Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is hidden from designers. Use it to Load the type or to set its EntityKey without
    ''' fetching the type row.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property CorrectiveActionTypeReference As EntityReference(Of CorrectiveActionType)
        Get
            ' This uses the same association and role strings as CorrectiveActionType, so both
            ' properties view one link.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CorrectiveActionType)("SE0085VMSModel.FK_CorrectiveAction_CorrectiveActionTypes", "CorrectiveActionType")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                ' The given EntityReference is handed to the relationship manager for this role,
                ' in the same way the collection setters hand over their collections.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CorrectiveActionType)("SE0085VMSModel.FK_CorrectiveAction_CorrectiveActionTypes", "CorrectiveActionType", value)
            End If
        End Set
    End Property
End Class
