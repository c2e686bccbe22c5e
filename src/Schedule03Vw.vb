''' <summary>
''' Carries one order-line row keyed by OrderLineId, with nullable dates and status so absent values
''' stay Nothing; Schedule04Vw has the same fields except ScheduledStart.
''' </summary>
Public Class Schedule03Vw
    Public Property OrderLineId As Integer
    Public Property AssemLineAbbrv() As String
    Public Property Q2C() As String
    Public Property JobName() As String
    Public Property ShipDate() As System.Nullable(Of Date)
    Public Property SER() As String
    Public Property MechClpx() As String
    Public Property ElecClpx() As String
    Public Property OrgTargetDate() As System.Nullable(Of Date)
    Public Property CurTargetDate() As System.Nullable(Of Date)
    Public Property ScheduledStart() As System.Nullable(Of Date)
    Public Property ActAssyStartDate() As System.Nullable(Of Date)
    ''' <summary>
    ''' Long rather than Integer, and nullable.
    ''' </summary>
    Public Property OrderLineStatus() As System.Nullable(Of Long)
End Class
