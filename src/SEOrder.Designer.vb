Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable(),  _
 DataContractAttribute(IsReference:=True),  _
 EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="SEOrder")>  _
Public Class SEOrder
    Inherits EntityObject
    Public Shared Function CreateSEOrder(ByVal orderId As Integer, ByVal orderFO As String) As SEOrder
        Dim newOrder As New SEOrder()
        newOrder.OrderId = orderId
        newOrder.OrderFO = orderFO
        Return newOrder
    End Function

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

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrderFO() As String
        Get
            Return Me._OrderFO
        End Get
        Set
            Me.ReportPropertyChanging("OrderFO")
            Me._OrderFO = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("OrderFO")
        End Set
    End Property
    Private _OrderFO As String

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

    <EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_OrderLines_SEOrders", "OrderLines"),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property OrderLines() As EntityCollection(Of OrderLine)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of OrderLine)("SECTModel.FK_OrderLines_SEOrders", "OrderLines")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of OrderLine)("SECTModel.FK_OrderLines_SEOrders", "OrderLines", value)
            End If
        End Set
    End Property

End Class
