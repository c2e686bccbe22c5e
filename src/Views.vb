' Defines three Entity Framework entity classes, RCOpenVw, RCCompleteVw and RCCompByAssocVw, each
' bound by EdmEntityType to an entity type of the SE0085VMSModel conceptual model and built on one
' shared pattern. Each class has a shared factory that fills only the members flagged
' EntityKeyProperty:=True. Every scalar property setter runs a fixed sequence: a partial Changing
' hook, ReportPropertyChanging, a write through StructuralObject.SetValidValue,
' ReportPropertyChanged, then a partial Changed hook. Key setters skip that sequence when the
' value is unchanged and pass False as the nullability flag for strings, while non-key setters run
' every time and accept Nothing. The only state is each instance's private backing fields, which
' the EntityObject base reports to a tracking ObjectContext when one is attached and which data
' contract serialization reaches through the DataMember-marked properties.
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable()>
<DataContract(IsReference:=True)>
<EdmEntityType(NamespaceName:="SE0085VMSModel", Name:="RCOpenVw")>
Partial Public Class RCOpenVw
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Returns a new RCOpenVw with only its six key members assigned, leaving every nullable
    ''' property as Nothing for the caller to fill. Each assignment goes through the property
    ''' setter, so the guard and nullability rules of those setters apply here too. The instance is
    ''' not attached to any ObjectContext until the caller adds it.
    ''' </summary>
    Public Shared Function CreateRCOpenVw(ByVal rootCauseId As Integer, ByVal rootCauseAssignedAssocId As Integer, ByVal assocId As Integer, ByVal assocEmpId As Integer, ByVal assocFirstName As String, ByVal assocLastName As String) As RCOpenVw
        ' The new object has no change tracker yet, so the Report calls made by the assignments
        ' below only raise PropertyChanging and PropertyChanged and record nothing as modified.
        Dim newView As RCOpenVw = New RCOpenVw
        ' Worked case: rootCauseId = 0 equals the default of _RootCauseId, so the setter's guard
        ' skips everything and no event fires; rootCauseId = 42 runs the full sequence once and
        ' stores 42.
        newView.RootCauseId = rootCauseId
        newView.RootCauseAssignedAssocId = rootCauseAssignedAssocId
        newView.AssocId = assocId
        newView.AssocEmpId = assocEmpId
        ' String keys are compared with Visual Basic string rules, under which Nothing equals an
        ' empty string. Since the field starts as Nothing, passing Nothing or "" here leaves it
        ' Nothing without ever calling SetValidValue, so the factory raises no ConstraintException
        ' even though the member is declared non-nullable.
        newView.AssocFirstName = assocFirstName
        newView.AssocLastName = assocLastName
        ' RootCauseDetails, RootCauseDueDt and every contact member read back as Nothing on this
        ' result until the caller sets them.
        Return newView
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' Non-key nullable string. Unlike the key setters it has no equality guard, so assigning the
    ''' text it already holds still raises both notifications and reports the member to any change
    ''' tracker.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RootCauseDetails() As String
        Get
            Return _RootCauseDetails
        End Get
        Set(ByVal value As String)
            ' The order is required: the Changing hook and ReportPropertyChanging run while the
            ' field still holds the old value, so listeners and the tracker can read it, and
            ' ReportPropertyChanged and the Changed hook run after the write and see the new one.
            ' Moving the write earlier would hide the old value from them.
            OnRootCauseDetailsChanging(value)
            ReportPropertyChanging("RootCauseDetails")
            ' With True as the flag, SetValidValue returns the string unchanged, Nothing included;
            ' the key setters pass False, which makes it throw ConstraintException for Nothing.
            _RootCauseDetails = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RootCauseDetails")
            OnRootCauseDetailsChanged()
        End Set
    End Property
    ''' <summary>
    ''' Within the class only the setter above writes this field, so each change made through the
    ''' public API passes through the notification sequence.
    ''' </summary>
    Private _RootCauseDetails As String
    Partial Private Sub OnRootCauseDetailsChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnRootCauseDetailsChanged()
    End Sub

    ''' <summary>
    ''' Nullable date; Nothing means no value, and the Nullable overload of SetValidValue takes no
    ''' flag and returns whatever it is given.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RootCauseDueDt() As Global.System.Nullable(Of Date)
        Get
            Return _RootCauseDueDt
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            OnRootCauseDueDtChanging(value)
            ReportPropertyChanging("RootCauseDueDt")
            _RootCauseDueDt = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RootCauseDueDt")
            OnRootCauseDueDtChanged()
        End Set
    End Property
    ''' <summary>
    ''' Reads back Nothing on a factory-built instance, because the factory never assigns it.
    ''' </summary>
    Private _RootCauseDueDt As Global.System.Nullable(Of Date)
    Partial Private Sub OnRootCauseDueDtChanging(ByVal value As Global.System.Nullable(Of Date))
    End Sub
    Partial Private Sub OnRootCauseDueDtChanged()
    End Sub

    ''' <summary>
    ''' First of the six members flagged EntityKeyProperty:=True. Together they make the composite
    ''' key, so within one ObjectContext two rows with the same six values resolve to the same
    ''' entity regardless of their non-key columns.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property RootCauseId() As Integer
        Get
            Return _RootCauseId
        End Get
        Set(ByVal value As Integer)
            ' Equal values return before any hook or notification, so re-assigning the current key
            ' is a no-op. A different value on an entity a context is tracking in a state other
            ' than Added is refused by the Entity Framework change tracker, which does not let key
            ' members of tracked entities change.
            If _RootCauseId <> value Then
                OnRootCauseIdChanging(value)
                ReportPropertyChanging("RootCauseId")
                _RootCauseId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("RootCauseId")
                OnRootCauseIdChanged()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Starts at 0, the Integer default, which is why a zero factory argument produces no
    ''' notification.
    ''' </summary>
    Private _RootCauseId As Integer
    Partial Private Sub OnRootCauseIdChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnRootCauseIdChanged()
    End Sub

    ''' <summary>
    ''' A key member separate from AssocId; no setter in the class compares the two, so any pair of
    ''' integers is accepted.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property RootCauseAssignedAssocId() As Integer
        Get
            Return _RootCauseAssignedAssocId
        End Get
        Set(ByVal value As Integer)
            If _RootCauseAssignedAssocId <> value Then
                OnRootCauseAssignedAssocIdChanging(value)
                ReportPropertyChanging("RootCauseAssignedAssocId")
                ' The Integer overload of SetValidValue applies no range check, so zero and
                ' negative ids are stored exactly as passed.
                _RootCauseAssignedAssocId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("RootCauseAssignedAssocId")
                OnRootCauseAssignedAssocIdChanged()
            End If
        End Set
    End Property
    Private _RootCauseAssignedAssocId As Integer
    Partial Private Sub OnRootCauseAssignedAssocIdChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnRootCauseAssignedAssocIdChanged()
    End Sub

    ''' <summary>
    ''' Third integer key member, assigned by the factory between RootCauseAssignedAssocId and
    ''' AssocEmpId; that order has no effect, because no setter reads another member.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property AssocId() As Integer
        Get
            Return _AssocId
        End Get
        Set(ByVal value As Integer)
            If _AssocId <> value Then
                OnAssocIdChanging(value)
                ReportPropertyChanging("AssocId")
                _AssocId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("AssocId")
                OnAssocIdChanged()
            End If
        End Set
    End Property
    Private _AssocId As Integer
    Partial Private Sub OnAssocIdChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnAssocIdChanged()
    End Sub

    ''' <summary>
    ''' In Visual Basic, assigning Nothing to this Integer property passes 0. With the field at 7,
    ''' the guard sees 7 &lt;&gt; 0, runs the sequence and stores 0, so key integers have no
    ''' separate "no value" state.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property AssocEmpId() As Integer
        Get
            Return _AssocEmpId
        End Get
        Set(ByVal value As Integer)
            If _AssocEmpId <> value Then
                OnAssocEmpIdChanging(value)
                ReportPropertyChanging("AssocEmpId")
                _AssocEmpId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("AssocEmpId")
                OnAssocEmpIdChanged()
            End If
        End Set
    End Property
    Private _AssocEmpId As Integer
    Partial Private Sub OnAssocEmpIdChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnAssocEmpIdChanged()
    End Sub

    ''' <summary>
    ''' Optional string stored as given; SetValidValue with True keeps "" as "" and Nothing as
    ''' Nothing, so the two stay distinguishable here, unlike under the key setters' guard.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AssocLaborName() As String
        Get
            Return _AssocLaborName
        End Get
        Set(ByVal value As String)
            OnAssocLaborNameChanging(value)
            ReportPropertyChanging("AssocLaborName")
            _AssocLaborName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocLaborName")
            OnAssocLaborNameChanged()
        End Set
    End Property
    Private _AssocLaborName As String
    Partial Private Sub OnAssocLaborNameChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnAssocLaborNameChanged()
    End Sub

    ''' <summary>
    ''' String key member; the attribute's IsNullable:=False is enforced only by the False flag
    ''' passed to SetValidValue, which is reached only when the guard finds a difference.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property AssocFirstName() As String
        Get
            Return _AssocFirstName
        End Get
        Set(ByVal value As String)
            ' Traces: field Nothing and value "" are equal under VB rules, so nothing happens and
            ' the field stays Nothing. Field "abc" and value "xyz" differ, so the sequence runs
            ' and stores "xyz". Field "abc" and value Nothing differ, so SetValidValue throws
            ' ConstraintException after the Changing hook and ReportPropertyChanging have run, and
            ' the field keeps "abc".
            If _AssocFirstName <> value Then
                OnAssocFirstNameChanging(value)
                ReportPropertyChanging("AssocFirstName")
                _AssocFirstName = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("AssocFirstName")
                OnAssocFirstNameChanged()
            End If
        End Set
    End Property
    Private _AssocFirstName As String
    Partial Private Sub OnAssocFirstNameChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnAssocFirstNameChanged()
    End Sub

    ''' <summary>
    ''' DataMember sits on the property, not the field, so data contract serialization reads this
    ''' getter and writes through this setter; deserializing an instance therefore raises the same
    ''' notifications as a normal assignment.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AssocLogin() As String
        Get
            Return _AssocLogin
        End Get
        Set(ByVal value As String)
            OnAssocLoginChanging(value)
            ReportPropertyChanging("AssocLogin")
            _AssocLogin = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocLogin")
            OnAssocLoginChanged()
        End Set
    End Property
    Private _AssocLogin As String
    Partial Private Sub OnAssocLoginChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnAssocLoginChanged()
    End Sub

    ''' <summary>
    ''' The literal "AssocSESA" given to both Report calls is the name listeners receive, so
    ''' renaming the property means changing both literals with it.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AssocSESA() As String
        Get
            Return _AssocSESA
        End Get
        Set(ByVal value As String)
            OnAssocSESAChanging(value)
            ReportPropertyChanging("AssocSESA")
            _AssocSESA = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocSESA")
            OnAssocSESAChanged()
        End Set
    End Property
    Private _AssocSESA As String
    Partial Private Sub OnAssocSESAChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnAssocSESAChanged()
    End Sub

    ''' <summary>
    ''' Same guard and False flag as AssocFirstName: setting "xyz" over Nothing stores it with both
    ''' notifications, while setting "" over Nothing stores nothing and raises no events.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property AssocLastName() As String
        Get
            Return _AssocLastName
        End Get
        Set(ByVal value As String)
            If _AssocLastName <> value Then
                OnAssocLastNameChanging(value)
                ReportPropertyChanging("AssocLastName")
                _AssocLastName = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("AssocLastName")
                OnAssocLastNameChanged()
            End If
        End Set
    End Property
    Private _AssocLastName As String
    Partial Private Sub OnAssocLastNameChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnAssocLastNameChanged()
    End Sub

    ''' <summary>
    ''' Optional string with no format check in the setter; any text, an empty string or Nothing is
    ''' accepted as is.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AssocEmail() As String
        Get
            Return _AssocEmail
        End Get
        Set(ByVal value As String)
            OnAssocEmailChanging(value)
            ReportPropertyChanging("AssocEmail")
            _AssocEmail = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocEmail")
            OnAssocEmailChanged()
        End Set
    End Property
    Private _AssocEmail As String
    Partial Private Sub OnAssocEmailChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnAssocEmailChanged()
    End Sub

    ''' <summary>
    ''' Three-state value: True, False or Nothing. Reading .Value while it is Nothing throws
    ''' InvalidOperationException, so callers should test HasValue or use GetValueOrDefault.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AssocQCInsp() As Global.System.Nullable(Of Boolean)
        Get
            Return _AssocQCInsp
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            OnAssocQCInspChanging(value)
            ReportPropertyChanging("AssocQCInsp")
            _AssocQCInsp = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AssocQCInsp")
            OnAssocQCInspChanged()
        End Set
    End Property
    Private _AssocQCInsp As Global.System.Nullable(Of Boolean)
    Partial Private Sub OnAssocQCInspChanging(ByVal value As Global.System.Nullable(Of Boolean))
    End Sub
    Partial Private Sub OnAssocQCInspChanged()
    End Sub

    ''' <summary>
    ''' Also three-state; a Visual Basic If on this property treats Nothing as False, so an If test
    ''' cannot tell an unset value from an explicit False.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AssocActive() As Global.System.Nullable(Of Boolean)
        Get
            Return _AssocActive
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            OnAssocActiveChanging(value)
            ReportPropertyChanging("AssocActive")
            _AssocActive = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AssocActive")
            OnAssocActiveChanged()
        End Set
    End Property
    Private _AssocActive As Global.System.Nullable(Of Boolean)
    Partial Private Sub OnAssocActiveChanging(ByVal value As Global.System.Nullable(Of Boolean))
    End Sub
    Partial Private Sub OnAssocActiveChanged()
    End Sub

    ''' <summary>
    ''' Kept as text rather than a number, so separators and leading zeros survive exactly as
    ''' supplied.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AssocPhone() As String
        Get
            Return _AssocPhone
        End Get
        Set(ByVal value As String)
            OnAssocPhoneChanging(value)
            ReportPropertyChanging("AssocPhone")
            _AssocPhone = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocPhone")
            OnAssocPhoneChanged()
        End Set
    End Property
    Private _AssocPhone As String
    Partial Private Sub OnAssocPhoneChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnAssocPhoneChanged()
    End Sub

    ''' <summary>
    ''' Independent of AssocPhone; no setter here reads, joins or checks the two together.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AssocExt() As String
        Get
            Return _AssocExt
        End Get
        Set(ByVal value As String)
            OnAssocExtChanging(value)
            ReportPropertyChanging("AssocExt")
            _AssocExt = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocExt")
            OnAssocExtChanged()
        End Set
    End Property
    Private _AssocExt As String
    Partial Private Sub OnAssocExtChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnAssocExtChanged()
    End Sub

