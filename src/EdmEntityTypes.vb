' Defines four Entity Framework entity classes. Each is mapped by its EdmEntityTypeAttribute to a
' type of the same name in the SE0085VMSModel conceptual model. Each is also marked Serializable
' and DataContract with IsReference, so shared object references survive serialization. Each class
' pairs a Shared Create factory with properties over private backing fields, and the factory
' assigns exactly the members flagged EntityKeyProperty. Every setter wraps its write in
' ReportPropertyChanging and ReportPropertyChanged, which lets the change tracker record the old
' value and notify listeners. Key setters skip that whole sequence when the value is unchanged,
' while non-key setters report every assignment.
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="AssyPartAssignVw")> _
<Serializable()> _
<DataContractAttribute([IsReference]:=True)> _
Public Class AssyPartAssignVw
    Inherits EntityObject
    #Region "Factory Method"

    ''' <summary>
    '''Create a new AssyPartAssignVw object.
    ''' </summary>
    ''' <param name="nonConfId">The value for the NonConfId property.</param>
    ''' <param name="partAsgId">The value for the PartAsgId property.</param>
    ''' <param name="assyPartId">The value for the AssyPartId property.</param>
    ''' <param name="assyPartNum">The value for the AssyPartNum property.</param>
    ''' <param name="buyMake">The value for the BuyMake property.</param>
    ''' <param name="assyPartActive">The value for the AssyPartActive property.</param>
    Public Shared Function CreateAssyPartAssignVw(ByVal nonConfId As Global.System.Int32, ByVal partAsgId As Global.System.Int32, ByVal assyPartId As Global.System.Int32, ByVal assyPartNum As Global.System.String, ByVal buyMake As Global.System.Byte, ByVal assyPartActive As Global.System.Byte) As AssyPartAssignVw
        ' Builds a detached instance whose fields start at 0 or Nothing. Each of the six key
        ' values goes through its property setter rather than the field, so the equality guard and
        ' the null check apply. Example: CreateAssyPartAssignVw(5, 0, 9, "X", 1, 1) leaves
        ' PartAsgId untouched, because 0 already equals the default and the setter's guard skips
        ' it.
        Dim newItem As New AssyPartAssignVw()
        ' The six assignments do not depend on each other, so their order has no effect. A new key
        ' member would need both a parameter and an assignment here.
        newItem.NonConfId = nonConfId
        newItem.PartAsgId = partAsgId
        newItem.AssyPartId = assyPartId
        ' If assyPartNum is Nothing, the field is also Nothing and the guard sees them as equal.
        ' SetValidValue is then never reached, so the factory returns without the non-null check
        ' firing and AssyPartNum stays Nothing.
        newItem.AssyPartNum = assyPartNum
        newItem.BuyMake = buyMake
        newItem.AssyPartActive = assyPartActive
        ' The object is not attached to any context. Until the caller adds or attaches it, the two
        ' Report calls in each setter only raise the change events and record nothing.
        Return newItem
    End Function
    #End Region

    #Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property NonConfId() As Global.System.Int32
        Get
            ' Returns the backing field as stored; nothing is loaded or computed on read.
            Return _NonConfId
        End Get
        Set
            ' Comparing first means re-assigning the current key value does nothing. This matters
            ' because the tracker rejects any reported change to a key member of an attached
            ' entity, throwing from ReportPropertyChanging.
            If (_NonConfId <> value) Then
                ' Must run before the field is written so the tracker can record the original
                ' value. The string has to match the mapped property name exactly, or the tracker
                ' cannot find the member.
                ReportPropertyChanging("NonConfId")
                ' For an Int32, SetValidValue returns the value unchanged, so any 32-bit number is
                ' accepted, including zero and negatives.
                _NonConfId = StructuralObject.SetValidValue(value)
                ' Raised only after the new value is stored, so PropertyChanged listeners and the
                ' state entry read the updated value.
                ReportPropertyChanged("NonConfId")
            End If
        End Set
    End Property
    ''' <summary>
    ''' A new instance holds 0 here until the factory or a caller assigns a different number.
    ''' </summary>
    Private _NonConfId As Global.System.Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property PartAsgId() As Global.System.Int32
        Get
            Return _PartAsgId
        End Get
        Set
            ' Same guard as NonConfId: an unchanged PartAsgId produces no events. A real change on
            ' an attached entity is refused because this member is part of the key.
            If (_PartAsgId <> value) Then
                ReportPropertyChanging("PartAsgId")
                _PartAsgId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("PartAsgId")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Because of the guard, passing 0 to the factory leaves this field at its default without
    ''' raising any event.
    ''' </summary>
    Private _PartAsgId As Global.System.Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property AssyPartId() As Global.System.Int32
        Get
            Return _AssyPartId
        End Get
        Set
            ' AssyPartId follows the same compare-then-report pattern; both the Changing and
            ' Changed calls are skipped when the value matches.
            If (_AssyPartId <> value) Then
                ReportPropertyChanging("AssyPartId")
                _AssyPartId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("AssyPartId")
            End If
        End Set
    End Property
    Private _AssyPartId As Global.System.Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property AssyPartNum() As Global.System.String
        Get
            ' Returns Nothing until a non-empty string has been stored, since the field starts as
            ' Nothing and the guard below treats an empty string as equal to it.
            Return _AssyPartNum
        End Get
        Set
            ' Visual Basic string comparison treats Nothing and an empty string as equal. With the
            ' field at Nothing, assigning "" skips the block and the field stays Nothing, while
            ' assigning Nothing over "A1" counts as a change.
            If (_AssyPartNum <> value) Then
                ReportPropertyChanging("AssyPartNum")
                ' False marks the value as non-nullable. A Nothing that gets past the guard, such
                ' as one replacing "A1", makes SetValidValue throw a ConstraintException; the
                ' field keeps "A1", but ReportPropertyChanging has already run.
                _AssyPartNum = StructuralObject.SetValidValue(value, false)
                ReportPropertyChanged("AssyPartNum")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Starts as Nothing; only the setter above writes it.
    ''' </summary>
    Private _AssyPartNum As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssyDesc1() As Global.System.String
        Get
            ' AssyDesc1 is outside the key and may be Nothing, so callers must be ready for a
            ' Nothing result.
            Return _AssyDesc1
        End Get
        Set
            ' There is no equality check here. Every assignment, even one repeating the current
            ' text, is reported to the tracker and raises both events, so it can mark an attached
            ' entity's property as modified.
            ReportPropertyChanging("AssyDesc1")
            ' True allows Nothing, so a null description is stored without error.
            _AssyDesc1 = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("AssyDesc1")
        End Set
    End Property
    Private _AssyDesc1 As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssyDesc2() As Global.System.String
        Get
            Return _AssyDesc2
        End Get
        Set
            ' Same unconditional reporting as AssyDesc1: writing the same description twice raises
            ' two Changing/Changed pairs.
            ReportPropertyChanging("AssyDesc2")
            _AssyDesc2 = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("AssyDesc2")
        End Set
    End Property
    Private _AssyDesc2 As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property OFOKanban() As Global.System.String
        Get
            ' OFOKanban is an optional string like the two descriptions and is not part of the
            ' key.
            Return _OFOKanban
        End Get
        Set
            ' Reported before any comparison, so even assigning Nothing over Nothing passes
            ' through the tracker.
            ReportPropertyChanging("OFOKanban")
            _OFOKanban = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("OFOKanban")
        End Set
    End Property
    Private _OFOKanban As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property BuyMake() As Global.System.Byte
        Get
            ' BuyMake is a Byte key member, so its value is limited to 0 through 255.
            Return _BuyMake
        End Get
        Set
            ' Numeric comparison of two Bytes; equal values leave the key and the tracker
            ' untouched.
            If (_BuyMake <> value) Then
                ReportPropertyChanging("BuyMake")
                ' SetValidValue returns the Byte unchanged. The type already enforces the range,
                ' so a caller converting 300 to Byte fails with an overflow before reaching this
                ' setter.
                _BuyMake = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("BuyMake")
            End If
        End Set
    End Property
    Private _BuyMake As Global.System.Byte

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property AssyPartActive() As Global.System.Byte
        Get
            Return _AssyPartActive
        End Get
        Set
            ' AssyPartActive is the sixth key member and, like BuyMake, a Byte compared
            ' numerically before any event is raised.
            If (_AssyPartActive <> value) Then
                ReportPropertyChanging("AssyPartActive")
                _AssyPartActive = StructuralObject.SetValidValue(value)
                ' Completes the pair begun by ReportPropertyChanging, with the new Byte already in
                ' the field.
                ReportPropertyChanged("AssyPartActive")
            End If
        End Set
    End Property
    Private _AssyPartActive As Global.System.Byte

    #End Region

End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="CAAssocAssignedVw")> _
<Serializable()> _
<DataContractAttribute([IsReference]:=True)> _
Public Class CAAssocAssignedVw
    Inherits EntityObject
    #Region "Factory Method"

    ''' <summary>
    '''Create a new CAAssocAssignedVw object.
    ''' </summary>
    ''' <param name="corrActId">The value for the CorrActId property.</param>
    ''' <param name="corrActAssignedAssocId">The value for the CorrActAssignedAssocId property.</param>
    ''' <param name="assocId">The value for the AssocId property.</param>
    ''' <param name="assocEmpId">The value for the AssocEmpId property.</param>
    ''' <param name="assocFirstName">The value for the AssocFirstName property.</param>
    ''' <param name="assocLastName">The value for the AssocLastName property.</param>
    Public Shared Function CreateCAAssocAssignedVw(ByVal corrActId As Global.System.Int32, ByVal corrActAssignedAssocId As Global.System.Int32, ByVal assocId As Global.System.Int32, ByVal assocEmpId As Global.System.Int32, ByVal assocFirstName As Global.System.String, ByVal assocLastName As Global.System.String) As CAAssocAssignedVw
        ' Creates a CAAssocAssignedVw with its six key members: four Int32 identifiers plus the
        ' first and last name strings. Each is assigned through its setter, so the usual guards
        ' apply.
        Dim newItem As New CAAssocAssignedVw()
        newItem.CorrActId = corrActId
        newItem.CorrActAssignedAssocId = corrActAssignedAssocId
        newItem.AssocId = assocId
        newItem.AssocEmpId = assocEmpId
        ' A Nothing or empty first name matches the Nothing field, so no ConstraintException
        ' occurs and the property stays Nothing.
        newItem.AssocFirstName = assocFirstName
        ' Last name is the final key member. Optional members such as AssocEmail or AssocActive
        ' stay Nothing until set separately.
        newItem.AssocLastName = assocLastName
        ' Returned detached, so no context has recorded any of these assignments yet.
        Return newItem
    End Function
    #End Region

    #Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property CorrActId() As Global.System.Int32
        Get
            Return _CorrActId
        End Get
        Set
            ' CorrActId is one part of the composite key. The guard stops a same-value assignment
            ' from reaching the tracker, which would otherwise reject it on an attached entity.
            If (_CorrActId <> value) Then
                ReportPropertyChanging("CorrActId")
                _CorrActId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("CorrActId")
            End If
        End Set
    End Property
    Private _CorrActId As Global.System.Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property CorrActAssignedAssocId() As Global.System.Int32
        Get
            Return _CorrActAssignedAssocId
        End Get
        Set
            ' CorrActAssignedAssocId is checked the same way. Changing it alone on an attached
            ' entity is still a key change, even though the other five key members stay the same.
            If (_CorrActAssignedAssocId <> value) Then
                ReportPropertyChanging("CorrActAssignedAssocId")
                _CorrActAssignedAssocId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("CorrActAssignedAssocId")
            End If
        End Set
    End Property
    Private _CorrActAssignedAssocId As Global.System.Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property AssocId() As Global.System.Int32
        Get
            Return _AssocId
        End Get
        Set
            ' AssocId and AssocEmpId are separate key members, so two objects that differ in only
            ' one of them have different keys.
            If (_AssocId <> value) Then
                ReportPropertyChanging("AssocId")
                _AssocId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("AssocId")
            End If
        End Set
    End Property
    Private _AssocId As Global.System.Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property AssocEmpId() As Global.System.Int32
        Get
            Return _AssocEmpId
        End Get
        Set
            ' Compared as Int32 values; 0 is a valid key value, and a new object already holds it.
            If (_AssocEmpId <> value) Then
                ReportPropertyChanging("AssocEmpId")
                _AssocEmpId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("AssocEmpId")
            End If
        End Set
    End Property
    Private _AssocEmpId As Global.System.Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocLaborName() As Global.System.String
        Get
            Return _AssocLaborName
        End Get
        Set
            ' AssocLaborName is optional and reported unconditionally, so bound controls get a
            ' change notification on every write.
            ReportPropertyChanging("AssocLaborName")
            _AssocLaborName = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("AssocLaborName")
        End Set
    End Property
    Private _AssocLaborName As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property AssocFirstName() As Global.System.String
        Get
            Return _AssocFirstName
        End Get
        Set
            ' String key member: the Visual Basic comparison treats Nothing and "" as equal, so
            ' switching between them never reports a change.
            If (_AssocFirstName <> value) Then
                ReportPropertyChanging("AssocFirstName")
                ' The non-nullable flag means that replacing a stored name with Nothing passes the
                ' guard and then throws a ConstraintException from SetValidValue.
                _AssocFirstName = StructuralObject.SetValidValue(value, false)
                ReportPropertyChanged("AssocFirstName")
            End If
        End Set
    End Property
    Private _AssocFirstName As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocLogin() As Global.System.String
        Get
            Return _AssocLogin
        End Get
        Set
            ' AssocLogin, AssocSESA, AssocEmail, AssocPhone and AssocExt all accept Nothing and
            ' skip the equality check, so each write is tracked.
            ReportPropertyChanging("AssocLogin")
            _AssocLogin = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("AssocLogin")
        End Set
    End Property
    Private _AssocLogin As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocSESA() As Global.System.String
        Get
            Return _AssocSESA
        End Get
        Set
            ReportPropertyChanging("AssocSESA")
            _AssocSESA = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("AssocSESA")
        End Set
    End Property
    Private _AssocSESA As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property AssocLastName() As Global.System.String
        Get
            Return _AssocLastName
        End Get
        Set
            ' AssocLastName follows the same rules as AssocFirstName: a guarded key member that
            ' refuses Nothing once it differs from the stored value.
            If (_AssocLastName <> value) Then
                ReportPropertyChanging("AssocLastName")
                _AssocLastName = StructuralObject.SetValidValue(value, false)
                ReportPropertyChanged("AssocLastName")
            End If
        End Set
    End Property
    Private _AssocLastName As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocEmail() As Global.System.String
        Get
            Return _AssocEmail
        End Get
        Set
            ReportPropertyChanging("AssocEmail")
            _AssocEmail = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("AssocEmail")
        End Set
    End Property
    Private _AssocEmail As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocQCInsp() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            ' Nullable Boolean with three states: True, False, or Nothing when no value is stored.
            Return _AssocQCInsp
        End Get
        Set
            ' No comparison comes before the report, so setting Nothing while the field is already
            ' Nothing still raises both events.
            ReportPropertyChanging("AssocQCInsp")
            ' SetValidValue returns the Nullable(Of Boolean) as is; Nothing is accepted because
            ' the property is nullable.
            _AssocQCInsp = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AssocQCInsp")
        End Set
    End Property
    Private _AssocQCInsp As Global.System.Nullable(Of Global.System.Boolean)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocActive() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            ' Returns Nothing rather than False when no value was stored, so a caller testing for
            ' False does not match the empty state.
            Return _AssocActive
        End Get
        Set
            ReportPropertyChanging("AssocActive")
            _AssocActive = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AssocActive")
        End Set
    End Property
    Private _AssocActive As Global.System.Nullable(Of Global.System.Boolean)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocPhone() As Global.System.String
        Get
            Return _AssocPhone
        End Get
        Set
            ' AssocPhone is free text; the setter applies no format or length check of its own.
            ReportPropertyChanging("AssocPhone")
            _AssocPhone = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("AssocPhone")
        End Set
    End Property
    Private _AssocPhone As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocExt() As Global.System.String
        Get
            Return _AssocExt
        End Get
        Set
            ' AssocExt is stored apart from AssocPhone, and neither setter reads or checks the
            ' other.
            ReportPropertyChanging("AssocExt")
            _AssocExt = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("AssocExt")
        End Set
    End Property
    Private _AssocExt As Global.System.String

    #End Region

