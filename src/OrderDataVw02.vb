''' <summary>
''' Holds one flattened row of plant, assembly line, order, order line, associate assignment and
''' FAS-prefixed fields as auto-implemented properties, with no logic of its own. Nullable types let
''' optional values stay Nothing instead of taking a default.
''' </summary>
Public Class OrderDataVw02
    'AssemblyLine
    'SEPlant
    Public Property AssemLineAbbrv As String
    'Orders
    Public Property OrderFO As String
    Public Property OrderLineNum As String
    Public Property OrderLineSL As String
    Public Property OrderLineSS As String
    Public Property OrderJobName As String
    ''' <summary>
    ''' These quantities and dates are nullable, so Nothing means no value. Reading .Value while one
    ''' is Nothing throws InvalidOperationException, so readers check HasValue first.
    ''' </summary>
    Public Property OrderLineQty As Integer?
    Public Property OrderLineTargetDt As Date?
    Public Property OrderLineShipDt As Date?
    Public Property OrderLineShippedDt As Date?
    ''' <summary>
    ''' Boolean? has three states, True, False and Nothing, so Nothing must not be treated as False.
    ''' </summary>
    Public Property OrderLineShipped As Boolean?
    Public Property OrderLineOrgTargetDt As Date?
    Public Property OrderLineOrgShipDt As Date?
    Public Property OrderLineOrgAssyStDt As Date?
    Public Property OrderLineCurAssyStDt As Date?
    Public Property OrderLineActAssyStDt As Date?
    Public Property OrderLineOrgEngrRelDt As Date?
    Public Property OrderLineCurEngrRelDt As Date?
    Public Property OrderLineActEngrRelDt As Date?
    Public Property OrderLineNB4Dt As Date?
    Public Property OrderLineMechClpx As String
    Public Property OrderLineElecClpx As String
    Public Property OrderLineEngrGrp As String
    ''' <summary>
    ''' Long? rather than Integer? gives this value the 64-bit range.
    ''' </summary>
    Public Property OrderLineEngComposite As Long?
    Public Property OrderLineSER As String
    Public Property OrderLineNet As Decimal?
    'Associate Assign Type
    Public Property AssocAssignTypeDesc As String
    Public Property AssocFirstName As String
    Public Property AssocLastName As String
    Public Property AssocLogin As String
    Public Property AssocSESA As String
    Public Property AssocEmail As String
    Public Property AssocExt As String
    ''' <summary>
    ''' These identifiers are plain Integer, so an unset one reads as 0 rather than Nothing. By
    ''' contrast, AssocId, AssocAsgId and AssocAssignTypeId below can be Nothing.
    ''' </summary>
    Public Property SEPlantId As Integer
    Public Property AssemLineId As Integer
    Public Property OrderId As Integer
    Public Property OrderLineId As Integer
    Public Property OrderLineExtId As Integer
    Public Property AssocId As Integer?
    Public Property AssocAsgId As Integer?
    Public Property AssocAssignTypeId As Integer?
    Public Property OrdFASExtId As Integer
    Public Property FASOrdNbr As String
    Public Property FASAsmblLn As String
    Public Property OrderPurchaser As String
    Public Property FASWorkCtr As String
    Public Property FASOrdQty As Integer?
    Public Property FASUnfilledQty As Integer?
    Public Property FASCmplQty As Integer?
    Public Property FASDueDt As Date?
    Public Property FASPrgrsPnt As Integer?
    Public Property OrdCatlgNbr As String
    Public Property OrdMfgPartNbr As String
    Public Property OrdCdDesc As String
    Public Property OrdProdLn As String
    Public Property OrdBuildReq As Boolean?
    Public Property OrdBldReqDt As Date?
    Public Property OrdBldReqSect As Integer?
    Public Property OrdBldTimeSec As Integer?
End Class

''' <summary>
''' Carries a smaller per-job set of kit start and actual assembly start dates. Both dates are
''' nullable, and its strings default to Nothing.
''' </summary>
Public Class OrderKitStartDtVw
    Public Property AssyLine As String
    Public Property Q2C As String
    Public Property JobName As String
    Public Property KitStartDt As Date?
    Public Property JobDesc As String
    ''' <summary>
    ''' Has the same name and Date? type as the property in OrderDataVw02, so a value can be
    ''' assigned across without conversion.
    ''' </summary>
    Public Property OrderLineActAssyStDt As Date?
End Class
