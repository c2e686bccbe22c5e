''' <summary>
''' Holds one result row for a production order at a work center: Q2C, OrderJobName, target, ship,
''' assembly start, queue, actual start and BackSchDate values, plus SER, ElecClpx and MechClpx
''' text. All dates are nullable, so any may be absent.
''' </summary>
Public Class spRtnSchSWBDMainsKit_Result

    Public Property ProductionOrder As String
    Public Property WorkCenter As String
    Public Property Q2C As String
    Public Property OrderJobName As String
    Public Property TargetShip As Nullable(Of Date)
    Public Property ShipDate As Nullable(Of Date)
    Public Property AssemStart As Nullable(Of Date)
    Public Property QueuedAt As Nullable(Of Date)
    Public Property ActualStartTm As Nullable(Of Date)
    Public Property BackSchDate As Nullable(Of Date)
    Public Property SER As String
    Public Property ElecClpx As String
    Public Property MechClpx As String

End Class
