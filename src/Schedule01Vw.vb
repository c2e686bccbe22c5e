' Flattens order, order-line and routing columns into one row shape, in which RoutingId is the
' only value-typed field that cannot be null. Each row pairs a work center with the next work
' center and gives nullable scheduled, actual and queued dates. Order-line ship, target and
' assembly start dates sit alongside these.
Partial Public Class Schedule01Vw
    Public Property Q2C As String
    Public Property OrderJobName As String
    Public Property OrderLineShipDt As Nullable(Of Date)
    Public Property OrdSectsProdNum As String
    Public Property RoutingWorkCenter As String
    Public Property RoutingNextWorkCtr As String
    Public Property RoutingRunTimeMin As Nullable(Of Integer)
    Public Property RoutingSchStartDt As Nullable(Of Date)
    Public Property RoutingActStartDt As Nullable(Of Date)
    Public Property RoutingSchFinishDt As Nullable(Of Date)
    Public Property RoutingActFinishDt As Nullable(Of Date)
    Public Property RoutingQueuedDt As Nullable(Of Date)
    Public Property OrderLineSER As String
    Public Property OrderLineMechClpx As String
    Public Property OrderLineElecClpx As String
    Public Property OrderLineOrgTargetDt As Nullable(Of Date)
    Public Property OrderLineCurTargetDt As Nullable(Of Date)
    Public Property RoutingId As Integer
    Public Property OrderLineActAssyStDt As Nullable(Of Date)

End Class
