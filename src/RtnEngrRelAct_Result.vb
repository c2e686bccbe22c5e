' Holds one result row: an assembly line abbreviation, order and order-line text fields, and a
' nullable date.
Partial Public Class RtnEngrRelAct_Result
    Public Property AssemLineAbbrv As String
    Public Property OrderFO As String
    Public Property OrderLineNum As String
    Public Property OrderLineSL As String
    Public Property OrderLineSS As String
    Public Property OrderLineActEngrRelDt As Nullable(Of Date)
End Class
