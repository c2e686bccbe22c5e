''' <summary>
''' Describes a KPI gate on an assembly line, with its MES work center and KPI figures, and holds
''' the gate's dated execution records.
''' </summary>
Public Class ProdKPIGate

    Public Sub New()
        ' Starting with an empty set lets callers add records without first checking for Nothing.
        Me.ProdExecKPIs = New HashSet(Of ProdExecKPI)()
    End Sub

    Public Property ProdKPIGateId As Integer
    Public Property AssemLineId As Integer
    Public Property KPIGateName As String
    Public Property MESWorkCtr As String
    Public Property WTDKPI As Decimal
    Public Property MTDKPI As Decimal
    Public Property YTDKPI As Decimal

    Public Overridable Property AssemblyLine As AssemblyLine
    Public Overridable Property ProdExecKPIs As ICollection(Of ProdExecKPI)

End Class
