''' <summary>
''' Combines a gate, its assembly line and one execution record into a single row. The execution
''' fields are nullable, so a row can carry gate data without execution values.
''' </summary>
Public Class ProdExecKPIVw
    Public Property SEPlantId As Integer
    Public Property AssemLineId As Integer
    Public Property AssemLineAbbrv As String
    Public Property ProdExecKPIId As Integer?
    Public Property ProdExecKPIDate As Date?
    Public Property ProdExecKPIScheduleQty As Integer?
    Public Property ProdExecKPISchCompQty As Integer?
    Public Property ProdExecKPICompQty As Integer?
    Public Property ProdKPIGateId As Integer
    Public Property KPIGateName As String
    Public Property MESWorkCtr As String
    ''' <summary>
    ''' WTDKPI, MTDKPI and YTDKPI are non-nullable here, matching the same fields on ProdKPIGate.
    ''' </summary>
    Public Property WTDKPI As Decimal
    Public Property MTDKPI As Decimal
    Public Property YTDKPI As Decimal

End Class
