Option Strict On
Option Explicit On

Imports System
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Data.EntityClient
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

<Serializable(), _
 EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="PVNonRtVw"), _
 DataContract(IsReference:=True)> _
Public Class PVNonRtVw
    Inherits EntityObject

#Region "Factory Method"

    '''<summary>
    ''' Create a new PVNonRtVw object.
    '''</summary>
    '''<param name="sEPlantId">Initial value of the SEPlantId property.</param>
    '''<param name="assemLineId">Initial value of the AssemLineId property.</param>
    '''<param name="orderLineId">Initial value of the OrderLineId property.</param>
    '''<param name="orderLineNum">Initial value of the OrderLineNum property.</param>
    '''<param name="orderLineSL">Initial value of the OrderLineSL property.</param>
    '''<param name="orderLineSS">Initial value of the OrderLineSS property.</param>
    '''<param name="ordSectsId">Initial value of the OrdSectsId property.</param>
    '''<param name="ordSectsNum">Initial value of the OrdSectsNum property.</param>
    '''<param name="orderId">Initial value of the OrderId property.</param>
    '''<param name="orderFO">Initial value of the OrderFO property.</param>
    '''<param name="nonConfId">Initial value of the NonConfId property.</param>
    '''<param name="nonConfRv">Initial value of the NonConfRv property.</param>
    '''<param name="nonConfDefect">Initial value of the NonConfDefect property.</param>
    '''<param name="vPointId">Initial value of the VPointId property.</param>
    '''<param name="vPointComposite">Initial value of the VPointComposite property.</param>
    '''<param name="vPointName">Initial value of the VPointName property.</param>
    '''<param name="vPointDescription">Initial value of the VPointDescription property.</param>
    '''<param name="documentId">Initial value of the DocumentId property.</param>
    '''<param name="documentNum">Initial value of the DocumentNum property.</param>
    '''<param name="documentRev">Initial value of the DocumentRev property.</param>
    '''<param name="prodVerId">Initial value of the ProdVerId property.</param>
    '''<param name="routingId">Initial value of the RoutingId property.</param>
    Public Shared Function CreatePVNonRtVw(ByVal sEPlantId As Global.System.Int32, ByVal assemLineId As Global.System.Int32, ByVal orderLineId As Global.System.Int32, ByVal orderLineNum As Global.System.String, ByVal orderLineSL As Global.System.String, ByVal orderLineSS As Global.System.String, ByVal ordSectsId As Global.System.Int32, ByVal ordSectsNum As Global.System.Int32, ByVal orderId As Global.System.Int32, ByVal orderFO As Global.System.String, ByVal nonConfId As Global.System.Int32, ByVal nonConfRv As Byte(), ByVal nonConfDefect As Global.System.Int64, ByVal vPointId As Global.System.Int32, ByVal vPointComposite As Global.System.Int64, ByVal vPointName As Global.System.String, ByVal vPointDescription As Global.System.String, ByVal documentId As Global.System.Int32, ByVal documentNum As Global.System.String, ByVal documentRev As Global.System.String, ByVal prodVerId As Global.System.Int32, ByVal routingId As Global.System.Int32) As PVNonRtVw
        Dim nonRtView As New PVNonRtVw()
        nonRtView.SEPlantId = sEPlantId
        nonRtView.AssemLineId = assemLineId
        nonRtView.OrderLineId = orderLineId
        nonRtView.OrderLineNum = orderLineNum
        nonRtView.OrderLineSL = orderLineSL
        nonRtView.OrderLineSS = orderLineSS
        nonRtView.OrdSectsId = ordSectsId
        nonRtView.OrdSectsNum = ordSectsNum
        nonRtView.OrderId = orderId
        nonRtView.OrderFO = orderFO
        nonRtView.NonConfId = nonConfId
        nonRtView.NonConfRv = nonConfRv
        nonRtView.NonConfDefect = nonConfDefect
        nonRtView.VPointId = vPointId
        nonRtView.VPointComposite = vPointComposite
        nonRtView.VPointName = vPointName
        nonRtView.VPointDescription = vPointDescription
        nonRtView.DocumentId = documentId
        nonRtView.DocumentNum = documentNum
        nonRtView.DocumentRev = documentRev
        nonRtView.ProdVerId = prodVerId
        nonRtView.RoutingId = routingId
        Return nonRtView
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property SEPlantId() As Integer
        Get
            Return Me._SEPlantId
        End Get
        Set(ByVal value As Integer)
            If (Me._SEPlantId <> value) Then
                Me.ReportPropertyChanging("SEPlantId")
                Me._SEPlantId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("SEPlantId")
            End If
        End Set
    End Property
    Private _SEPlantId As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property AssemLineId() As Integer
        Get
            Return Me._AssemLineId
        End Get
        Set(ByVal value As Integer)
            If (Me._AssemLineId <> value) Then
                Me.ReportPropertyChanging("AssemLineId")
                Me._AssemLineId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("AssemLineId")
            End If
        End Set
    End Property
    Private _AssemLineId As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property OrderLineId() As Integer
        Get
            Return Me._OrderLineId
        End Get
        Set(ByVal value As Integer)
            If (Me._OrderLineId <> value) Then
                Me.ReportPropertyChanging("OrderLineId")
                Me._OrderLineId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("OrderLineId")
            End If
        End Set
    End Property
    Private _OrderLineId As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property OrderLineNum() As String
        Get
            Return Me._OrderLineNum
        End Get
        Set(ByVal value As String)
            If (Me._OrderLineNum <> value) Then
                Me.ReportPropertyChanging("OrderLineNum")
                Me._OrderLineNum = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OrderLineNum")
            End If
        End Set
    End Property
    Private _OrderLineNum As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property OrderLineQty() As Nullable(Of Integer)
        Get
            Return Me._OrderLineQty
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me.ReportPropertyChanging("OrderLineQty")
            Me._OrderLineQty = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineQty")
        End Set
    End Property
    Private _OrderLineQty As Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property OrderLineSL() As String
        Get
            Return Me._OrderLineSL
        End Get
        Set(ByVal value As String)
            If (Me._OrderLineSL <> value) Then
                Me.ReportPropertyChanging("OrderLineSL")
                Me._OrderLineSL = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OrderLineSL")
            End If
        End Set
    End Property
    Private _OrderLineSL As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property OrderLineSS() As String
        Get
            Return Me._OrderLineSS
        End Get
        Set(ByVal value As String)
            If (Me._OrderLineSS <> value) Then
                Me.ReportPropertyChanging("OrderLineSS")
                Me._OrderLineSS = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OrderLineSS")
            End If
        End Set
    End Property
    Private _OrderLineSS As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property OrderLineShipDt() As Nullable(Of Date)
        Get
            Return Me._OrderLineShipDt
        End Get
        Set(ByVal value As Nullable(Of Date))
            Me.ReportPropertyChanging("OrderLineShipDt")
            Me._OrderLineShipDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineShipDt")
        End Set
    End Property
    Private _OrderLineShipDt As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property OrderLineSER() As String
        Get
            Return Me._OrderLineSER
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("OrderLineSER")
            Me._OrderLineSER = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("OrderLineSER")
        End Set
    End Property
    Private _OrderLineSER As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property OrdSectsId() As Integer
        Get
            Return Me._OrdSectsId
        End Get
        Set(ByVal value As Integer)
            If (Me._OrdSectsId <> value) Then
                Me.ReportPropertyChanging("OrdSectsId")
                Me._OrdSectsId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("OrdSectsId")
            End If
        End Set
    End Property
    Private _OrdSectsId As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property OrdSectsNum() As Integer
        Get
            Return Me._OrdSectsNum
        End Get
        Set(ByVal value As Integer)
            If (Me._OrdSectsNum <> value) Then
                Me.ReportPropertyChanging("OrdSectsNum")
                Me._OrdSectsNum = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("OrdSectsNum")
            End If
        End Set
    End Property
    Private _OrdSectsNum As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property OrdSectsProdNum() As String
        Get
            Return Me._OrdSectsProdNum
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("OrdSectsProdNum")
            Me._OrdSectsProdNum = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("OrdSectsProdNum")
        End Set
    End Property
    Private _OrdSectsProdNum As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property OrderId() As Integer
        Get
            Return Me._OrderId
        End Get
        Set(ByVal value As Integer)
            If (Me._OrderId <> value) Then
                Me.ReportPropertyChanging("OrderId")
                Me._OrderId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("OrderId")
            End If
        End Set
    End Property
    Private _OrderId As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property OrderFO() As String
        Get
            Return Me._OrderFO
        End Get
        Set(ByVal value As String)
            If (Me._OrderFO <> value) Then
                Me.ReportPropertyChanging("OrderFO")
                Me._OrderFO = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OrderFO")
            End If
        End Set
    End Property
    Private _OrderFO As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property OrderJobName() As String
        Get
            Return Me._OrderJobName
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("OrderJobName")
            Me._OrderJobName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("OrderJobName")
        End Set
    End Property
    Private _OrderJobName As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property ProdVerNonConfExist() As Nullable(Of Boolean)
        Get
            Return Me._ProdVerNonConfExist
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            Me.ReportPropertyChanging("ProdVerNonConfExist")
            Me._ProdVerNonConfExist = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProdVerNonConfExist")
        End Set
    End Property
    Private _ProdVerNonConfExist As Nullable(Of Boolean)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property NonConfId() As Integer
        Get
            Return Me._NonConfId
        End Get
        Set(ByVal value As Integer)
            If (Me._NonConfId <> value) Then
                Me.ReportPropertyChanging("NonConfId")
                Me._NonConfId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("NonConfId")
            End If
        End Set
    End Property
    Private _NonConfId As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property NonConfRv() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._NonConfRv)
        End Get
        Set(ByVal value As Byte())
            If Not StructuralObject.BinaryEquals(Me._NonConfRv, value) Then
                Me.ReportPropertyChanging("NonConfRv")
                Me._NonConfRv = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("NonConfRv")
            End If
        End Set
    End Property
    Private _NonConfRv As Byte()

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property NonConfResponsible() As Nullable(Of Long)
        Get
            Return Me._NonConfResponsible
        End Get
        Set(ByVal value As Nullable(Of Long))
            Me.ReportPropertyChanging("NonConfResponsible")
            Me._NonConfResponsible = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NonConfResponsible")
        End Set
    End Property
    Private _NonConfResponsible As Nullable(Of Long)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property NonConfDefect() As Long
        Get
            Return Me._NonConfDefect
        End Get
        Set(ByVal value As Long)
            If (Me._NonConfDefect <> value) Then
                Me.ReportPropertyChanging("NonConfDefect")
                Me._NonConfDefect = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("NonConfDefect")
            End If
        End Set
    End Property
    Private _NonConfDefect As Long

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property NonConfDevice() As Nullable(Of Long)
        Get
            Return Me._NonConfDevice
        End Get
        Set(ByVal value As Nullable(Of Long))
            Me.ReportPropertyChanging("NonConfDevice")
            Me._NonConfDevice = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NonConfDevice")
        End Set
    End Property
    Private _NonConfDevice As Nullable(Of Long)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property NonConfDetails() As String
        Get
            Return Me._NonConfDetails
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("NonConfDetails")
            Me._NonConfDetails = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("NonConfDetails")
        End Set
    End Property
    Private _NonConfDetails As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property NonConfQty() As Nullable(Of Short)
        Get
            Return Me._NonConfQty
        End Get
        Set(ByVal value As Nullable(Of Short))
            Me.ReportPropertyChanging("NonConfQty")
            Me._NonConfQty = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NonConfQty")
        End Set
    End Property
    Private _NonConfQty As Nullable(Of Short)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property NonConfAffected() As Nullable(Of Long)
        Get
            Return Me._NonConfAffected
        End Get
        Set(ByVal value As Nullable(Of Long))
            Me.ReportPropertyChanging("NonConfAffected")
            Me._NonConfAffected = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NonConfAffected")
        End Set
    End Property
    Private _NonConfAffected As Nullable(Of Long)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property SeverityId() As Nullable(Of Integer)
        Get
            Return Me._SeverityId
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me.ReportPropertyChanging("SeverityId")
            Me._SeverityId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SeverityId")
        End Set
    End Property
    Private _SeverityId As Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property EscalationLvlId() As Nullable(Of Integer)
        Get
            Return Me._EscalationLvlId
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me.ReportPropertyChanging("EscalationLvlId")
            Me._EscalationLvlId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EscalationLvlId")
        End Set
    End Property
    Private _EscalationLvlId As Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property DispositionId() As Nullable(Of Integer)
        Get
            Return Me._DispositionId
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me.ReportPropertyChanging("DispositionId")
            Me._DispositionId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DispositionId")
        End Set
    End Property
    Private _DispositionId As Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property NonConfDispDetails() As String
        Get
            Return Me._NonConfDispDetails
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("NonConfDispDetails")
            Me._NonConfDispDetails = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("NonConfDispDetails")
        End Set
    End Property
    Private _NonConfDispDetails As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property NonConfDispDate() As Nullable(Of Date)
        Get
            Return Me._NonConfDispDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            Me.ReportPropertyChanging("NonConfDispDate")
            Me._NonConfDispDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NonConfDispDate")
        End Set
    End Property
    Private _NonConfDispDate As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property NonConfUpdatedLogin() As String
        Get
            Return Me._NonConfUpdatedLogin
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("NonConfUpdatedLogin")
            Me._NonConfUpdatedLogin = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("NonConfUpdatedLogin")
        End Set
    End Property
    Private _NonConfUpdatedLogin As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property NonConfUpdatedDt() As Nullable(Of Date)
        Get
            Return Me._NonConfUpdatedDt
        End Get
        Set(ByVal value As Nullable(Of Date))
            Me.ReportPropertyChanging("NonConfUpdatedDt")
            Me._NonConfUpdatedDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NonConfUpdatedDt")
        End Set
    End Property
    Private _NonConfUpdatedDt As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property NonConfDispReworkTm() As Nullable(Of Integer)
        Get
            Return Me._NonConfDispReworkTm
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me.ReportPropertyChanging("NonConfDispReworkTm")
            Me._NonConfDispReworkTm = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NonConfDispReworkTm")
        End Set
    End Property
    Private _NonConfDispReworkTm As Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property CorrActId() As Nullable(Of Integer)
        Get
            Return Me._CorrActId
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me.ReportPropertyChanging("CorrActId")
            Me._CorrActId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CorrActId")
        End Set
    End Property
    Private _CorrActId As Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property RootCauseId() As Nullable(Of Integer)
        Get
            Return Me._RootCauseId
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me.ReportPropertyChanging("RootCauseId")
            Me._RootCauseId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RootCauseId")
        End Set
    End Property
    Private _RootCauseId As Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property VPointId() As Integer
        Get
            Return Me._VPointId
        End Get
        Set(ByVal value As Integer)
            If (Me._VPointId <> value) Then
                Me.ReportPropertyChanging("VPointId")
                Me._VPointId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("VPointId")
            End If
        End Set
    End Property
    Private _VPointId As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property VPointComposite() As Long
        Get
            Return Me._VPointComposite
        End Get
        Set(ByVal value As Long)
            If (Me._VPointComposite <> value) Then
                Me.ReportPropertyChanging("VPointComposite")
                Me._VPointComposite = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("VPointComposite")
            End If
        End Set
    End Property
    Private _VPointComposite As Long

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property VPointName() As String
        Get
            Return Me._VPointName
        End Get
        Set(ByVal value As String)
            If (Me._VPointName <> value) Then
                Me.ReportPropertyChanging("VPointName")
                Me._VPointName = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("VPointName")
            End If
        End Set
    End Property
    Private _VPointName As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property VPointDescription() As String
        Get
            Return Me._VPointDescription
        End Get
        Set(ByVal value As String)
            If (Me._VPointDescription <> value) Then
                Me.ReportPropertyChanging("VPointDescription")
                Me._VPointDescription = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("VPointDescription")
            End If
        End Set
    End Property
    Private _VPointDescription As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property DocumentId() As Integer
        Get
            Return Me._DocumentId
        End Get
        Set(ByVal value As Integer)
            If (Me._DocumentId <> value) Then
                Me.ReportPropertyChanging("DocumentId")
                Me._DocumentId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("DocumentId")
            End If
        End Set
    End Property
    Private _DocumentId As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property DocumentNum() As String
        Get
            Return Me._DocumentNum
        End Get
        Set(ByVal value As String)
            If (Me._DocumentNum <> value) Then
                Me.ReportPropertyChanging("DocumentNum")
                Me._DocumentNum = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("DocumentNum")
            End If
        End Set
    End Property
    Private _DocumentNum As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property DocumentRev() As String
        Get
            Return Me._DocumentRev
        End Get
        Set(ByVal value As String)
            If (Me._DocumentRev <> value) Then
                Me.ReportPropertyChanging("DocumentRev")
                Me._DocumentRev = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("DocumentRev")
            End If
        End Set
    End Property
    Private _DocumentRev As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property DocumentName() As String
        Get
            Return Me._DocumentName
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("DocumentName")
            Me._DocumentName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("DocumentName")
        End Set
    End Property
    Private _DocumentName As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property DocumentEffDt() As Nullable(Of Date)
        Get
            Return Me._DocumentEffDt
        End Get
        Set(ByVal value As Nullable(Of Date))
            Me.ReportPropertyChanging("DocumentEffDt")
            Me._DocumentEffDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DocumentEffDt")
        End Set
    End Property
    Private _DocumentEffDt As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property ProdVerId() As Integer
        Get
            Return Me._ProdVerId
        End Get
        Set(ByVal value As Integer)
            If (Me._ProdVerId <> value) Then
                Me.ReportPropertyChanging("ProdVerId")
                Me._ProdVerId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ProdVerId")
            End If
        End Set
    End Property
    Private _ProdVerId As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property ProdVerRv() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._ProdVerRv)
        End Get
        Set(ByVal value As Byte())
            Me.ReportPropertyChanging("ProdVerRv")
            Me._ProdVerRv = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ProdVerRv")
        End Set
    End Property
    Private _ProdVerRv As Byte()

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property ProdVerUpdatedLogin() As String
        Get
            Return Me._ProdVerUpdatedLogin
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("ProdVerUpdatedLogin")
            Me._ProdVerUpdatedLogin = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ProdVerUpdatedLogin")
        End Set
    End Property
    Private _ProdVerUpdatedLogin As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property ProdVerUpdatedDt() As Nullable(Of Date)
        Get
            Return Me._ProdVerUpdatedDt
        End Get
        Set(ByVal value As Nullable(Of Date))
            Me.ReportPropertyChanging("ProdVerUpdatedDt")
            Me._ProdVerUpdatedDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProdVerUpdatedDt")
        End Set
    End Property
    Private _ProdVerUpdatedDt As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property ProdVerComments() As String
        Get
            Return Me._ProdVerComments
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("ProdVerComments")
            Me._ProdVerComments = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ProdVerComments")
        End Set
    End Property
    Private _ProdVerComments As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property RoutingId() As Integer
        Get
            Return Me._RoutingId
        End Get
        Set(ByVal value As Integer)
            If (Me._RoutingId <> value) Then
                Me.ReportPropertyChanging("RoutingId")
                Me._RoutingId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("RoutingId")
            End If
        End Set
    End Property
    Private _RoutingId As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property RoutingWorkCenter() As String
        Get
            Return Me._RoutingWorkCenter
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("RoutingWorkCenter")
            Me._RoutingWorkCenter = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("RoutingWorkCenter")
        End Set
    End Property
    Private _RoutingWorkCenter As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property RoutingNextWorkCtr() As String
        Get
            Return Me._RoutingNextWorkCtr
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("RoutingNextWorkCtr")
            Me._RoutingNextWorkCtr = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("RoutingNextWorkCtr")
        End Set
    End Property
    Private _RoutingNextWorkCtr As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property RoutingRunTimeMin() As Nullable(Of Integer)
        Get
            Return Me._RoutingRunTimeMin
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me.ReportPropertyChanging("RoutingRunTimeMin")
            Me._RoutingRunTimeMin = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RoutingRunTimeMin")
        End Set
    End Property
    Private _RoutingRunTimeMin As Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property RoutingSchStartDt() As Nullable(Of Date)
        Get
            Return Me._RoutingSchStartDt
        End Get
        Set(ByVal value As Nullable(Of Date))
            Me.ReportPropertyChanging("RoutingSchStartDt")
            Me._RoutingSchStartDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RoutingSchStartDt")
        End Set
    End Property
    Private _RoutingSchStartDt As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property RoutingSchFinishDt() As Nullable(Of Date)
        Get
            Return Me._RoutingSchFinishDt
        End Get
        Set(ByVal value As Nullable(Of Date))
            Me.ReportPropertyChanging("RoutingSchFinishDt")
            Me._RoutingSchFinishDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RoutingSchFinishDt")
        End Set
    End Property
    Private _RoutingSchFinishDt As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property RoutingActStartDt() As Nullable(Of Date)
        Get
            Return Me._RoutingActStartDt
        End Get
        Set(ByVal value As Nullable(Of Date))
            Me.ReportPropertyChanging("RoutingActStartDt")
            Me._RoutingActStartDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RoutingActStartDt")
        End Set
    End Property
    Private _RoutingActStartDt As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property RoutingActFinishDt() As Nullable(Of Date)
        Get
            Return Me._RoutingActFinishDt
        End Get
        Set(ByVal value As Nullable(Of Date))
            Me.ReportPropertyChanging("RoutingActFinishDt")
            Me._RoutingActFinishDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RoutingActFinishDt")
        End Set
    End Property
    Private _RoutingActFinishDt As Nullable(Of Date)

#End Region

End Class
