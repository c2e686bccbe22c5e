''' <summary>
''' One result row tying a Q2C and job name to a production order and work center, with nullable
''' ship, target, actual start and actual finish dates.
''' </summary>
Public Class spRtnLVDOMechLine_Result
    Public Property Q2C As String
    Public Property JobName As String
    Public Property ShipDate As Nullable(Of Date)
    Public Property CurTarget As Nullable(Of Date)
    Public Property ProdOrder As String
    Public Property WorkCenter As String
    Public Property ActStart As Nullable(Of Date)
    Public Property ActFinish As Nullable(Of Date)

End Class
