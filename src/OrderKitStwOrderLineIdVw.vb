''' <summary>
''' Pairs an order line id with its assembly line, Q2C, job name and optional kit start date.
''' </summary>
Public Class OrderKitStwOrderLineIdVw
    Public Property AssyLine As String
    Public Property Q2C As String
    Public Property JobName As String
    Public Property KitStartDt As Date?
    Public Property OrderLineId As Integer

End Class
