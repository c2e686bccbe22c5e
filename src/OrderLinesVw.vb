''' <summary>
''' Flattens a plant, one of its assembly lines, an order line and that line's order into a single
''' row of plain properties. There are no navigation properties, so each level's data is read
''' directly from this row.
''' </summary>
Public Class OrderLinesVw
    Public Property SEPlantId As Integer
    Public Property SEPlantDesin As String
    Public Property SEPlantName As String
    Public Property SEPlantCity As String
    ''' <summary>
    ''' The active flags and value bytes may be Nothing, while the integer ids always hold a value.
    ''' </summary>
    Public Property SEPlantActive As Boolean?
    Public Property SEPlantValue As Byte?
    Public Property SEPlantState As String
    Public Property AssemLineId As Integer
    Public Property AssemLineAbbrv As String
    Public Property AssemLineName As String
    Public Property AssemLineActive As Boolean?
    Public Property AssemLineValue As Byte?
    Public Property OrderLineId As Integer
    Public Property OrderLineNum As String
    ''' <summary>
    ''' Quantity and the target, ship and shipped dates are nullable, so a line may have none of
    ''' them set.
    ''' </summary>
    Public Property OrderLineQty As Integer?
    Public Property OrderLineSL As String
    Public Property OrderLineSS As String
    Public Property OrderLineTargetDt As Date?
    Public Property OrderLineShipDt As Date?
    Public Property OrderLineShippedDt As Date?
    ''' <summary>
    ''' The shipped flag is stored separately from OrderLineShippedDt, and nothing here keeps the
    ''' two in agreement.
    ''' </summary>
    Public Property OrderLineShipped As Boolean?
    Public Property OrderLineSER As String
    Public Property OrderId As Integer
    Public Property OrderFO As String
    Public Property OrderJobName As String
    Public Property OrderPurchaser As String
    Public Property Q2C As String

End Class
