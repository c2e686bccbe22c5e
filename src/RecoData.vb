' Records a quantity and update time for a PO number, linking one AssyPart and one OrderLine by ID
' and by navigation property.
Partial Public Class RecoData
    Public Property RecoDataId As Integer
    Public Property AssyPartId As Integer
    Public Property OrderLineId As Integer
    Public Property PONumber As String
    Public Property RecoQty As Integer
    Public Property RecoUpdateTm As DateTime

    Public Overridable Property AssyPart As AssyPart
    Public Overridable Property OrderLine As OrderLine

End Class
