''' <summary>
''' Carries one flat row of order-line, routing and gate values. Every date and numeric field except
''' RoutingId is nullable, so an absent value comes through as Nothing rather than a default.
''' </summary>
Public Class Schedule02Vw
    Public Property Q2C() As String
    Public Property OrderJobName() As String
    Public Property OrderLineShipDt() As System.Nullable(Of Date)
    Public Property OrdSectsProdNum() As String
    Public Property RoutingWorkCenter() As String
    Public Property RoutingNextWorkCtr() As String
    ''' <summary>
    ''' Nothing means no run time is held, while zero is a real value, so readers must test HasValue
    ''' before using it.
    ''' </summary>
    Public Property RoutingRunTimeMin() As System.Nullable(Of Integer)
    Public Property RoutingSchStartDt() As System.Nullable(Of Date)
    Public Property RoutingActStartDt() As System.Nullable(Of Date)
    Public Property RoutingSchFinishDt() As System.Nullable(Of Date)
    Public Property RoutingActFinishDt() As System.Nullable(Of Date)
    Public Property RoutingQueuedDt() As System.Nullable(Of Date)
    Public Property OrderLineSER() As String
    Public Property OrderLineMechClpx() As String
    Public Property OrderLineElecClpx() As String
    Public Property OrderLineOrgTargetDt() As System.Nullable(Of Date)
    Public Property OrderLineCurTargetDt() As System.Nullable(Of Date)
    Public Property GateMESWorkCtr() As String
    Public Property LaborHrs() As System.Nullable(Of Decimal)
    ''' <summary>
    ''' Plain Integer, so it reads 0 until set, unlike the nullable fields.
    ''' </summary>
    Public Property RoutingId() As Integer
    Public Property OrderLineActAssyStDt() As System.Nullable(Of Date)
End Class
