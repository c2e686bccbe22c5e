''' <summary>
''' Carries the same flat record as WOView1, with the same property names and types, plus OFOKanban
''' and BuyMake, as auto-implemented properties with no logic.
''' </summary>
Public Class WOViewJoinAssyPart
    Public Property WOHId As Integer

    Public Property AssemLineId As Integer?
    Public Property OrderLineId As Integer?

    Public Property WOSubmitDate As Date
    Public Property RequestedById As Integer


    Public Property PriorityId As Integer
    Public Property WOComments As String

    Public Property WOReasonCode As Long?

    Public Property ASPId As Integer?

    Public Property WOSkipNest As Boolean?

    Public Property WOPartsId As Integer

    Public Property PartTypeId As Integer?

    Public Property PartAttrComp As Long?

    Public Property PartNumber As String
    Public Property PartQuantity As Integer

    Public Property PartSectionId As Integer?
    Public Property PartWorkCell As String

    Public Property PriorityDesc As String

    Public Property AssocId As Integer?

    Public Property PartECNDate As Date
    Public Property PartDueDate As Date
    Public Property PartNestDate As Date?
    Public Property PartDelvFabDate As Date?
    Public Property PartCompDate As Date?
    Public Property PartFinalDelvDate As Date?

    Public Property PartOrderTrk As String

    ''' <summary>
    ''' Added beyond the WOView1 members; as a String it stays Nothing until assigned.
    ''' </summary>
    Public Property OFOKanban As String

    ''' <summary>
    ''' Byte holds only 0 to 255 and reads as 0 when unset, so a missing value cannot be told apart
    ''' from a stored 0.
    ''' </summary>
    Public Property BuyMake As Byte
End Class
