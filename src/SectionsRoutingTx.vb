''' <summary>
''' Entity row for one routing step of an OrdSection: current and next work center, run minutes,
''' scheduled, actual and queued times, and status code.
''' </summary>
Public Class SectionsRoutingTx
    Public Property RoutingId As Integer
    Public Property OrdSectsId As Integer
    Public Property RoutingWorkCenter As String
    Public Property RoutingNextWorkCtr As String
    Public Property RoutingRunTimeMin As Nullable(Of Integer)
    Public Property RoutingSchStartDt As Nullable(Of Date)
    Public Property RoutingSchFinishDt As Nullable(Of Date)
    Public Property RoutingActStartDt As Nullable(Of Date)
    Public Property RoutingActFinishDt As Nullable(Of Date)
    Public Property RoutingQueuedDt As Nullable(Of Date)
    Public Property RoutingStatusCD As String
    Public Property OrdSectsProdNum As String

    ''' <summary>
    ''' Overridable so EF proxies can lazy-load the related OrdSection when proxies are enabled.
    ''' </summary>
    Public Overridable Property OrdSection As OrdSection
End Class
