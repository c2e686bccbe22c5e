''' <summary>
''' Plain data holders with no behavior: a holiday record, a gate reference that holds a set of
''' labor contents, a flat import row, and a row of assembly-line start dates. Values go in and out
''' only through auto-properties, and nothing here checks or links them, so callers may fill and
''' read them in any order.
''' </summary>
Public Class HolidayList

	Public Property HolidayId As Integer
	Public Property HolidayDesc As String
	Public Property HolidayDate As Date
	Public Property HolidayGroup As Integer
	Public Property HolidayAdjDays As Integer
	''' <summary>
	''' This is nullable, unlike HolidayAdjDays, so Nothing can mark a missing value apart from
	''' zero.
	''' </summary>
	Public Property HolidayAdjDaysDec As Integer?

End Class


Public Class GatexRef

	Public Property GatexRefId As Integer
	Public Property GateName As String
	Public Property GateMESWorkCtr As String
	Public Property GateOpsPerHour As Decimal
	''' <summary>
	''' Starts as an empty HashSet, so a new instance never holds Nothing here and items can be
	''' added at once; the same instance added twice is kept once.
	''' </summary>
	Public Overridable Property SectLaborContents As ICollection(Of SectLaborContent) = New HashSet(Of SectLaborContent)

End Class


Public Class MESImportView
	' Het contain only data needed for next step:  Import to PDBH model

	Public Property SEPlantId As Integer
	''' <summary>
	''' Plant, order, assembly line, order line, section and routing fields all sit side by side in
	''' one flat row; unset Id fields read 0.
	''' </summary>
	Public Property SEPlantDesin As String  'three letters
	Public Property SEPlantName As String
	Public Property SEPlantCity As String
	Public Property SEPlantState As String
	Public Property SEPlantValue As Byte?	'1 DFW,  2 SLC, 3 PGH, 4 All
	Public Property SEPlantActive As Boolean?

	Public Property OrderId As Integer
	Public Property OrderFO As String
	Public Property OrderJobName As String
	Public Property OrderPurchaser As String

	Public Property AssemLineId As Integer
	Public Property AssemLineAbbrv As String
	Public Property AssemLineName As String
	Public Property AssemLineValue As Byte?
	Public Property AssemLineActive As Boolean?

	Public Property OrderLineId As Integer
	Public Property OrderLineNum As String
	Public Property OrderLineQty As Integer?
	Public Property OrderLineSL As String
	Public Property OrderLineSS As String
	''' <summary>
	''' The Date? fields stay Nothing when no date is known, rather than taking Date's default
	''' value.
	''' </summary>
	Public Property OrderLineTargetDt As Date?
	Public Property OrderLineShipDt As Date?
	Public Property OrderLineShippedDt As Date?
	Public Property OrderLineShipped As Boolean?

	Public Property OrdSectsId As Integer
	Public Property OrdSectsNum As Integer
	Public Property OrdSectsProdNum As String
	Public Property OrdSectsCryptRt As String
	Public Property OrdSectsRelMfg As Date?
	Public Property OrdSectsCurrWorkCtr As String

	Public Property RoutingId As Integer
	Public Property RoutingWorkCenter As String
	Public Property RoutingNextWorkCtr As String
	Public Property RoutingRunTimeMin As Integer?
	Public Property RoutingSchStartDt As Date?
	Public Property RoutingSchFinishDt As Date?
	Public Property RoutingActStartDt As Date?
	Public Property RoutingActFinishDt As Date?

	Public Property OrderLineSER As String

End Class ' MESImportView


Public Class MFGExecVw

	Public Property AssyLine As String
	Public Property Q2C As String
	Public Property JobName As String
	''' <summary>
	''' Nothing in these dates means no date was given.
	''' </summary>
	Public Property KitStartDt As Date?
	Public Property MFGActStartDt As Date?
	Public Property ActAssyStDt As Date?
	Public Property OrgAssyStDt As Date?

End Class
