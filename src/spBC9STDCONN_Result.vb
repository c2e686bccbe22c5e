''' <summary>
''' Holds one result row for a production order at a work center: Q2C, job name, scheduling dates
''' and SER, ElecClpx and MechClpx text. Every date is nullable, so the target, ship, assembly
''' start, queue, actual start or work-center dates may each be missing.
''' </summary>
Public Class spBC9STDCONN_Result
    Public Property ProductionOrder As String
    Public Property WorkCenter As String
    Public Property Q2C As String
    Public Property JobName As String
    Public Property TargetShip As Nullable(Of Date)
    Public Property ShipDate As Nullable(Of Date)
    Public Property AssemStart As Nullable(Of Date)
    Public Property QueuedAt As Nullable(Of Date)
    Public Property ActualStartTm As Nullable(Of Date)
    Public Property WCStartDate As Nullable(Of Date)
    Public Property WCFinishDate As Nullable(Of Date)
    Public Property SER As String
    Public Property ElecClpx As String
    Public Property MechClpx As String

End Class
