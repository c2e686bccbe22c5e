Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable(), EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="OrderDataVw01"), DataContractAttribute(IsReference:=True)>
Public Class OrderDataVw01
    Inherits Global.System.Data.Objects.DataClasses.EntityObject

    '''<summary>
    ''' Create a new OrderDataVw01 object.
    '''</summary>
    '''<param name="assemLineAbbrv">Initial value of the AssemLineAbbrv property.</param>
    '''<param name="orderFO">Initial value of the OrderFO property.</param>
    '''<param name="orderLineNum">Initial value of the OrderLineNum property.</param>
    '''<param name="orderLineSL">Initial value of the OrderLineSL property.</param>
    '''<param name="orderLineSS">Initial value of the OrderLineSS property.</param>
    '''<param name="sEPlantId">Initial value of the SEPlantId property.</param>
    '''<param name="assemLineId">Initial value of the AssemLineId property.</param>
    '''<param name="orderId">Initial value of the OrderId property.</param>
    '''<param name="orderLineId">Initial value of the OrderLineId property.</param>
    '''<param name="orderLineExtId">Initial value of the OrderLineExtId property.</param>
    Public Shared Function CreateOrderDataVw01(assemLineAbbrv As String, orderFO As String, orderLineNum As String, orderLineSL As String, orderLineSS As String, sEPlantId As Integer, assemLineId As Integer, orderId As Integer, orderLineId As Integer, orderLineExtId As Integer) As OrderDataVw01
        Dim newOrderDataVw01 As New OrderDataVw01
        newOrderDataVw01.AssemLineAbbrv = assemLineAbbrv
        newOrderDataVw01.OrderFO = orderFO
        newOrderDataVw01.OrderLineNum = orderLineNum
        newOrderDataVw01.OrderLineSL = orderLineSL
        newOrderDataVw01.OrderLineSS = orderLineSS
        newOrderDataVw01.SEPlantId = sEPlantId
        newOrderDataVw01.AssemLineId = assemLineId
        newOrderDataVw01.OrderId = orderId
        newOrderDataVw01.OrderLineId = orderLineId
        newOrderDataVw01.OrderLineExtId = orderLineExtId
        Return newOrderDataVw01
    End Function

    '''<summary>
    ''' There are no comments for Property AssemLineAbbrv in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()>
    Public Property AssemLineAbbrv() As String
        Get
            Return Me._AssemLineAbbrv
        End Get
        Set(value As String)
            If (Me._AssemLineAbbrv <> value) Then
                Me.ReportPropertyChanging("AssemLineAbbrv")
                Me._AssemLineAbbrv = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("AssemLineAbbrv")
            End If
        End Set
    End Property
    Private _AssemLineAbbrv As String

    '''<summary>
    ''' There are no comments for Property OrderFO in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()>
    Public Property OrderFO() As String
        Get
            Return Me._OrderFO
        End Get
        Set(value As String)
            If (Me._OrderFO <> value) Then
                Me.ReportPropertyChanging("OrderFO")
                Me._OrderFO = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OrderFO")
            End If
        End Set
    End Property
    Private _OrderFO As String

    '''<summary>
    ''' There are no comments for Property OrderLineNum in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()>
    Public Property OrderLineNum() As String
        Get
            Return Me._OrderLineNum
        End Get
        Set(value As String)
            If (Me._OrderLineNum <> value) Then
                Me.ReportPropertyChanging("OrderLineNum")
                Me._OrderLineNum = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OrderLineNum")
            End If
        End Set
    End Property
    Private _OrderLineNum As String

    '''<summary>
    ''' There are no comments for Property OrderLineSL in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()>
    Public Property OrderLineSL() As String
        Get
            Return Me._OrderLineSL
        End Get
        Set(value As String)
            If (Me._OrderLineSL <> value) Then
                Me.ReportPropertyChanging("OrderLineSL")
                Me._OrderLineSL = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OrderLineSL")
            End If
        End Set
    End Property
    Private _OrderLineSL As String

    '''<summary>
    ''' There are no comments for Property OrderLineSS in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()>
    Public Property OrderLineSS() As String
        Get
            Return Me._OrderLineSS
        End Get
        Set(value As String)
            If (Me._OrderLineSS <> value) Then
                Me.ReportPropertyChanging("OrderLineSS")
                Me._OrderLineSS = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OrderLineSS")
            End If
        End Set
    End Property
    Private _OrderLineSS As String

    '''<summary>
    ''' There are no comments for Property OrderJobName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property OrderJobName() As String
        Get
            Return Me._OrderJobName
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("OrderJobName")
            Me._OrderJobName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("OrderJobName")
        End Set
    End Property
    Private _OrderJobName As String

    '''<summary>
    ''' There are no comments for Property OrderLineQty in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property OrderLineQty() As Global.System.Nullable(Of Integer)
        Get
            Return Me._OrderLineQty
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("OrderLineQty")
            Me._OrderLineQty = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineQty")
        End Set
    End Property
    Private _OrderLineQty As Global.System.Nullable(Of Integer)

    '''<summary>
    ''' There are no comments for Property OrderLineTargetDt in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property OrderLineTargetDt() As Global.System.Nullable(Of Date)
        Get
            Return Me._OrderLineTargetDt
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("OrderLineTargetDt")
            Me._OrderLineTargetDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineTargetDt")
        End Set
    End Property
    Private _OrderLineTargetDt As Global.System.Nullable(Of Date)

    '''<summary>
    ''' There are no comments for Property OrderLineShipDt in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property OrderLineShipDt() As Global.System.Nullable(Of Date)
        Get
            Return Me._OrderLineShipDt
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("OrderLineShipDt")
            Me._OrderLineShipDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineShipDt")
        End Set
    End Property
    Private _OrderLineShipDt As Global.System.Nullable(Of Date)

    '''<summary>
    ''' There are no comments for Property OrderLineShippedDt in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property OrderLineShippedDt() As Global.System.Nullable(Of Date)
        Get
            Return Me._OrderLineShippedDt
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("OrderLineShippedDt")
            Me._OrderLineShippedDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineShippedDt")
        End Set
    End Property
    Private _OrderLineShippedDt As Global.System.Nullable(Of Date)

    '''<summary>
    ''' There are no comments for Property OrderLineShipped in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property OrderLineShipped() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._OrderLineShipped
        End Get
        Set(value As Global.System.Nullable(Of Boolean))
            Me.ReportPropertyChanging("OrderLineShipped")
            Me._OrderLineShipped = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineShipped")
        End Set
    End Property
    Private _OrderLineShipped As Global.System.Nullable(Of Boolean)

    '''<summary>
    ''' There are no comments for Property OrderLineOrgTargetDt in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property OrderLineOrgTargetDt() As Global.System.Nullable(Of Date)
        Get
            Return Me._OrderLineOrgTargetDt
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("OrderLineOrgTargetDt")
            Me._OrderLineOrgTargetDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineOrgTargetDt")
        End Set
    End Property
    Private _OrderLineOrgTargetDt As Global.System.Nullable(Of Date)

    '''<summary>
    ''' There are no comments for Property OrderLineOrgShipDt in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property OrderLineOrgShipDt() As Global.System.Nullable(Of Date)
        Get
            Return Me._OrderLineOrgShipDt
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("OrderLineOrgShipDt")
            Me._OrderLineOrgShipDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineOrgShipDt")
        End Set
    End Property
    Private _OrderLineOrgShipDt As Global.System.Nullable(Of Date)

    '''<summary>
    ''' There are no comments for Property OrderLineOrgAssyStDt in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property OrderLineOrgAssyStDt() As Global.System.Nullable(Of Date)
        Get
            Return Me._OrderLineOrgAssyStDt
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("OrderLineOrgAssyStDt")
            Me._OrderLineOrgAssyStDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineOrgAssyStDt")
        End Set
    End Property
    Private _OrderLineOrgAssyStDt As Global.System.Nullable(Of Date)

    '''<summary>
    ''' There are no comments for Property OrderLineCurAssyStDt in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property OrderLineCurAssyStDt() As Global.System.Nullable(Of Date)
        Get
            Return Me._OrderLineCurAssyStDt
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("OrderLineCurAssyStDt")
            Me._OrderLineCurAssyStDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineCurAssyStDt")
        End Set
    End Property
    Private _OrderLineCurAssyStDt As Global.System.Nullable(Of Date)

    '''<summary>
    ''' There are no comments for Property OrderLineActAssyStDt in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property OrderLineActAssyStDt() As Global.System.Nullable(Of Date)
        Get
            Return Me._OrderLineActAssyStDt
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("OrderLineActAssyStDt")
            Me._OrderLineActAssyStDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineActAssyStDt")
        End Set
    End Property
    Private _OrderLineActAssyStDt As Global.System.Nullable(Of Date)

    '''<summary>
    ''' There are no comments for Property OrderLineOrgEngrRelDt in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property OrderLineOrgEngrRelDt() As Global.System.Nullable(Of Date)
        Get
            Return Me._OrderLineOrgEngrRelDt
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("OrderLineOrgEngrRelDt")
            Me._OrderLineOrgEngrRelDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineOrgEngrRelDt")
        End Set
    End Property
    Private _OrderLineOrgEngrRelDt As Global.System.Nullable(Of Date)

    '''<summary>
    ''' There are no comments for Property OrderLineCurEngrRelDt in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property OrderLineCurEngrRelDt() As Global.System.Nullable(Of Date)
        Get
            Return Me._OrderLineCurEngrRelDt
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("OrderLineCurEngrRelDt")
            Me._OrderLineCurEngrRelDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineCurEngrRelDt")
        End Set
    End Property
    Private _OrderLineCurEngrRelDt As Global.System.Nullable(Of Date)

    '''<summary>
    ''' There are no comments for Property OrderLineActEngrRelDt in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property OrderLineActEngrRelDt() As Global.System.Nullable(Of Date)
        Get
            Return Me._OrderLineActEngrRelDt
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("OrderLineActEngrRelDt")
            Me._OrderLineActEngrRelDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineActEngrRelDt")
        End Set
    End Property
    Private _OrderLineActEngrRelDt As Global.System.Nullable(Of Date)

    '''<summary>
    ''' There are no comments for Property OrderLineNB4Dt in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property OrderLineNB4Dt() As Global.System.Nullable(Of Date)
        Get
            Return Me._OrderLineNB4Dt
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("OrderLineNB4Dt")
            Me._OrderLineNB4Dt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineNB4Dt")
        End Set
    End Property
    Private _OrderLineNB4Dt As Global.System.Nullable(Of Date)

    '''<summary>
    ''' There are no comments for Property OrderLineMechClpx in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property OrderLineMechClpx() As String
        Get
            Return Me._OrderLineMechClpx
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("OrderLineMechClpx")
            Me._OrderLineMechClpx = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("OrderLineMechClpx")
        End Set
    End Property
    Private _OrderLineMechClpx As String

    '''<summary>
    ''' There are no comments for Property OrderLineElecClpx in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property OrderLineElecClpx() As String
        Get
            Return Me._OrderLineElecClpx
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("OrderLineElecClpx")
            Me._OrderLineElecClpx = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("OrderLineElecClpx")
        End Set
    End Property
    Private _OrderLineElecClpx As String

    '''<summary>
    ''' There are no comments for Property OrderLineEngrGrp in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property OrderLineEngrGrp() As String
        Get
            Return Me._OrderLineEngrGrp
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("OrderLineEngrGrp")
            Me._OrderLineEngrGrp = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("OrderLineEngrGrp")
        End Set
    End Property
    Private _OrderLineEngrGrp As String

    '''<summary>
    ''' There are no comments for Property OrderLineEngComposite in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property OrderLineEngComposite() As Global.System.Nullable(Of Long)
        Get
            Return Me._OrderLineEngComposite
        End Get
        Set(value As Global.System.Nullable(Of Long))
            Me.ReportPropertyChanging("OrderLineEngComposite")
            Me._OrderLineEngComposite = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineEngComposite")
        End Set
    End Property
    Private _OrderLineEngComposite As Global.System.Nullable(Of Long)

    '''<summary>
    ''' There are no comments for Property OrderLineSER in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property OrderLineSER() As String
        Get
            Return Me._OrderLineSER
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("OrderLineSER")
            Me._OrderLineSER = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("OrderLineSER")
        End Set
    End Property
    Private _OrderLineSER As String

    '''<summary>
    ''' There are no comments for Property OrderLineNet in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property OrderLineNet() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._OrderLineNet
        End Get
        Set(value As Global.System.Nullable(Of Decimal))
            Me.ReportPropertyChanging("OrderLineNet")
            Me._OrderLineNet = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineNet")
        End Set
    End Property
    Private _OrderLineNet As Global.System.Nullable(Of Decimal)

    '''<summary>
    ''' There are no comments for Property AssocAssignTypeDesc in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property AssocAssignTypeDesc() As String
        Get
            Return Me._AssocAssignTypeDesc
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("AssocAssignTypeDesc")
            Me._AssocAssignTypeDesc = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("AssocAssignTypeDesc")
        End Set
    End Property
    Private _AssocAssignTypeDesc As String

    '''<summary>
    ''' There are no comments for Property AssocFirstName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property AssocFirstName() As String
        Get
            Return Me._AssocFirstName
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("AssocFirstName")
            Me._AssocFirstName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("AssocFirstName")
        End Set
    End Property
    Private _AssocFirstName As String

    '''<summary>
    ''' There are no comments for Property AssocLastName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property AssocLastName() As String
        Get
            Return Me._AssocLastName
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("AssocLastName")
            Me._AssocLastName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("AssocLastName")
        End Set
    End Property
    Private _AssocLastName As String

    '''<summary>
    ''' There are no comments for Property AssocLogin in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property AssocLogin() As String
        Get
            Return Me._AssocLogin
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("AssocLogin")
            Me._AssocLogin = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("AssocLogin")
        End Set
    End Property
    Private _AssocLogin As String

    '''<summary>
    ''' There are no comments for Property AssocSESA in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property AssocSESA() As String
        Get
            Return Me._AssocSESA
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("AssocSESA")
            Me._AssocSESA = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("AssocSESA")
        End Set
    End Property
    Private _AssocSESA As String

    '''<summary>
    ''' There are no comments for Property AssocEmail in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property AssocEmail() As String
        Get
            Return Me._AssocEmail
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("AssocEmail")
            Me._AssocEmail = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("AssocEmail")
        End Set
    End Property
    Private _AssocEmail As String

    '''<summary>
    ''' There are no comments for Property AssocExt in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property AssocExt() As String
        Get
            Return Me._AssocExt
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("AssocExt")
            Me._AssocExt = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("AssocExt")
        End Set
    End Property
    Private _AssocExt As String

    '''<summary>
    ''' There are no comments for Property SEPlantId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()>
    Public Property SEPlantId() As Integer
        Get
            Return Me._SEPlantId
        End Get
        Set(value As Integer)
            If (Me._SEPlantId <> value) Then
                Me.ReportPropertyChanging("SEPlantId")
                Me._SEPlantId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("SEPlantId")
            End If
        End Set
    End Property
    Private _SEPlantId As Integer

    '''<summary>
    ''' There are no comments for Property AssemLineId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()>
    Public Property AssemLineId() As Integer
        Get
            Return Me._AssemLineId
        End Get
        Set(value As Integer)
            If (Me._AssemLineId <> value) Then
                Me.ReportPropertyChanging("AssemLineId")
                Me._AssemLineId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("AssemLineId")
            End If
        End Set
    End Property
    Private _AssemLineId As Integer

    '''<summary>
    ''' There are no comments for Property OrderId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()>
    Public Property OrderId() As Integer
        Get
            Return Me._OrderId
        End Get
        Set(value As Integer)
            If (Me._OrderId <> value) Then
                Me.ReportPropertyChanging("OrderId")
                Me._OrderId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("OrderId")
            End If
        End Set
    End Property
    Private _OrderId As Integer

    '''<summary>
    ''' There are no comments for Property OrderLineId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()>
    Public Property OrderLineId() As Integer
        Get
            Return Me._OrderLineId
        End Get
        Set(value As Integer)
            If (Me._OrderLineId <> value) Then
                Me.ReportPropertyChanging("OrderLineId")
                Me._OrderLineId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("OrderLineId")
            End If
        End Set
    End Property
    Private _OrderLineId As Integer

    '''<summary>
    ''' There are no comments for Property OrderLineExtId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()>
    Public Property OrderLineExtId() As Integer
        Get
            Return Me._OrderLineExtId
        End Get
        Set(value As Integer)
            If (Me._OrderLineExtId <> value) Then
                Me.ReportPropertyChanging("OrderLineExtId")
                Me._OrderLineExtId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("OrderLineExtId")
            End If
        End Set
    End Property
    Private _OrderLineExtId As Integer

    '''<summary>
    ''' There are no comments for Property AssocId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property AssocId() As Global.System.Nullable(Of Integer)
        Get
            Return Me._AssocId
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("AssocId")
            Me._AssocId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssocId")
        End Set
    End Property
    Private _AssocId As Global.System.Nullable(Of Integer)

    '''<summary>
    ''' There are no comments for Property AssocAsgId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property AssocAsgId() As Global.System.Nullable(Of Integer)
        Get
            Return Me._AssocAsgId
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("AssocAsgId")
            Me._AssocAsgId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssocAsgId")
        End Set
    End Property
    Private _AssocAsgId As Global.System.Nullable(Of Integer)

    '''<summary>
    ''' There are no comments for Property AssocAssignTypeId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property AssocAssignTypeId() As Global.System.Nullable(Of Integer)
        Get
            Return Me._AssocAssignTypeId
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("AssocAssignTypeId")
            Me._AssocAssignTypeId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssocAssignTypeId")
        End Set
    End Property
    Private _AssocAssignTypeId As Global.System.Nullable(Of Integer)

    '''<summary>
    ''' There are no comments for Property OrderLineBook in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property OrderLineBook() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._OrderLineBook
        End Get
        Set(value As Global.System.Nullable(Of Decimal))
            Me.ReportPropertyChanging("OrderLineBook")
            Me._OrderLineBook = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineBook")
        End Set
    End Property
    Private _OrderLineBook As Global.System.Nullable(Of Decimal)

    '''<summary>
    ''' There are no comments for Property OrderLinePeltCode in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property OrderLinePeltCode() As String
        Get
            Return Me._OrderLinePeltCode
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("OrderLinePeltCode")
            Me._OrderLinePeltCode = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("OrderLinePeltCode")
        End Set
    End Property
    Private _OrderLinePeltCode As String

End Class