End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="CACompByAssocVw")> _
<Serializable()> _
<DataContractAttribute([IsReference]:=True)> _
Public Class CACompByAssocVw
    Inherits EntityObject
    #Region "Factory Method"

    ''' <summary>
    '''Create a new CACompByAssocVw object.
    ''' </summary>
    ''' <param name="corrActId">The value for the CorrActId property.</param>
    ''' <param name="corrActionCompByAssocId">The value for the CorrActionCompByAssocId property.</param>
    ''' <param name="assocId">The value for the AssocId property.</param>
    ''' <param name="assocEmpId">The value for the AssocEmpId property.</param>
    ''' <param name="assocFirstName">The value for the AssocFirstName property.</param>
    ''' <param name="assocLastName">The value for the AssocLastName property.</param>
    Public Shared Function CreateCACompByAssocVw(ByVal corrActId As Global.System.Int32, ByVal corrActionCompByAssocId As Global.System.Int32, ByVal assocId As Global.System.Int32, ByVal assocEmpId As Global.System.Int32, ByVal assocFirstName As Global.System.String, ByVal assocLastName As Global.System.String) As CACompByAssocVw
        ' Builds a CACompByAssocVw in the same way as the other factories. The second key member
        ' here is CorrActionCompByAssocId instead of CorrActAssignedAssocId; the other members
        ' have the same names and types as in CAAssocAssignedVw.
        Dim newItem As New CACompByAssocVw()
        newItem.CorrActId = corrActId
        newItem.CorrActionCompByAssocId = corrActionCompByAssocId
        newItem.AssocId = assocId
        newItem.AssocEmpId = assocEmpId
        ' As in the other factories, a Nothing name goes through the guard unchecked and the
        ' property stays Nothing.
        newItem.AssocFirstName = assocFirstName
        newItem.AssocLastName = assocLastName
        ' The new object is detached and carries only its six key values.
        Return newItem
    End Function
    #End Region

    #Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property CorrActId() As Global.System.Int32
        Get
            Return _CorrActId
        End Get
        Set
            ' Guarded like every key setter; assigning 12 when 12 is already stored raises
            ' nothing.
            If (_CorrActId <> value) Then
                ReportPropertyChanging("CorrActId")
                _CorrActId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("CorrActId")
            End If
        End Set
    End Property
    Private _CorrActId As Global.System.Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property CorrActionCompByAssocId() As Global.System.Int32
        Get
            Return _CorrActionCompByAssocId
        End Get
        Set
            ' CorrActionCompByAssocId is the member that sets this type's key apart. On an
            ' attached entity, the tracker refuses a different value in ReportPropertyChanging.
            If (_CorrActionCompByAssocId <> value) Then
                ReportPropertyChanging("CorrActionCompByAssocId")
                _CorrActionCompByAssocId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("CorrActionCompByAssocId")
            End If
        End Set
    End Property
    Private _CorrActionCompByAssocId As Global.System.Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property AssocId() As Global.System.Int32
        Get
            Return _AssocId
        End Get
        Set
            ' AssocId is compared before reporting, so only a real change reaches the tracker.
            If (_AssocId <> value) Then
                ReportPropertyChanging("AssocId")
                _AssocId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("AssocId")
            End If
        End Set
    End Property
    Private _AssocId As Global.System.Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property AssocEmpId() As Global.System.Int32
        Get
            Return _AssocEmpId
        End Get
        Set
            If (_AssocEmpId <> value) Then
                ReportPropertyChanging("AssocEmpId")
                _AssocEmpId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("AssocEmpId")
            End If
        End Set
    End Property
    Private _AssocEmpId As Global.System.Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocLaborName() As Global.System.String
        Get
            Return _AssocLaborName
        End Get
        Set
            ' Unguarded, so an attached entity can be marked modified on AssocLaborName even when
            ' the text is unchanged.
            ReportPropertyChanging("AssocLaborName")
            _AssocLaborName = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("AssocLaborName")
        End Set
    End Property
    Private _AssocLaborName As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property AssocFirstName() As Global.System.String
        Get
            Return _AssocFirstName
        End Get
        Set
            ' The guard uses Visual Basic string equality, so "" over Nothing is not a change and
            ' raises no events.
            If (_AssocFirstName <> value) Then
                ReportPropertyChanging("AssocFirstName")
                ' False rejects Nothing, but only after the guard has found the new value
                ' different from the stored one.
                _AssocFirstName = StructuralObject.SetValidValue(value, false)
                ReportPropertyChanged("AssocFirstName")
            End If
        End Set
    End Property
    Private _AssocFirstName As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocLogin() As Global.System.String
        Get
            Return _AssocLogin
        End Get
        Set
            ' AssocLogin accepts Nothing and any text, and the setter does not compare it with the
            ' stored value.
            ReportPropertyChanging("AssocLogin")
            _AssocLogin = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("AssocLogin")
        End Set
    End Property
    Private _AssocLogin As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocSESA() As Global.System.String
        Get
            Return _AssocSESA
        End Get
        Set
            ReportPropertyChanging("AssocSESA")
            _AssocSESA = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("AssocSESA")
        End Set
    End Property
    Private _AssocSESA As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property AssocLastName() As Global.System.String
        Get
            Return _AssocLastName
        End Get
        Set
            ' Last name is guarded like the first name, so re-assigning identical text leaves an
            ' attached entity unchanged.
            If (_AssocLastName <> value) Then
                ReportPropertyChanging("AssocLastName")
                _AssocLastName = StructuralObject.SetValidValue(value, false)
                ReportPropertyChanged("AssocLastName")
            End If
        End Set
    End Property
    Private _AssocLastName As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocEmail() As Global.System.String
        Get
            Return _AssocEmail
        End Get
        Set
            ReportPropertyChanging("AssocEmail")
            _AssocEmail = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("AssocEmail")
        End Set
    End Property
    Private _AssocEmail As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocQCInsp() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            Return _AssocQCInsp
        End Get
        Set
            ' Writing False over Nothing moves from the empty state to a set state and is reported
            ' like any other write.
            ReportPropertyChanging("AssocQCInsp")
            _AssocQCInsp = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AssocQCInsp")
        End Set
    End Property
    Private _AssocQCInsp As Global.System.Nullable(Of Global.System.Boolean)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocActive() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            Return _AssocActive
        End Get
        Set
            ' AssocActive is reported even when the new value equals the old one, for example True
            ' over True.
            ReportPropertyChanging("AssocActive")
            _AssocActive = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AssocActive")
        End Set
    End Property
    Private _AssocActive As Global.System.Nullable(Of Global.System.Boolean)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocPhone() As Global.System.String
        Get
            Return _AssocPhone
        End Get
        Set
            ReportPropertyChanging("AssocPhone")
            ' AssocPhone is tracked on every assignment, so repeated identical writes each raise
            ' PropertyChanged.
            _AssocPhone = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("AssocPhone")
        End Set
    End Property
    Private _AssocPhone As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocExt() As Global.System.String
        Get
            Return _AssocExt
        End Get
        Set
            ReportPropertyChanging("AssocExt")
            ' AssocExt follows the same nullable, unguarded pattern as AssocPhone.
            _AssocExt = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("AssocExt")
        End Set
    End Property
    Private _AssocExt As Global.System.String

    #End Region

End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="CAEffAssocAssignedVw")> _
<Serializable()> _
<DataContractAttribute([IsReference]:=True)> _
Public Class CAEffAssocAssignedVw
    Inherits EntityObject
    #Region "Factory Method"

    ''' <summary>
    '''Create a new CAEffAssocAssignedVw object.
    ''' </summary>
    ''' <param name="cAEffectId">The value for the CAEffectId property.</param>
    ''' <param name="cAEffectAssignedAssocId">The value for the CAEffectAssignedAssocId property.</param>
    ''' <param name="assocId">The value for the AssocId property.</param>
    ''' <param name="assocEmpId">The value for the AssocEmpId property.</param>
    ''' <param name="assocFirstName">The value for the AssocFirstName property.</param>
    ''' <param name="assocLastName">The value for the AssocLastName property.</param>
    Public Shared Function CreateCAEffAssocAssignedVw(ByVal cAEffectId As Global.System.Int32, ByVal cAEffectAssignedAssocId As Global.System.Int32, ByVal assocId As Global.System.Int32, ByVal assocEmpId As Global.System.Int32, ByVal assocFirstName As Global.System.String, ByVal assocLastName As Global.System.String) As CAEffAssocAssignedVw
        ' Constructs a CAEffAssocAssignedVw whose key starts with CAEffectId and
        ' CAEffectAssignedAssocId, in place of the CorrActId pairs of the two preceding classes.
        ' The remaining four key members match those classes.
        Dim newItem As New CAEffAssocAssignedVw()
        newItem.CAEffectId = cAEffectId
        newItem.CAEffectAssignedAssocId = cAEffectAssignedAssocId
        newItem.AssocId = assocId
        newItem.AssocEmpId = assocEmpId
        ' A Nothing first name leaves the property Nothing, because the guard finds it equal to
        ' the default field.
        newItem.AssocFirstName = assocFirstName
        newItem.AssocLastName = assocLastName
        ' Returned unattached; the caller decides when it joins a context.
        Return newItem
    End Function
    #End Region

    #Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property CAEffectId() As Global.System.Int32
        Get
            Return _CAEffectId
        End Get
        Set
            ' CAEffectId leads the composite key; an equal value skips both Report calls and the
            ' write.
            If (_CAEffectId <> value) Then
                ReportPropertyChanging("CAEffectId")
                _CAEffectId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("CAEffectId")
            End If
        End Set
    End Property
    Private _CAEffectId As Global.System.Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property CAEffectAssignedAssocId() As Global.System.Int32
        Get
            Return _CAEffectAssignedAssocId
        End Get
        Set
            ' CAEffectAssignedAssocId uses the same Int32 guard; a different value on an attached
            ' entity is refused as a key change.
            If (_CAEffectAssignedAssocId <> value) Then
                ReportPropertyChanging("CAEffectAssignedAssocId")
                _CAEffectAssignedAssocId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("CAEffectAssignedAssocId")
            End If
        End Set
    End Property
    Private _CAEffectAssignedAssocId As Global.System.Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property AssocId() As Global.System.Int32
        Get
            Return _AssocId
        End Get
        Set
            ' AssocId is compared numerically, and a difference triggers the full Changing, write,
            ' Changed sequence.
            If (_AssocId <> value) Then
                ReportPropertyChanging("AssocId")
                _AssocId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("AssocId")
            End If
        End Set
    End Property
    Private _AssocId As Global.System.Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property AssocEmpId() As Global.System.Int32
        Get
            Return _AssocEmpId
        End Get
        Set
            ' AssocEmpId is guarded the same way; 0 equals the initial field value, so assigning 0
            ' to a new object does nothing.
            If (_AssocEmpId <> value) Then
                ReportPropertyChanging("AssocEmpId")
                _AssocEmpId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("AssocEmpId")
            End If
        End Set
    End Property
    Private _AssocEmpId As Global.System.Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocLaborName() As Global.System.String
        Get
            Return _AssocLaborName
        End Get
        Set
            ' Optional text with no guard, so each write to AssocLaborName is recorded.
            ReportPropertyChanging("AssocLaborName")
            _AssocLaborName = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("AssocLaborName")
        End Set
    End Property
    Private _AssocLaborName As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property AssocFirstName() As Global.System.String
        Get
            Return _AssocFirstName
        End Get
        Set
            ' String key guard: Nothing and "" compare equal, so neither replaces the other.
            If (_AssocFirstName <> value) Then
                ReportPropertyChanging("AssocFirstName")
                ' Non-nullable: a Nothing replacing a stored first name throws a
                ' ConstraintException here, with the old name kept.
                _AssocFirstName = StructuralObject.SetValidValue(value, false)
                ReportPropertyChanged("AssocFirstName")
            End If
        End Set
    End Property
    Private _AssocFirstName As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocLogin() As Global.System.String
        Get
            Return _AssocLogin
        End Get
        Set
            ' AssocLogin may be set to Nothing; the change is reported whether or not the value
            ' differs.
            ReportPropertyChanging("AssocLogin")
            _AssocLogin = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("AssocLogin")
        End Set
    End Property
    Private _AssocLogin As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocSESA() As Global.System.String
        Get
            Return _AssocSESA
        End Get
        Set
            ' AssocSESA is stored exactly as given; no trimming or check is applied.
            ReportPropertyChanging("AssocSESA")
            _AssocSESA = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("AssocSESA")
        End Set
    End Property
    Private _AssocSESA As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property AssocLastName() As Global.System.String
        Get
            Return _AssocLastName
        End Get
        Set
            ' Last-name key guard, identical in effect to the first-name guard above.
            If (_AssocLastName <> value) Then
                ReportPropertyChanging("AssocLastName")
                _AssocLastName = StructuralObject.SetValidValue(value, false)
                ReportPropertyChanged("AssocLastName")
            End If
        End Set
    End Property
    Private _AssocLastName As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocEmail() As Global.System.String
        Get
            Return _AssocEmail
        End Get
        Set
            ' AssocEmail is unguarded, so re-assigning the same address still raises both events.
            ReportPropertyChanging("AssocEmail")
            _AssocEmail = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("AssocEmail")
        End Set
    End Property
    Private _AssocEmail As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocQCInsp() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            Return _AssocQCInsp
        End Get
        Set
            ' Three-state flag: True, False or Nothing; every assignment is reported.
            ReportPropertyChanging("AssocQCInsp")
            _AssocQCInsp = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AssocQCInsp")
        End Set
    End Property
    Private _AssocQCInsp As Global.System.Nullable(Of Global.System.Boolean)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocActive() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            Return _AssocActive
        End Get
        Set
            ' AssocActive can be cleared to Nothing, and that change is tracked like a value
            ' change.
            ReportPropertyChanging("AssocActive")
            _AssocActive = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AssocActive")
        End Set
    End Property
    Private _AssocActive As Global.System.Nullable(Of Global.System.Boolean)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocPhone() As Global.System.String
        Get
            Return _AssocPhone
        End Get
        Set
            ' AssocPhone keeps whatever text is assigned, Nothing included, and reports each
            ' write.
            ReportPropertyChanging("AssocPhone")
            _AssocPhone = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("AssocPhone")
        End Set
    End Property
    Private _AssocPhone As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AssocExt() As Global.System.String
        Get
            Return _AssocExt
        End Get
        Set
            ' AssocExt is the last optional member; like the others, it is reported on every
            ' assignment, even an unchanged one.
            ReportPropertyChanging("AssocExt")
            _AssocExt = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("AssocExt")
        End Set
    End Property
    Private _AssocExt As Global.System.String

    #End Region

End Class