#End Region

End Class

<Serializable()>
<DataContract(IsReference:=True)>
<EdmEntityType(NamespaceName:="SE0085VMSModel", Name:="RCCompleteVw")>
Partial Public Class RCCompleteVw
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Takes the same six key values, in the same order, as CreateRCOpenVw and assigns them through
    ''' the setters. RCCompleteVw differs from RCOpenVw only by its extra RootCauseCompDt member,
    ''' and the two share no base beyond EntityObject, so neither can stand in for the other.
    ''' </summary>
    Public Shared Function CreateRCCompleteVw(ByVal rootCauseId As Integer, ByVal rootCauseAssignedAssocId As Integer, ByVal assocId As Integer, ByVal assocEmpId As Integer, ByVal assocFirstName As String, ByVal assocLastName As String) As RCCompleteVw
        ' The result is unrelated to any RCOpenVw holding the same key values; nothing here copies
        ' data between the two types.
        Dim newView As RCCompleteVw = New RCCompleteVw
        newView.RootCauseId = rootCauseId
        newView.RootCauseAssignedAssocId = rootCauseAssignedAssocId
        newView.AssocId = assocId
        newView.AssocEmpId = assocEmpId
        newView.AssocFirstName = assocFirstName
        newView.AssocLastName = assocLastName
        Return newView
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' Same unguarded nullable-string setter as RCOpenVw.RootCauseDetails, but the classes keep
    ''' separate fields, so a value set on one instance never appears on the other.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RootCauseDetails() As String
        Get
            Return _RootCauseDetails
        End Get
        Set(ByVal value As String)
            OnRootCauseDetailsChanging(value)
            ReportPropertyChanging("RootCauseDetails")
            _RootCauseDetails = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RootCauseDetails")
            OnRootCauseDetailsChanged()
        End Set
    End Property
    Private _RootCauseDetails As String
    Partial Private Sub OnRootCauseDetailsChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnRootCauseDetailsChanged()
    End Sub

    ''' <summary>
    ''' Optional date; the setter does not compare it with RootCauseCompDt, so any order between the
    ''' two dates is accepted.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RootCauseDueDt() As Global.System.Nullable(Of Date)
        Get
            Return _RootCauseDueDt
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            OnRootCauseDueDtChanging(value)
            ReportPropertyChanging("RootCauseDueDt")
            _RootCauseDueDt = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RootCauseDueDt")
            OnRootCauseDueDtChanged()
        End Set
    End Property
    Private _RootCauseDueDt As Global.System.Nullable(Of Date)
    Partial Private Sub OnRootCauseDueDtChanging(ByVal value As Global.System.Nullable(Of Date))
    End Sub
    Partial Private Sub OnRootCauseDueDtChanged()
    End Sub

    ''' <summary>
    ''' Of the three classes here, only RCCompleteVw declares this member; it is optional and stored
    ''' as given through the Nullable overload of SetValidValue.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RootCauseCompDt() As Global.System.Nullable(Of Date)
        Get
            Return _RootCauseCompDt
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            OnRootCauseCompDtChanging(value)
            ReportPropertyChanging("RootCauseCompDt")
            _RootCauseCompDt = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RootCauseCompDt")
            OnRootCauseCompDtChanged()
        End Set
    End Property
    Private _RootCauseCompDt As Global.System.Nullable(Of Date)
    Partial Private Sub OnRootCauseCompDtChanging(ByVal value As Global.System.Nullable(Of Date))
    End Sub
    Partial Private Sub OnRootCauseCompDtChanged()
    End Sub

    ''' <summary>
    ''' Key member; on an instance a context has loaded and is tracking, assigning a new value fails
    ''' inside ReportPropertyChanging before the field is written, so the old id stays in place.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property RootCauseId() As Integer
        Get
            Return _RootCauseId
        End Get
        Set(ByVal value As Integer)
            ' When the value is unchanged, neither partial hook runs, so an implementation of
            ' OnRootCauseIdChanging or OnRootCauseIdChanged never sees no-op writes to a key.
            If _RootCauseId <> value Then
                OnRootCauseIdChanging(value)
                ReportPropertyChanging("RootCauseId")
                _RootCauseId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("RootCauseId")
                OnRootCauseIdChanged()
            End If
        End Set
    End Property
    Private _RootCauseId As Integer
    Partial Private Sub OnRootCauseIdChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnRootCauseIdChanged()
    End Sub

    ''' <summary>
    ''' Present here and in RCOpenVw; RCCompByAssocVw has RootCauseCompByAssocId in the same factory
    ''' position instead.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property RootCauseAssignedAssocId() As Integer
        Get
            Return _RootCauseAssignedAssocId
        End Get
        Set(ByVal value As Integer)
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
    Partial Private Sub OnRootCauseAssignedAssocIdChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnRootCauseAssignedAssocIdChanged()
    End Sub

    ''' <summary>
    ''' The attribute's IsNullable:=False matches the plain Integer type, so this member has no
    ''' Nothing state to handle.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property AssocId() As Integer
        Get
            Return _AssocId
        End Get
        Set(ByVal value As Integer)
            If _AssocId <> value Then
                OnAssocIdChanging(value)
                ReportPropertyChanging("AssocId")
                _AssocId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("AssocId")
                OnAssocIdChanged()
            End If
        End Set
    End Property
    Private _AssocId As Integer
    Partial Private Sub OnAssocIdChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnAssocIdChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property AssocEmpId() As Integer
        Get
            Return _AssocEmpId
        End Get
        Set(ByVal value As Integer)
            If _AssocEmpId <> value Then
                OnAssocEmpIdChanging(value)
                ReportPropertyChanging("AssocEmpId")
                _AssocEmpId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("AssocEmpId")
                OnAssocEmpIdChanged()
            End If
        End Set
    End Property
    Private _AssocEmpId As Integer
    Partial Private Sub OnAssocEmpIdChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnAssocEmpIdChanged()
    End Sub

    ''' <summary>
    ''' Optional string with the same rules as RCOpenVw.AssocLaborName: no guard, Nothing allowed,
    ''' empty text kept.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AssocLaborName() As String
        Get
            Return _AssocLaborName
        End Get
        Set(ByVal value As String)
            OnAssocLaborNameChanging(value)
            ReportPropertyChanging("AssocLaborName")
            _AssocLaborName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocLaborName")
            OnAssocLaborNameChanged()
        End Set
    End Property
    Private _AssocLaborName As String
    Partial Private Sub OnAssocLaborNameChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnAssocLaborNameChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property AssocFirstName() As String
        Get
            Return _AssocFirstName
        End Get
        Set(ByVal value As String)
            If _AssocFirstName <> value Then
                OnAssocFirstNameChanging(value)
                ReportPropertyChanging("AssocFirstName")
                ' When this throws, OnAssocFirstNameChanging has already run with the rejected
                ' value, so an implementation of that hook must not assume the write that follows
                ' will succeed.
                _AssocFirstName = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("AssocFirstName")
                OnAssocFirstNameChanged()
            End If
        End Set
    End Property
    Private _AssocFirstName As String
    Partial Private Sub OnAssocFirstNameChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnAssocFirstNameChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AssocLogin() As String
        Get
            Return _AssocLogin
        End Get
        Set(ByVal value As String)
            OnAssocLoginChanging(value)
            ReportPropertyChanging("AssocLogin")
            _AssocLogin = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocLogin")
            OnAssocLoginChanged()
        End Set
    End Property
    Private _AssocLogin As String
    Partial Private Sub OnAssocLoginChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnAssocLoginChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AssocSESA() As String
        Get
            Return _AssocSESA
        End Get
        Set(ByVal value As String)
            OnAssocSESAChanging(value)
            ReportPropertyChanging("AssocSESA")
            _AssocSESA = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocSESA")
            OnAssocSESAChanged()
        End Set
    End Property
    Private _AssocSESA As String
    Partial Private Sub OnAssocSESAChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnAssocSESAChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property AssocLastName() As String
        Get
            Return _AssocLastName
        End Get
        Set(ByVal value As String)
            If _AssocLastName <> value Then
                OnAssocLastNameChanging(value)
                ReportPropertyChanging("AssocLastName")
                _AssocLastName = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("AssocLastName")
                OnAssocLastNameChanged()
            End If
        End Set
    End Property
    Private _AssocLastName As String
    Partial Private Sub OnAssocLastNameChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnAssocLastNameChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AssocEmail() As String
        Get
            Return _AssocEmail
        End Get
        Set(ByVal value As String)
            OnAssocEmailChanging(value)
            ReportPropertyChanging("AssocEmail")
            _AssocEmail = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocEmail")
            OnAssocEmailChanged()
        End Set
    End Property
    Private _AssocEmail As String
    Partial Private Sub OnAssocEmailChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnAssocEmailChanged()
    End Sub

    ''' <summary>
    ''' Nullable Boolean with no guard: assigning Nothing over True runs the whole sequence, and so
    ''' does assigning True over True.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AssocQCInsp() As Global.System.Nullable(Of Boolean)
        Get
            Return _AssocQCInsp
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            OnAssocQCInspChanging(value)
            ReportPropertyChanging("AssocQCInsp")
            _AssocQCInsp = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AssocQCInsp")
            OnAssocQCInspChanged()
        End Set
    End Property
    Private _AssocQCInsp As Global.System.Nullable(Of Boolean)
    Partial Private Sub OnAssocQCInspChanging(ByVal value As Global.System.Nullable(Of Boolean))
    End Sub
    Partial Private Sub OnAssocQCInspChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AssocActive() As Global.System.Nullable(Of Boolean)
        Get
            Return _AssocActive
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            OnAssocActiveChanging(value)
            ReportPropertyChanging("AssocActive")
            _AssocActive = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AssocActive")
            OnAssocActiveChanged()
        End Set
    End Property
    Private _AssocActive As Global.System.Nullable(Of Boolean)
    Partial Private Sub OnAssocActiveChanging(ByVal value As Global.System.Nullable(Of Boolean))
    End Sub
    Partial Private Sub OnAssocActiveChanged()
    End Sub

    ''' <summary>
    ''' Text with Nothing allowed; no setter here trims or normalizes it.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AssocPhone() As String
        Get
            Return _AssocPhone
        End Get
        Set(ByVal value As String)
            OnAssocPhoneChanging(value)
            ReportPropertyChanging("AssocPhone")
            _AssocPhone = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocPhone")
            OnAssocPhoneChanged()
        End Set
    End Property
    Private _AssocPhone As String
    Partial Private Sub OnAssocPhoneChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnAssocPhoneChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AssocExt() As String
        Get
            Return _AssocExt
        End Get
        Set(ByVal value As String)
            OnAssocExtChanging(value)
            ReportPropertyChanging("AssocExt")
            _AssocExt = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocExt")
            OnAssocExtChanged()
        End Set
    End Property
    Private _AssocExt As String
    Partial Private Sub OnAssocExtChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnAssocExtChanged()
    End Sub

#End Region

End Class

<Serializable()>
<DataContract(IsReference:=True)>
<EdmEntityType(NamespaceName:="SE0085VMSModel", Name:="RCCompByAssocVw")>
Partial Public Class RCCompByAssocVw
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Builds an RCCompByAssocVw from its six key members; the second parameter fills
    ''' RootCauseCompByAssocId, which sits where RootCauseAssignedAssocId sits in the other two
    ''' factories. This type declares no RootCauseDetails or date members, so beyond RootCauseId it
    ''' carries only associate columns.
    ''' </summary>
    Public Shared Function CreateRCCompByAssocVw(ByVal rootCauseId As Integer, ByVal rootCauseCompByAssocId As Integer, ByVal assocId As Integer, ByVal assocEmpId As Integer, ByVal assocFirstName As String, ByVal assocLastName As String) As RCCompByAssocVw
        Dim newView As RCCompByAssocVw = New RCCompByAssocVw
        newView.RootCauseId = rootCauseId
        newView.RootCauseCompByAssocId = rootCauseCompByAssocId
        newView.AssocId = assocId
        newView.AssocEmpId = assocEmpId
        newView.AssocFirstName = assocFirstName
        newView.AssocLastName = assocLastName
        Return newView
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' Same guarded key setter as in the other classes; an equal value, including 0 on a new
    ''' instance, causes no notification.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property RootCauseId() As Integer
        Get
            Return _RootCauseId
        End Get
        Set(ByVal value As Integer)
            If _RootCauseId <> value Then
                OnRootCauseIdChanging(value)
                ReportPropertyChanging("RootCauseId")
                _RootCauseId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("RootCauseId")
                OnRootCauseIdChanged()
            End If
        End Set
    End Property
    Private _RootCauseId As Integer
    Partial Private Sub OnRootCauseIdChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnRootCauseIdChanged()
    End Sub

    ''' <summary>
    ''' Second key member of this class, stored and guarded like RootCauseAssignedAssocId in the
    ''' other two; code that reads the second key from all three classes must use this name here.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property RootCauseCompByAssocId() As Integer
        Get
            Return _RootCauseCompByAssocId
        End Get
        Set(ByVal value As Integer)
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
    Partial Private Sub OnRootCauseCompByAssocIdChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnRootCauseCompByAssocIdChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property AssocId() As Integer
        Get
            Return _AssocId
        End Get
        Set(ByVal value As Integer)
            If _AssocId <> value Then
                OnAssocIdChanging(value)
                ReportPropertyChanging("AssocId")
                _AssocId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("AssocId")
                OnAssocIdChanged()
            End If
        End Set
    End Property
    Private _AssocId As Integer
    Partial Private Sub OnAssocIdChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnAssocIdChanged()
    End Sub

    ''' <summary>
    ''' Integer key; as in every key setter, the field is written only after ReportPropertyChanging
    ''' has returned, so a refusal by a change tracker leaves the old value.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property AssocEmpId() As Integer
        Get
            Return _AssocEmpId
        End Get
        Set(ByVal value As Integer)
            If _AssocEmpId <> value Then
                OnAssocEmpIdChanging(value)
                ReportPropertyChanging("AssocEmpId")
                _AssocEmpId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("AssocEmpId")
                OnAssocEmpIdChanged()
            End If
        End Set
    End Property
    Private _AssocEmpId As Integer
    Partial Private Sub OnAssocEmpIdChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnAssocEmpIdChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AssocLaborName() As String
        Get
            Return _AssocLaborName
        End Get
        Set(ByVal value As String)
            OnAssocLaborNameChanging(value)
            ReportPropertyChanging("AssocLaborName")
            _AssocLaborName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocLaborName")
            OnAssocLaborNameChanged()
        End Set
    End Property
    Private _AssocLaborName As String
    Partial Private Sub OnAssocLaborNameChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnAssocLaborNameChanged()
    End Sub

    ''' <summary>
    ''' String key; a fresh instance from the factory that was given Nothing or "" still holds
    ''' Nothing here, and no notification has ever fired for it.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property AssocFirstName() As String
        Get
            Return _AssocFirstName
        End Get
        Set(ByVal value As String)
            If _AssocFirstName <> value Then
                OnAssocFirstNameChanging(value)
                ReportPropertyChanging("AssocFirstName")
                _AssocFirstName = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("AssocFirstName")
                OnAssocFirstNameChanged()
            End If
        End Set
    End Property
    Private _AssocFirstName As String
    Partial Private Sub OnAssocFirstNameChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnAssocFirstNameChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AssocLogin() As String
        Get
            Return _AssocLogin
        End Get
        Set(ByVal value As String)
            OnAssocLoginChanging(value)
            ReportPropertyChanging("AssocLogin")
            _AssocLogin = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocLogin")
            OnAssocLoginChanged()
        End Set
    End Property
    Private _AssocLogin As String
    Partial Private Sub OnAssocLoginChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnAssocLoginChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AssocSESA() As String
        Get
            Return _AssocSESA
        End Get
        Set(ByVal value As String)
            OnAssocSESAChanging(value)
            ReportPropertyChanging("AssocSESA")
            _AssocSESA = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocSESA")
            OnAssocSESAChanged()
        End Set
    End Property
    Private _AssocSESA As String
    Partial Private Sub OnAssocSESAChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnAssocSESAChanged()
    End Sub

    ''' <summary>
    ''' Same rules as AssocFirstName; a change from "abc" to Nothing throws ConstraintException and
    ''' leaves "abc" in the field.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property AssocLastName() As String
        Get
            Return _AssocLastName
        End Get
        Set(ByVal value As String)
            If _AssocLastName <> value Then
                OnAssocLastNameChanging(value)
                ReportPropertyChanging("AssocLastName")
                _AssocLastName = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("AssocLastName")
                OnAssocLastNameChanged()
            End If
        End Set
    End Property
    Private _AssocLastName As String
    Partial Private Sub OnAssocLastNameChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnAssocLastNameChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AssocEmail() As String
        Get
            Return _AssocEmail
        End Get
        Set(ByVal value As String)
            OnAssocEmailChanging(value)
            ReportPropertyChanging("AssocEmail")
            _AssocEmail = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocEmail")
            OnAssocEmailChanged()
        End Set
    End Property
    Private _AssocEmail As String
    Partial Private Sub OnAssocEmailChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnAssocEmailChanged()
    End Sub

    ''' <summary>
    ''' Nothing passes through SetValidValue unchanged and stays distinct from False in the field.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AssocQCInsp() As Global.System.Nullable(Of Boolean)
        Get
            Return _AssocQCInsp
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            OnAssocQCInspChanging(value)
            ReportPropertyChanging("AssocQCInsp")
            _AssocQCInsp = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AssocQCInsp")
            OnAssocQCInspChanged()
        End Set
    End Property
    Private _AssocQCInsp As Global.System.Nullable(Of Boolean)
    Partial Private Sub OnAssocQCInspChanging(ByVal value As Global.System.Nullable(Of Boolean))
    End Sub
    Partial Private Sub OnAssocQCInspChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AssocActive() As Global.System.Nullable(Of Boolean)
        Get
            Return _AssocActive
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            OnAssocActiveChanging(value)
            ReportPropertyChanging("AssocActive")
            _AssocActive = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AssocActive")
            OnAssocActiveChanged()
        End Set
    End Property
    Private _AssocActive As Global.System.Nullable(Of Boolean)
    Partial Private Sub OnAssocActiveChanging(ByVal value As Global.System.Nullable(Of Boolean))
    End Sub
    Partial Private Sub OnAssocActiveChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AssocPhone() As String
        Get
            Return _AssocPhone
        End Get
        Set(ByVal value As String)
            OnAssocPhoneChanging(value)
            ReportPropertyChanging("AssocPhone")
            _AssocPhone = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocPhone")
            OnAssocPhoneChanged()
        End Set
    End Property
    Private _AssocPhone As String
    Partial Private Sub OnAssocPhoneChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnAssocPhoneChanged()
    End Sub

    ''' <summary>
    ''' Setting this raises PropertyChanging and then PropertyChanged with the name "AssocExt" every
    ''' time, even when the value is unchanged.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AssocExt() As String
        Get
            Return _AssocExt
        End Get
        Set(ByVal value As String)
            OnAssocExtChanging(value)
            ReportPropertyChanging("AssocExt")
            _AssocExt = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocExt")
            OnAssocExtChanged()
        End Set
    End Property
    ''' <summary>
    ''' Plain Private field like the others. Binary serialization under the Serializable attribute
    ''' copies fields directly, so restoring an instance that way bypasses the setters and raises no
    ''' notifications.
    ''' </summary>
    Private _AssocExt As String
    Partial Private Sub OnAssocExtChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnAssocExtChanged()
    End Sub

#End Region

End Class
