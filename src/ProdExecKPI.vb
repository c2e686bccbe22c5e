''' <summary>
''' Records one dated set of scheduled, scheduled-complete and completed quantities for a single KPI
''' gate.
''' </summary>
Public Class ProdExecKPI

    Public Property ProdExecKPIId As Integer
    Public Property ProdKPIGateId As Integer
    Public Property ProdExecKPIDate As Date
    Public Property ProdExecKPIScheduleQty As Integer
    Public Property ProdExecKPISchCompQty As Integer
    Public Property ProdExecKPICompQty As Integer

    ''' <summary>
    ''' Refers to the gate whose key is held in ProdKPIGateId.
    ''' </summary>
    Public Overridable Property ProdKPIGate As ProdKPIGate

End Class
