''' <summary>
''' Carries one flat row of work-order data with no behaviour: engineering group, Q2C, OE and ME
''' text, submit date, part number and quantity, comments and seven numbered reason descriptions.
''' ECNNumber and OrderLineId are nullable, so a row may lack either, while SubmitDate, PartQuantity
''' and WOHId always hold a value, falling back to zero or the default date when unset.
''' </summary>
Public Class WOOrderDataVw
    Public Property EngrGroup As String
    Public Property ECNNumber As Nullable(Of Integer)
    Public Property Q2C As String
    Public Property OE As String
    Public Property [ME] As String
    Public Property SubmitDate As Date
    Public Property PartNumber As String
    Public Property PartQuantity As Integer
    Public Property WOComments As String
    Public Property ReasonDesc1 As String
    Public Property ReasonDesc2 As String
    Public Property ReasonDesc3 As String
    Public Property ReasonDesc4 As String
    Public Property ReasonDesc5 As String
    Public Property ReasonDesc6 As String
    Public Property ReasonDesc7 As String
    Public Property OrderLineId As Nullable(Of Integer)
    Public Property WOHId As Integer

End Class
