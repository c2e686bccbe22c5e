Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


<EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="OrderLineStat"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class OrderLineStat
    Inherits EntityObject
    
    #Region "Factory Method"
     
    '''<summary>
    '''Create a new OrderLineStat object.
    '''</summary>
    '''<param name="orderLineStatId">Initial value of the OrderLineStatId property.</param>
    '''<param name="ordSectsId">Initial value of the OrdSectsId property.</param>
    Public Shared Function CreateOrderLineStat(ByVal orderLineStatId As Integer, ByVal ordSectsId As Integer) As OrderLineStat
        Dim newOrderLineStat As New OrderLineStat()
        newOrderLineStat.OrderLineStatId = orderLineStatId
        newOrderLineStat.OrdSectsId = ordSectsId
        Return newOrderLineStat
    End Function

    #End Region

    #Region "Primitive Properties"
     
    '''<summary>
    '''There are no comments for Property OrderLineStatId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrderLineStatId() As Integer
        Get
            Return Me._OrderLineStatId
        End Get
        Set
            If (Me._OrderLineStatId <> value) Then
                Me.ReportPropertyChanging("OrderLineStatId")
                Me._OrderLineStatId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("OrderLineStatId")
            End If
        End Set
    End Property
    Private _OrderLineStatId As Integer
     
    '''<summary>
    '''There are no comments for Property OrdSectsId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrdSectsId() As Integer
        Get
            Return Me._OrdSectsId
        End Get
        Set
            Me.ReportPropertyChanging("OrdSectsId")
            Me._OrdSectsId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrdSectsId")
        End Set
    End Property
    Private _OrdSectsId As Integer
     
    '''<summary>
    '''There are no comments for Property OrderLineStatus in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineStatus() As String
        Get
            Return Me._OrderLineStatus
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineStatus")
            Me._OrderLineStatus = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrderLineStatus")
        End Set
    End Property
    Private _OrderLineStatus As String
     
    '''<summary>
    '''There are no comments for Property OrderLineStatUpdDt in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineStatUpdDt() As Nullable(Of Date)
        Get
            Return Me._OrderLineStatUpdDt
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineStatUpdDt")
            Me._OrderLineStatUpdDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineStatUpdDt")
        End Set
    End Property
    Private _OrderLineStatUpdDt As Nullable(Of Date)
     
    '''<summary>
    '''There are no comments for Property OrderLineStatFwUpFlag in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineStatFwUpFlag() As Nullable(Of Boolean)
        Get
            Return Me._OrderLineStatFwUpFlag
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineStatFwUpFlag")
            Me._OrderLineStatFwUpFlag = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineStatFwUpFlag")
        End Set
    End Property
    Private _OrderLineStatFwUpFlag As Nullable(Of Boolean)
     
    '''<summary>
    '''There are no comments for Property OrderLineStatFwUpDt in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineStatFwUpDt() As Nullable(Of Date)
        Get
            Return Me._OrderLineStatFwUpDt
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineStatFwUpDt")
            Me._OrderLineStatFwUpDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineStatFwUpDt")
        End Set
    End Property
    Private _OrderLineStatFwUpDt As Nullable(Of Date)

    #End Region

    #Region "Navigation Properties"
     
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_OrderLineStat_OrderLineStatFwUpAssocId", "Associate")>  _
    Public Property Associate() As Associate
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Associate)("SECTModel.FK_OrderLineStat_OrderLineStatFwUpAssocId", "Associate").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Associate)("SECTModel.FK_OrderLineStat_OrderLineStatFwUpAssocId", "Associate").Value = value
        End Set
    End Property
     
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property AssociateReference() As EntityReference(Of Associate)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Associate)("SECTModel.FK_OrderLineStat_OrderLineStatFwUpAssocId", "Associate")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Associate)("SECTModel.FK_OrderLineStat_OrderLineStatFwUpAssocId", "Associate", value)
            End If
        End Set
    End Property
     
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_OrderLineStat_OrderLineUpdAssocId", "Associate")>  _
    Public Property Associate1() As Associate
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Associate)("SECTModel.FK_OrderLineStat_OrderLineUpdAssocId", "Associate").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Associate)("SECTModel.FK_OrderLineStat_OrderLineUpdAssocId", "Associate").Value = value
        End Set
    End Property
     
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property Associate1Reference() As EntityReference(Of Associate)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Associate)("SECTModel.FK_OrderLineStat_OrderLineUpdAssocId", "Associate")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Associate)("SECTModel.FK_OrderLineStat_OrderLineUpdAssocId", "Associate", value)
            End If
        End Set
    End Property
     
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_OrderLineStat_OrderFollowUpType", "OrderFollowUpType")>  _
    Public Property OrderFollowUpType() As OrderFollowUpType
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrderFollowUpType)("SECTModel.FK_OrderLineStat_OrderFollowUpType", "OrderFollowUpType").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrderFollowUpType)("SECTModel.FK_OrderLineStat_OrderFollowUpType", "OrderFollowUpType").Value = value
        End Set
    End Property
     
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property OrderFollowUpTypeReference() As EntityReference(Of OrderFollowUpType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrderFollowUpType)("SECTModel.FK_OrderLineStat_OrderFollowUpType", "OrderFollowUpType")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of OrderFollowUpType)("SECTModel.FK_OrderLineStat_OrderFollowUpType", "OrderFollowUpType", value)
            End If
        End Set
    End Property
     
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_OrderLineStat_OrderLines", "OrderLine")>  _
    Public Property OrderLine() As OrderLine
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrderLine)("SECTModel.FK_OrderLineStat_OrderLines", "OrderLine").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrderLine)("SECTModel.FK_OrderLineStat_OrderLines", "OrderLine").Value = value
        End Set
    End Property
     
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property OrderLineReference() As EntityReference(Of OrderLine)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrderLine)("SECTModel.FK_OrderLineStat_OrderLines", "OrderLine")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of OrderLine)("SECTModel.FK_OrderLineStat_OrderLines", "OrderLine", value)
            End If
        End Set
    End Property

    #End Region

End Class

<EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="OrdersVw"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class OrdersVw
    Inherits EntityObject
    
    #Region "Factory Method"
     
    '''<summary>
    '''Create a new OrdersVw object.
    '''</summary>
    '''<param name="sEPlantId">Initial value of the SEPlantId property.</param>
    '''<param name="sEPlantDesin">Initial value of the SEPlantDesin property.</param>
    '''<param name="sEPlantName">Initial value of the SEPlantName property.</param>
    '''<param name="sEPlantCity">Initial value of the SEPlantCity property.</param>
    '''<param name="sEPlantState">Initial value of the SEPlantState property.</param>
    '''<param name="assemLineId">Initial value of the AssemLineId property.</param>
    '''<param name="assemLineAbbrv">Initial value of the AssemLineAbbrv property.</param>
    '''<param name="assemLineName">Initial value of the AssemLineName property.</param>
    '''<param name="orderLineId">Initial value of the OrderLineId property.</param>
    '''<param name="orderLineNum">Initial value of the OrderLineNum property.</param>
    '''<param name="orderLineSL">Initial value of the OrderLineSL property.</param>
    '''<param name="orderLineSS">Initial value of the OrderLineSS property.</param>
    '''<param name="ordSectsId">Initial value of the OrdSectsId property.</param>
    '''<param name="ordSectsNum">Initial value of the OrdSectsNum property.</param>
    '''<param name="orderId">Initial value of the OrderId property.</param>
    '''<param name="orderFO">Initial value of the OrderFO property.</param>
    '''<param name="q2C">Initial value of the Q2C property.</param>
    Public Shared Function CreateOrdersVw(ByVal sEPlantId As Integer, ByVal sEPlantDesin As String, ByVal sEPlantName As String, ByVal sEPlantCity As String, ByVal sEPlantState As String, ByVal assemLineId As Integer, ByVal assemLineAbbrv As String, ByVal assemLineName As String, ByVal orderLineId As Integer, ByVal orderLineNum As String, ByVal orderLineSL As String, ByVal orderLineSS As String, ByVal ordSectsId As Integer, ByVal ordSectsNum As Integer, ByVal orderId As Integer, ByVal orderFO As String, ByVal q2C As String) As OrdersVw
        Dim newOrdersVw As New OrdersVw()
        newOrdersVw.SEPlantId = sEPlantId
        newOrdersVw.SEPlantDesin = sEPlantDesin
        newOrdersVw.SEPlantName = sEPlantName
        newOrdersVw.SEPlantCity = sEPlantCity
        newOrdersVw.SEPlantState = sEPlantState
        newOrdersVw.AssemLineId = assemLineId
        newOrdersVw.AssemLineAbbrv = assemLineAbbrv
        newOrdersVw.AssemLineName = assemLineName
        newOrdersVw.OrderLineId = orderLineId
        newOrdersVw.OrderLineNum = orderLineNum
        newOrdersVw.OrderLineSL = orderLineSL
        newOrdersVw.OrderLineSS = orderLineSS
        newOrdersVw.OrdSectsId = ordSectsId
        newOrdersVw.OrdSectsNum = ordSectsNum
        newOrdersVw.OrderId = orderId
        newOrdersVw.OrderFO = orderFO
        newOrdersVw.Q2C = q2C
        Return newOrdersVw
    End Function

    #End Region

    #Region "Primitive Properties"
     
    '''<summary>
    '''There are no comments for Property SEPlantId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property SEPlantId() As Integer
        Get
            Return Me._SEPlantId
        End Get
        Set
            If (Me._SEPlantId <> value) Then
                Me.ReportPropertyChanging("SEPlantId")
                Me._SEPlantId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("SEPlantId")
            End If
        End Set
    End Property
    Private _SEPlantId As Integer
     
    '''<summary>
    '''There are no comments for Property SEPlantDesin in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property SEPlantDesin() As String
        Get
            Return Me._SEPlantDesin
        End Get
        Set
            If (Me._SEPlantDesin <> value) Then
                Me.ReportPropertyChanging("SEPlantDesin")
                Me._SEPlantDesin = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("SEPlantDesin")
            End If
        End Set
    End Property
    Private _SEPlantDesin As String
     
    '''<summary>
    '''There are no comments for Property SEPlantName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property SEPlantName() As String
        Get
            Return Me._SEPlantName
        End Get
        Set
            If (Me._SEPlantName <> value) Then
                Me.ReportPropertyChanging("SEPlantName")
                Me._SEPlantName = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("SEPlantName")
            End If
        End Set
    End Property
    Private _SEPlantName As String
     
    '''<summary>
    '''There are no comments for Property SEPlantCity in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property SEPlantCity() As String
        Get
            Return Me._SEPlantCity
        End Get
        Set
            If (Me._SEPlantCity <> value) Then
                Me.ReportPropertyChanging("SEPlantCity")
                Me._SEPlantCity = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("SEPlantCity")
            End If
        End Set
    End Property
    Private _SEPlantCity As String
     
    '''<summary>
    '''There are no comments for Property SEPlantActive in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SEPlantActive() As Nullable(Of Boolean)
        Get
            Return Me._SEPlantActive
        End Get
        Set
            Me.ReportPropertyChanging("SEPlantActive")
            Me._SEPlantActive = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SEPlantActive")
        End Set
    End Property
    Private _SEPlantActive As Nullable(Of Boolean)
     
    '''<summary>
    '''There are no comments for Property SEPlantValue in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SEPlantValue() As Nullable(Of Byte)
        Get
            Return Me._SEPlantValue
        End Get
        Set
            Me.ReportPropertyChanging("SEPlantValue")
            Me._SEPlantValue = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SEPlantValue")
        End Set
    End Property
    Private _SEPlantValue As Nullable(Of Byte)
     
    '''<summary>
    '''There are no comments for Property SEPlantState in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property SEPlantState() As String
        Get
            Return Me._SEPlantState
        End Get
        Set
            If (Me._SEPlantState <> value) Then
                Me.ReportPropertyChanging("SEPlantState")
                Me._SEPlantState = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("SEPlantState")
            End If
        End Set
    End Property
    Private _SEPlantState As String
     
    '''<summary>
    '''There are no comments for Property AssemLineId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AssemLineId() As Integer
        Get
            Return Me._AssemLineId
        End Get
        Set
            If (Me._AssemLineId <> value) Then
                Me.ReportPropertyChanging("AssemLineId")
                Me._AssemLineId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("AssemLineId")
            End If
        End Set
    End Property
    Private _AssemLineId As Integer
     
    '''<summary>
    '''There are no comments for Property AssemLineAbbrv in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AssemLineAbbrv() As String
        Get
            Return Me._AssemLineAbbrv
        End Get
        Set
            If (Me._AssemLineAbbrv <> value) Then
                Me.ReportPropertyChanging("AssemLineAbbrv")
                Me._AssemLineAbbrv = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("AssemLineAbbrv")
            End If
        End Set
    End Property
    Private _AssemLineAbbrv As String
     
    '''<summary>
    '''There are no comments for Property AssemLineName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AssemLineName() As String
        Get
            Return Me._AssemLineName
        End Get
        Set
            If (Me._AssemLineName <> value) Then
                Me.ReportPropertyChanging("AssemLineName")
                Me._AssemLineName = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("AssemLineName")
            End If
        End Set
    End Property
    Private _AssemLineName As String
     
    '''<summary>
    '''There are no comments for Property AssemLineActive in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AssemLineActive() As Nullable(Of Boolean)
        Get
            Return Me._AssemLineActive
        End Get
        Set
            Me.ReportPropertyChanging("AssemLineActive")
            Me._AssemLineActive = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssemLineActive")
        End Set
    End Property
    Private _AssemLineActive As Nullable(Of Boolean)
     
    '''<summary>
    '''There are no comments for Property AssemLineValue in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AssemLineValue() As Nullable(Of Byte)
        Get
            Return Me._AssemLineValue
        End Get
        Set
            Me.ReportPropertyChanging("AssemLineValue")
            Me._AssemLineValue = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssemLineValue")
        End Set
    End Property
    Private _AssemLineValue As Nullable(Of Byte)
     
    '''<summary>
    '''There are no comments for Property OrderLineId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrderLineId() As Integer
        Get
            Return Me._OrderLineId
        End Get
        Set
            If (Me._OrderLineId <> value) Then
                Me.ReportPropertyChanging("OrderLineId")
                Me._OrderLineId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("OrderLineId")
            End If
        End Set
    End Property
    Private _OrderLineId As Integer
     
    '''<summary>
    '''There are no comments for Property OrderLineNum in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrderLineNum() As String
        Get
            Return Me._OrderLineNum
        End Get
        Set
            If (Me._OrderLineNum <> value) Then
                Me.ReportPropertyChanging("OrderLineNum")
                Me._OrderLineNum = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("OrderLineNum")
            End If
        End Set
    End Property
    Private _OrderLineNum As String
     
    '''<summary>
    '''There are no comments for Property OrderLineQty in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineQty() As Nullable(Of Integer)
        Get
            Return Me._OrderLineQty
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineQty")
            Me._OrderLineQty = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineQty")
        End Set
    End Property
    Private _OrderLineQty As Nullable(Of Integer)
     
    '''<summary>
    '''There are no comments for Property OrderLineSL in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrderLineSL() As String
        Get
            Return Me._OrderLineSL
        End Get
        Set
            If (Me._OrderLineSL <> value) Then
                Me.ReportPropertyChanging("OrderLineSL")
                Me._OrderLineSL = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("OrderLineSL")
            End If
        End Set
    End Property
    Private _OrderLineSL As String
     
    '''<summary>
    '''There are no comments for Property OrderLineSS in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrderLineSS() As String
        Get
            Return Me._OrderLineSS
        End Get
        Set
            If (Me._OrderLineSS <> value) Then
                Me.ReportPropertyChanging("OrderLineSS")
                Me._OrderLineSS = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("OrderLineSS")
            End If
        End Set
    End Property
    Private _OrderLineSS As String
     
    '''<summary>
    '''There are no comments for Property OrderLineTargetDt in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineTargetDt() As Nullable(Of Date)
        Get
            Return Me._OrderLineTargetDt
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineTargetDt")
            Me._OrderLineTargetDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineTargetDt")
        End Set
    End Property
    Private _OrderLineTargetDt As Nullable(Of Date)
     
    '''<summary>
    '''There are no comments for Property OrderLineShipDt in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineShipDt() As Nullable(Of Date)
        Get
            Return Me._OrderLineShipDt
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineShipDt")
            Me._OrderLineShipDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineShipDt")
        End Set
    End Property
    Private _OrderLineShipDt As Nullable(Of Date)
     
    '''<summary>
    '''There are no comments for Property OrderLineShippedDt in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineShippedDt() As Nullable(Of Date)
        Get
            Return Me._OrderLineShippedDt
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineShippedDt")
            Me._OrderLineShippedDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineShippedDt")
        End Set
    End Property
    Private _OrderLineShippedDt As Nullable(Of Date)
     
    '''<summary>
    '''There are no comments for Property OrderLineShipped in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineShipped() As Nullable(Of Boolean)
        Get
            Return Me._OrderLineShipped
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineShipped")
            Me._OrderLineShipped = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineShipped")
        End Set
    End Property
    Private _OrderLineShipped As Nullable(Of Boolean)
     
    '''<summary>
    '''There are no comments for Property OrderLineSER in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderLineSER() As String
        Get
            Return Me._OrderLineSER
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineSER")
            Me._OrderLineSER = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrderLineSER")
        End Set
    End Property
    Private _OrderLineSER As String
     
    '''<summary>
    '''There are no comments for Property OrdSectsId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrdSectsId() As Integer
        Get
            Return Me._OrdSectsId
        End Get
        Set
            If (Me._OrdSectsId <> value) Then
                Me.ReportPropertyChanging("OrdSectsId")
                Me._OrdSectsId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("OrdSectsId")
            End If
        End Set
    End Property
    Private _OrdSectsId As Integer
     
    '''<summary>
    '''There are no comments for Property OrdSectsNum in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrdSectsNum() As Integer
        Get
            Return Me._OrdSectsNum
        End Get
        Set
            If (Me._OrdSectsNum <> value) Then
                Me.ReportPropertyChanging("OrdSectsNum")
                Me._OrdSectsNum = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("OrdSectsNum")
            End If
        End Set
    End Property
    Private _OrdSectsNum As Integer
     
    '''<summary>
    '''There are no comments for Property OrdSectsProdNum in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrdSectsProdNum() As String
        Get
            Return Me._OrdSectsProdNum
        End Get
        Set
            Me.ReportPropertyChanging("OrdSectsProdNum")
            Me._OrdSectsProdNum = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrdSectsProdNum")
        End Set
    End Property
    Private _OrdSectsProdNum As String
     
    '''<summary>
    '''There are no comments for Property OrdSectsCryptRt in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrdSectsCryptRt() As String
        Get
            Return Me._OrdSectsCryptRt
        End Get
        Set
            Me.ReportPropertyChanging("OrdSectsCryptRt")
            Me._OrdSectsCryptRt = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrdSectsCryptRt")
        End Set
    End Property
    Private _OrdSectsCryptRt As String
     
    '''<summary>
    '''There are no comments for Property OrdSectsRelMfg in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrdSectsRelMfg() As Nullable(Of Date)
        Get
            Return Me._OrdSectsRelMfg
        End Get
        Set
            Me.ReportPropertyChanging("OrdSectsRelMfg")
            Me._OrdSectsRelMfg = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrdSectsRelMfg")
        End Set
    End Property
    Private _OrdSectsRelMfg As Nullable(Of Date)
     
    '''<summary>
    '''There are no comments for Property OrdSectsCurrWorkCtr in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrdSectsCurrWorkCtr() As String
        Get
            Return Me._OrdSectsCurrWorkCtr
        End Get
        Set
            Me.ReportPropertyChanging("OrdSectsCurrWorkCtr")
            Me._OrdSectsCurrWorkCtr = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrdSectsCurrWorkCtr")
        End Set
    End Property
    Private _OrdSectsCurrWorkCtr As String
     
    '''<summary>
    '''There are no comments for Property OrderId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrderId() As Integer
        Get
            Return Me._OrderId
        End Get
        Set
            If (Me._OrderId <> value) Then
                Me.ReportPropertyChanging("OrderId")
                Me._OrderId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("OrderId")
            End If
        End Set
    End Property
    Private _OrderId As Integer
     
    '''<summary>
    '''There are no comments for Property OrderFO in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrderFO() As String
        Get
            Return Me._OrderFO
        End Get
        Set
            If (Me._OrderFO <> value) Then
                Me.ReportPropertyChanging("OrderFO")
                Me._OrderFO = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("OrderFO")
            End If
        End Set
    End Property
    Private _OrderFO As String
     
    '''<summary>
    '''There are no comments for Property OrderJobName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderJobName() As String
        Get
            Return Me._OrderJobName
        End Get
        Set
            Me.ReportPropertyChanging("OrderJobName")
            Me._OrderJobName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrderJobName")
        End Set
    End Property
    Private _OrderJobName As String
     
    '''<summary>
    '''There are no comments for Property OrderPurchaser in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderPurchaser() As String
        Get
            Return Me._OrderPurchaser
        End Get
        Set
            Me.ReportPropertyChanging("OrderPurchaser")
            Me._OrderPurchaser = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrderPurchaser")
        End Set
    End Property
    Private _OrderPurchaser As String
     
    '''<summary>
    '''There are no comments for Property Q2C in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Q2C() As String
        Get
            Return Me._Q2C
        End Get
        Set
            If (Me._Q2C <> value) Then
                Me.ReportPropertyChanging("Q2C")
                Me._Q2C = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("Q2C")
            End If
        End Set
    End Property
    Private _Q2C As String

    #End Region

End Class
