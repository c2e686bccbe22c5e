''' <summary>
''' Holds rows of data as plain objects: four classes built only from auto-implemented read-write
''' properties, with no methods, validation or shared state, so outside code fills and reads every
''' value. The classes share no state and need no call order, and fields repeated across them, such
''' as Q2C, link no instances. Value-type fields declared Nullable(Of T) read as Nothing when unset,
''' while the non-nullable Integer and Decimal fields fall back to zero, so an unset id cannot be
''' told from a real zero.
''' </summary>
Public Class sp_SelectScheduleHeader_Result
    Property OrderLineId As Integer
    Property AssemLineAbbrv As String
    Property Q2C As String
    Property JobName As String
    Property ShipDate As Nullable(Of Date)
    Property OrgShipDate As Nullable(Of Date)
    Property SER As String
    Property MechClpx As String
    Property ElecClpx As String
    Property OrgTargetDate As Nullable(Of Date)
    Property CurTargetDate As Nullable(Of Date)
    Property ScheduledStart As Nullable(Of Date)
    Property ActAssyStartDate As Nullable(Of Date)
    Property OrderLineStatus As Nullable(Of Long)
    Property NetDollars As Nullable(Of Decimal)
    Property OE As String
    ''' <summary>
    ''' ME is a reserved word in Visual Basic, so the brackets escape it here; after a dot, callers
    ''' can still write .ME without brackets.
    ''' </summary>
    Property [ME] As String
    Property TestStart As Nullable(Of Date)

End Class

Public Class sp_RemainingKits_Result
    Property Sector As String
    Property Q2C As String
    Property JobName As String
    Property ResultType As String
    Property WorkCenter As String
    Property ScheduledDate As Nullable(Of Date)
End Class

Public Class SectLaborGateError
    Property SEPlantDesin As String
    Property AssemLineAbbrv As String
    Property Q2C As String
    Property OrdSectsNum As Integer
    Property OrderJobName As String
    Property GateName As String
    Property GateMESWorkCtr As String
    ''' <summary>
    ''' Unlike LaborHrs, this Decimal is not nullable, so an unset value reads as 0 rather than
    ''' Nothing.
    ''' </summary>
    Property GateOpsPerHour As Decimal
    Property SectTotalOperations As Integer
    Property LaborHrs As Nullable(Of Decimal)
    Property ShippedDate As Nullable(Of Date)
    Property RoutingWorkCenter As String
    Property RoutingRunTimeMin As Nullable(Of Integer)
    Property AssocAssignTypeDesc As String
    Property AssocFirstName As String
    Property AssocLastName As String
    Property AssocEmail As String
    Property AssocExt As String
End Class

Public Class sp_rtnSectionStatus_Result
    Property OrderId As Integer
    Property Q2C As String
    Property OrderJobName As String
    Property OrderLineId As Integer
    Property OrderLineShipDt As Nullable(Of Date)
    Property OrderLineTargetDt As Nullable(Of Date)
    ''' <summary>
    ''' This has three states: True, False, or Nothing when no value was given.
    ''' </summary>
    Property OrderLineShipped As Nullable(Of Boolean)
    Property OrderLineCurTargetDt As Nullable(Of Date)
    Property OrdSectsId As Integer
    Property OrdSectsProdNum As String
    Property RoutingWorkCenter As String
    Property RoutingNextWorkCtr As String
    Property RoutingRunTimeMin As Nullable(Of Integer)
    Property OrderLineOrgAssyStDt As Nullable(Of Date)
    Property RoutingSchStartDt As Nullable(Of Date)
    Property RoutingSchFinishDt As Nullable(Of Date)
    Property RoutingActStartDt As Nullable(Of Date)
    Property RoutingActFinishDt As Nullable(Of Date)
    Property RoutingQueuedDt As Nullable(Of Date)
    Property RoutingStatusCD As String
End Class
