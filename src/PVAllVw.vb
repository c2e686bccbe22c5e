' Represents one row of the PVAllVw entity type in the SE0085VMSModel conceptual model as an
' Entity Framework EntityObject, with one private field per column and a public property wrapping
' each. The shared factory fills every property marked EntityKeyProperty:=True and leaves the
' nullable, non-key columns at their defaults for later assignment. Each setter places its field
' write between ReportPropertyChanging and ReportPropertyChanged, so an attached ObjectContext's
' change tracker and any PropertyChanging or PropertyChanged listeners see the change. Key setters
' skip all three steps when the new value equals the old one, while non-key setters always report.
' DataContract with IsReference:=True and a DataMember on every property let the whole row pass
' through WCF serialization with object references preserved.
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<Serializable(), DataContract(IsReference:=True), EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="PVAllVw")> _
Public Class PVAllVw
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new PVAllVw object.
    ''' </summary>
    ''' <param name="sEPlantId">Initial value of the SEPlantId property.</param>
    ''' <param name="assemLineId">Initial value of the AssemLineId property.</param>
    ''' <param name="orderLineId">Initial value of the OrderLineId property.</param>
    ''' <param name="orderLineNum">Initial value of the OrderLineNum property.</param>
    ''' <param name="orderLineSL">Initial value of the OrderLineSL property.</param>
    ''' <param name="orderLineSS">Initial value of the OrderLineSS property.</param>
    ''' <param name="ordSectsId">Initial value of the OrdSectsId property.</param>
    ''' <param name="ordSectsNum">Initial value of the OrdSectsNum property.</param>
    ''' <param name="orderId">Initial value of the OrderId property.</param>
    ''' <param name="orderFO">Initial value of the OrderFO property.</param>
    ''' <param name="prodVerId">Initial value of the ProdVerId property.</param>
    ''' <param name="vPointId">Initial value of the VPointId property.</param>
    ''' <param name="vPointComposite">Initial value of the VPointComposite property.</param>
    ''' <param name="vPointName">Initial value of the VPointName property.</param>
    ''' <param name="vPointDescription">Initial value of the VPointDescription property.</param>
    ''' <param name="documentId">Initial value of the DocumentId property.</param>
    ''' <param name="documentNum">Initial value of the DocumentNum property.</param>
    ''' <param name="documentRev">Initial value of the DocumentRev property.</param>
    ''' <param name="routingId">Initial value of the RoutingId property.</param>
    Public Shared Function CreatePVAllVw(sEPlantId As Int32, assemLineId As Int32, orderLineId As Int32, orderLineNum As String, orderLineSL As String, orderLineSS As String, ordSectsId As Int32, ordSectsNum As Int32, orderId As Int32, orderFO As String, prodVerId As Int32, vPointId As Int32, vPointComposite As Int64, vPointName As String, vPointDescription As String, documentId As Int32, documentNum As String, documentRev As String, routingId As Int32) As PVAllVw
        ' Builds a detached entity that belongs to no ObjectContext, so the setters below raise
        ' their events and validate but no tracker records anything yet. Every key property has a
        ' matching parameter and no non-key property does, so the key is complete on return while
        ' columns such as OrderLineQty stay Nothing.
        Dim newEntity As New PVAllVw()
        ' Assignments go through the public setters rather than the fields, so each one runs
        ' validation and raises the change events. No setter reads another property, so the order
        ' of these lines does not matter.
        newEntity.SEPlantId = sEPlantId
        newEntity.AssemLineId = assemLineId
        newEntity.OrderLineId = orderLineId
        ' The field starts as Nothing, and VB's <> treats Nothing and an empty string as equal.
        ' Passing either Nothing or "" here therefore skips the setter body entirely: no
        ' ConstraintException is raised and the field stays Nothing. The same holds for every
        ' String key parameter of this factory.
        newEntity.OrderLineNum = orderLineNum
        newEntity.OrderLineSL = orderLineSL
        newEntity.OrderLineSS = orderLineSS
        newEntity.OrdSectsId = ordSectsId
        newEntity.OrdSectsNum = ordSectsNum
        newEntity.OrderId = orderId
        newEntity.OrderFO = orderFO
        newEntity.ProdVerId = prodVerId
        newEntity.VPointId = vPointId
        newEntity.VPointComposite = vPointComposite
        newEntity.VPointName = vPointName
        newEntity.VPointDescription = vPointDescription
        newEntity.DocumentId = documentId
        newEntity.DocumentNum = documentNum
        newEntity.DocumentRev = documentRev
        newEntity.RoutingId = routingId
        ' Integer keys passed as 0 also skip their setter bodies, but the result is the same
        ' because the fields already default to 0.
        Return newEntity
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMember()>
    Public Property SEPlantId() As Int32
        Get
            Return _SEPlantId
        End Get
        Set(value As Int32)
            ' Key setter guard: assigning the value already held does nothing at all, so
            ' re-applying identical key values never reaches ReportPropertyChanging, which is
            ' where an attached entity's tracker can refuse a change to a key member.
            If _SEPlantId <> value Then
                ' Changing has to be reported before the field is overwritten, so the tracker can
                ' still read the value being replaced. Changed follows the write, so listeners
                ' read the new value.
                ReportPropertyChanging("SEPlantId")
                ' For a non-nullable value type there is no Nothing to reject, so the value is
                ' stored as given. The call keeps every setter on the same pattern.
                _SEPlantId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("SEPlantId")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Defaults to 0 until set, so a key of 0 cannot be told apart from one that was never
    ''' assigned.
    ''' </summary>
    Private _SEPlantId As Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMember()>
    Public Property AssemLineId() As Int32
        Get
            Return _AssemLineId
        End Get
        Set(value As Int32)
            ' Same guarded pattern as SEPlantId. Each Int32 key below repeats it, differing only
            ' in the field and the reported name.
            If _AssemLineId <> value Then
                ReportPropertyChanging("AssemLineId")
                _AssemLineId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("AssemLineId")
            End If
        End Set
    End Property
    Private _AssemLineId As Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMember()>
    Public Property OrderLineId() As Int32
        Get
            Return _OrderLineId
        End Get
        Set(value As Int32)
            If _OrderLineId <> value Then
                ReportPropertyChanging("OrderLineId")
                _OrderLineId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("OrderLineId")
            End If
        End Set
    End Property
    Private _OrderLineId As Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMember()>
    Public Property OrderLineNum() As String
        Get
            Return _OrderLineNum
        End Get
        Set(value As String)
            ' String keys compare with VB's <> operator. The comparison therefore follows the
            ' file's Option Compare setting, and a Nothing field counts as equal to "".
            If _OrderLineNum <> value Then
                ReportPropertyChanging("OrderLineNum")
                ' The False argument forbids Nothing. Trace: if the field holds "A" and Nothing is
                ' assigned, "A" <> Nothing is True, ReportPropertyChanging runs, and this line
                ' then throws a ConstraintException before the field is written or
                ' ReportPropertyChanged is raised.
                _OrderLineNum = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("OrderLineNum")
            End If
        End Set
    End Property
    Private _OrderLineNum As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property OrderLineQty() As Nullable(Of Int32)
        Get
            Return _OrderLineQty
        End Get
        Set(value As Nullable(Of Int32))
            ' Non-key setters have no equality guard, so assigning the current value still reports
            ' a change. With a context attached, the property can then be marked modified even
            ' though nothing differs.
            ReportPropertyChanging("OrderLineQty")
            ' Nothing is a legal value here. A Nullable(Of Int32) without a value is stored as
            ' absent, not as 0.
            _OrderLineQty = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("OrderLineQty")
        End Set
    End Property
    ''' <summary>
    ''' Stays Nothing after CreatePVAllVw because the factory never assigns it.
    ''' </summary>
    Private _OrderLineQty As Nullable(Of Int32)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMember()>
    Public Property OrderLineSL() As String
        Get
            Return _OrderLineSL
        End Get
        Set(value As String)
            If _OrderLineSL <> value Then
                ReportPropertyChanging("OrderLineSL")
                _OrderLineSL = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("OrderLineSL")
            End If
        End Set
    End Property
    Private _OrderLineSL As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMember()>
    Public Property OrderLineSS() As String
        Get
            Return _OrderLineSS
        End Get
        Set(value As String)
            If _OrderLineSS <> value Then
                ReportPropertyChanging("OrderLineSS")
                _OrderLineSS = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("OrderLineSS")
            End If
        End Set
    End Property
    Private _OrderLineSS As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property OrderLineShipDt() As Nullable(Of DateTime)
        Get
            Return _OrderLineShipDt
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("OrderLineShipDt")
            ' Stored as given: nothing here converts the value or checks it against the other date
            ' columns.
            _OrderLineShipDt = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("OrderLineShipDt")
        End Set
    End Property
    Private _OrderLineShipDt As Nullable(Of DateTime)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property OrderLineSER() As String
        Get
            Return _OrderLineSER
        End Get
        Set(value As String)
            ReportPropertyChanging("OrderLineSER")
            ' True permits Nothing, matching IsNullable:=True on the attribute above, so clearing
            ' this column to Nothing is a valid, reported change.
            _OrderLineSER = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("OrderLineSER")
        End Set
    End Property
    Private _OrderLineSER As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMember()>
    Public Property OrdSectsId() As Int32
        Get
            Return _OrdSectsId
        End Get
        Set(value As Int32)
            If _OrdSectsId <> value Then
                ReportPropertyChanging("OrdSectsId")
                _OrdSectsId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("OrdSectsId")
            End If
        End Set
    End Property
    Private _OrdSectsId As Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMember()>
    Public Property OrdSectsNum() As Int32
        Get
            Return _OrdSectsNum
        End Get
        Set(value As Int32)
            If _OrdSectsNum <> value Then
                ReportPropertyChanging("OrdSectsNum")
                _OrdSectsNum = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("OrdSectsNum")
            End If
        End Set
    End Property
    Private _OrdSectsNum As Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property OrdSectsProdNum() As String
        Get
            Return _OrdSectsProdNum
        End Get
        Set(value As String)
            ReportPropertyChanging("OrdSectsProdNum")
            ' Same nullable-string pattern as OrderLineSER: no guard, Nothing allowed, and a
            ' report on every assignment.
            _OrdSectsProdNum = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("OrdSectsProdNum")
        End Set
    End Property
    Private _OrdSectsProdNum As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMember()>
    Public Property OrderId() As Int32
        Get
            Return _OrderId
        End Get
        Set(value As Int32)
            If _OrderId <> value Then
                ReportPropertyChanging("OrderId")
                _OrderId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("OrderId")
            End If
        End Set
    End Property
    Private _OrderId As Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMember()>
    Public Property OrderFO() As String
        Get
            Return _OrderFO
        End Get
        Set(value As String)
            If _OrderFO <> value Then
                ReportPropertyChanging("OrderFO")
                ' Key string with the same rule as OrderLineNum: "" is accepted, while Nothing
                ' throws once the field holds a non-empty value.
                _OrderFO = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("OrderFO")
            End If
        End Set
    End Property
    Private _OrderFO As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property OrderJobName() As String
        Get
            Return _OrderJobName
        End Get
        Set(value As String)
            ReportPropertyChanging("OrderJobName")
            ' Empty and Nothing are both accepted and both reported. Unlike in the key setters, an
            ' empty string does not prevent the write.
            _OrderJobName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("OrderJobName")
        End Set
    End Property
    Private _OrderJobName As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property ProdVerNonConfExist() As Nullable(Of Boolean)
        Get
            ' Three states: True, False, or Nothing when the column has no value. In VB an If on a
            ' Nothing Boolean? takes the False branch, so Nothing and False look alike unless
            ' HasValue is checked.
            Return _ProdVerNonConfExist
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("ProdVerNonConfExist")
            _ProdVerNonConfExist = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProdVerNonConfExist")
        End Set
    End Property
    Private _ProdVerNonConfExist As Nullable(Of Boolean)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property ProdVerRv() As Byte()
        Get
            ' This is the only getter that does not return its field directly. The byte array is
            ' read through StructuralObject.GetValidValue, the library's accessor for binary
            ' values.
            Return StructuralObject.GetValidValue(_ProdVerRv)
        End Get
        Set(value As Byte())
            ReportPropertyChanging("ProdVerRv")
            ' A byte array is compared by reference and has no equality guard here, so assigning
            ' an identical array, or the same array again, still reports a change. True allows
            ' Nothing.
            _ProdVerRv = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProdVerRv")
        End Set
    End Property
    ''' <summary>
    ''' Binary column. Reads and writes both go through StructuralObject's binary helpers instead of
    ''' touching this field directly.
    ''' </summary>
    Private _ProdVerRv As Byte()

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMember()>
    Public Property ProdVerId() As Int32
        Get
            Return _ProdVerId
        End Get
        Set(value As Int32)
            If _ProdVerId <> value Then
                ReportPropertyChanging("ProdVerId")
                ' Key on the same guarded pattern. Like every Int32 key, it accepts any value,
                ' including 0 and negatives.
                _ProdVerId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ProdVerId")
            End If
        End Set
    End Property
    Private _ProdVerId As Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property ProdVerUpdatedLogin() As String
        Get
            Return _ProdVerUpdatedLogin
        End Get
        Set(value As String)
            ReportPropertyChanging("ProdVerUpdatedLogin")
            ' Nullable text with no length or format check in this class. Any string, including
            ' "", is stored and reported.
            _ProdVerUpdatedLogin = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProdVerUpdatedLogin")
        End Set
    End Property
    Private _ProdVerUpdatedLogin As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property ProdVerUpdatedDt() As Nullable(Of DateTime)
        Get
            Return _ProdVerUpdatedDt
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("ProdVerUpdatedDt")
            ' Stored as given, with no check against other dates. Nothing clears the value.
            _ProdVerUpdatedDt = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProdVerUpdatedDt")
        End Set
    End Property
    Private _ProdVerUpdatedDt As Nullable(Of DateTime)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property ProdVerComments() As String
        Get
            Return _ProdVerComments
        End Get
        Set(value As String)
            ReportPropertyChanging("ProdVerComments")
            _ProdVerComments = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProdVerComments")
        End Set
    End Property
    Private _ProdVerComments As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMember()>
    Public Property VPointId() As Int32
        Get
            Return _VPointId
        End Get
        Set(value As Int32)
            If _VPointId <> value Then
                ' Same guard as the other Int32 keys. On an attached entity, a different value
                ' reaches ReportPropertyChanging, where the tracker can reject a key change.
                ReportPropertyChanging("VPointId")
                _VPointId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("VPointId")
            End If
        End Set
    End Property
    Private _VPointId As Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMember()>
    Public Property VPointComposite() As Int64
        Get
            Return _VPointComposite
        End Get
        Set(value As Int64)
            ' Same guard as the Int32 keys, on a 64-bit value. The factory's vPointComposite
            ' parameter is Int64 to match.
            If _VPointComposite <> value Then
                ReportPropertyChanging("VPointComposite")
                _VPointComposite = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("VPointComposite")
            End If
        End Set
    End Property
    ''' <summary>
    ''' 64-bit field. It holds the full Int64 range and defaults to 0 like the Int32 keys.
    ''' </summary>
    Private _VPointComposite As Int64

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMember()>
    Public Property VPointName() As String
        Get
            Return _VPointName
        End Get
        Set(value As String)
            If _VPointName <> value Then
                ReportPropertyChanging("VPointName")
                ' Key string trace: after "X" is stored, assigning "" passes the guard and stores
                ' "", while assigning Nothing passes the guard and throws in SetValidValue. With
                ' the field at Nothing, both "" and Nothing are skipped.
                _VPointName = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("VPointName")
            End If
        End Set
    End Property
    Private _VPointName As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMember()>
    Public Property VPointDescription() As String
        Get
            Return _VPointDescription
        End Get
        Set(value As String)
            If _VPointDescription <> value Then
                ReportPropertyChanging("VPointDescription")
                ' Same non-nullable key rule as VPointName. An empty description is allowed,
                ' Nothing is not once a value is present.
                _VPointDescription = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("VPointDescription")
            End If
        End Set
    End Property
    Private _VPointDescription As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMember()>
    Public Property DocumentId() As Int32
        Get
            Return _DocumentId
        End Get
        Set(value As Int32)
            If _DocumentId <> value Then
                ReportPropertyChanging("DocumentId")
                ' Integer key on the guarded pattern. An unchanged value raises no events at all.
                _DocumentId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("DocumentId")
            End If
        End Set
    End Property
    Private _DocumentId As Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMember()>
    Public Property DocumentNum() As String
        Get
            Return _DocumentNum
        End Get
        Set(value As String)
            If _DocumentNum <> value Then
                ReportPropertyChanging("DocumentNum")
                ' Non-nullable key string. Validation happens only when the guard lets the
                ' assignment through.
                _DocumentNum = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("DocumentNum")
            End If
        End Set
    End Property
    Private _DocumentNum As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMember()>
    Public Property DocumentRev() As String
        Get
            Return _DocumentRev
        End Get
        Set(value As String)
            If _DocumentRev <> value Then
                ' Under Option Compare Binary, "a" and "A" differ, so changing only the case of a
                ' revision passes the guard and is reported. Under Option Compare Text, that same
                ' change would be skipped.
                ReportPropertyChanging("DocumentRev")
                _DocumentRev = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("DocumentRev")
            End If
        End Set
    End Property
    Private _DocumentRev As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property DocumentName() As String
        Get
            Return _DocumentName
        End Get
        Set(value As String)
            ' Non-key string. Reported on every assignment, including when the value is unchanged.
            ReportPropertyChanging("DocumentName")
            _DocumentName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("DocumentName")
        End Set
    End Property
    Private _DocumentName As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property DocumentEffDt() As Nullable(Of DateTime)
        Get
            Return _DocumentEffDt
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("DocumentEffDt")
            ' Nullable date with no guard. Assigning Nothing clears it and still raises both
            ' events.
            _DocumentEffDt = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DocumentEffDt")
        End Set
    End Property
    Private _DocumentEffDt As Nullable(Of DateTime)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMember()>
    Public Property RoutingId() As Int32
        Get
            Return _RoutingId
        End Get
        Set(value As Int32)
            ' Last of the key properties. With it, CreatePVAllVw has set every member marked
            ' EntityKeyProperty:=True.
            If _RoutingId <> value Then
                ReportPropertyChanging("RoutingId")
                _RoutingId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("RoutingId")
            End If
        End Set
    End Property
    Private _RoutingId As Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property RoutingWorkCenter() As String
        Get
            Return _RoutingWorkCenter
        End Get
        Set(value As String)
            ' Non-key string with Nothing allowed. There is no link to RoutingNextWorkCtr; each is
            ' set independently.
            ReportPropertyChanging("RoutingWorkCenter")
            _RoutingWorkCenter = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RoutingWorkCenter")
        End Set
    End Property
    Private _RoutingWorkCenter As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property RoutingNextWorkCtr() As String
        Get
            Return _RoutingNextWorkCtr
        End Get
        Set(value As String)
            ReportPropertyChanging("RoutingNextWorkCtr")
            _RoutingNextWorkCtr = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RoutingNextWorkCtr")
        End Set
    End Property
    Private _RoutingNextWorkCtr As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property RoutingRunTimeMin() As Nullable(Of Int32)
        Get
            Return _RoutingRunTimeMin
        End Get
        Set(value As Nullable(Of Int32))
            ReportPropertyChanging("RoutingRunTimeMin")
            ' No range check is applied, so zero or negative minutes are stored as given. Nothing
            ' means no value.
            _RoutingRunTimeMin = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RoutingRunTimeMin")
        End Set
    End Property
    Private _RoutingRunTimeMin As Nullable(Of Int32)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property RoutingSchStartDt() As Nullable(Of DateTime)
        Get
            Return _RoutingSchStartDt
        End Get
        Set(value As Nullable(Of DateTime))
            ' No order is enforced between the scheduled start and finish dates. Each setter
            ' stands alone, so a finish earlier than the start is stored unchanged.
            ReportPropertyChanging("RoutingSchStartDt")
            _RoutingSchStartDt = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RoutingSchStartDt")
        End Set
    End Property
    Private _RoutingSchStartDt As Nullable(Of DateTime)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property RoutingSchFinishDt() As Nullable(Of DateTime)
        Get
            Return _RoutingSchFinishDt
        End Get
        Set(value As Nullable(Of DateTime))
            ' Independent of RoutingSchStartDt: assigning one never changes or validates the
            ' other.
            ReportPropertyChanging("RoutingSchFinishDt")
            _RoutingSchFinishDt = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RoutingSchFinishDt")
        End Set
    End Property
    Private _RoutingSchFinishDt As Nullable(Of DateTime)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property RoutingActStartDt() As Nullable(Of DateTime)
        Get
            Return _RoutingActStartDt
        End Get
        Set(value As Nullable(Of DateTime))
            ' Actual start date on the same unguarded nullable pattern. Every assignment reports a
            ' change.
            ReportPropertyChanging("RoutingActStartDt")
            _RoutingActStartDt = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RoutingActStartDt")
        End Set
    End Property
    Private _RoutingActStartDt As Nullable(Of DateTime)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property RoutingActFinishDt() As Nullable(Of DateTime)
        Get
            Return _RoutingActFinishDt
        End Get
        Set(value As Nullable(Of DateTime))
            ' The string passed to both report calls must exactly match this property's name, or
            ' the tracker cannot match the notification to the member. The same applies to every
            ' setter above.
            ReportPropertyChanging("RoutingActFinishDt")
            _RoutingActFinishDt = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RoutingActFinishDt")
        End Set
    End Property
    ''' <summary>
    ''' Last field. Like every nullable field here, it is Nothing until assigned, since the factory
    ''' does not set it.
    ''' </summary>
    Private _RoutingActFinishDt As Nullable(Of DateTime)

#End Region

End Class
