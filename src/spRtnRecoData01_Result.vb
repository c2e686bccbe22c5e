''' <summary>
''' One row of reco data: part number, Q2C, PO number, quantity and update time, where the quantity
''' and time are never null.
''' </summary>
Public Class spRtnRecoData01_Result
    Public Property RecoDataId As Integer
    Public Property AssyPartNum As String
    Public Property Q2C As String
    Public Property PONumber As String
    Public Property RecoQty As Integer
    Public Property RecoUpdateTm As Date

End Class
