''' <summary>
''' Plain data holder with only auto-implemented properties and no behaviour, so it passes one row's
''' values along without validating or converting them.
''' </summary>
Public Class OFORecoVw
    ''' <summary>
    ''' Actual Table Data
    ''' </summary>
    Public Property RecoDataId As Integer
    'mmddyyyyn###
    Public Property PONumber As String
    Public Property AssyPartNum As String
    Public Property RecoQty As Integer
    Public Property OrderFO As String
    Public Property OrderLineNum As String
    Public Property OrderLineSL As String
    Public Property OrderLineSS As String
    Public Property RecoUpdateTm As Date
    ''' <summary>
    ''' These three are Nullable, so Nothing can mark an absent value instead of falling back to the
    ''' minimum Date or False.
    ''' </summary>
    Public Property OrderLineShipDt As Nullable(Of Date)
    Public Property OrderLineShippedDt As Nullable(Of Date)
    Public Property OrderLineShipped As Nullable(Of Boolean)
    Public Property AssemLineAbbrv As String

End Class
