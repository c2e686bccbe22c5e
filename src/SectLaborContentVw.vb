''' <summary>
''' Flat row carrying plant, assembly line, order, section, gate and labor values with no navigation
''' properties, so each row stands alone.
''' </summary>
Public Class SectLaborContentVw
    Public Property SEPlantDesin As String
    Public Property AssemLineAbbrv As String
    Public Property OrderFO As String
    Public Property OrderLineNum As String
    Public Property OrderLineSL As String
    Public Property OrderLineSS As String
    Public Property OrdSectShipSpt As Nullable(Of Integer)
    Public Property OrdSectsNum As Integer
    Public Property OrderJobName As String
    Public Property GateName As String
    Public Property GateMESWorkCtr As String
    Public Property GateOpsPerHour As Decimal
    Public Property SectTotalOperations As Integer
    ''' <summary>
    ''' Nullable, so rows without labor hours or a ship date read as Nothing rather than zero.
    ''' </summary>
    Public Property LaborHrs As Nullable(Of Decimal)
    Public Property ShippedDate As Nullable(Of Date)

End Class
