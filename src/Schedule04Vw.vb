''' <summary>
''' Carries the same order-line row as Schedule03Vw, with KitStartDt and MaterialRelease in place of
''' ScheduledStart; OrderLineId is its only non-nullable value-type field.
''' </summary>
Public Class Schedule04Vw
    Public Property OrderLineId() As Integer
    Public Property AssemLineAbbrv() As String
    Public Property Q2C() As String
    Public Property JobName() As String
    Public Property ShipDate() As System.Nullable(Of Date)
    Public Property SER() As String
    Public Property MechClpx() As String
    Public Property ElecClpx() As String
    Public Property OrgTargetDate() As System.Nullable(Of Date)
    Public Property CurTargetDate() As System.Nullable(Of Date)
    ''' <summary>
    ''' Nothing means no kit start date is held; nothing here checks it against ActAssyStartDate.
    ''' </summary>
    Public Property KitStartDt() As System.Nullable(Of Date)
    Public Property ActAssyStartDate() As System.Nullable(Of Date)
    Public Property MaterialRelease() As System.Nullable(Of Date)
    Public Property OrderLineStatus() As System.Nullable(Of Long)
End Class
