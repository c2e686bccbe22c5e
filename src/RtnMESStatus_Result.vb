' Holds one result row: a work center with nullable scheduled finish, actual start and actual
' finish dates.
Partial Public Class RtnMESStatus_Result
    Public Property RoutingWorkCenter As String
    Public Property RoutingSchFinishDt As Nullable(Of Date)
    Public Property RoutingActStartDt As Nullable(Of Date)
    Public Property RoutingActFinishDt As Nullable(Of Date)

End Class
