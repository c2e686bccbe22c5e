' Entity Framework context for one database, built from a mapping model rather than from code: the
' constructor binds it to a named connection string, and the model-building hook refuses to run.
' The DbSet properties expose mapped entity sets for LINQ queries and change tracking through
' SaveChanges. The Overridable functions call stored procedures or function imports through the
' underlying ObjectContext's ExecuteFunction, bypassing the DbSets. Each wrapper turns its .NET
' arguments into named ObjectParameter objects, sending a typed database null when an argument is
' Nothing or has no value. Output values come back through ObjectParameter objects the caller
' creates and passes in unchanged.
Imports System.Data.Entity
Imports System.Data.Entity.Infrastructure
Imports System.Data.Entity.Core.Objects

''' <summary>
''' Entity sets and procedure wrappers for the database named by the SE0085CTEntities1 connection
''' string; one instance holds one connection and one change tracker, so use it for a single unit of
''' work.
''' </summary>
Public Class SE0085CTEntities1
    Inherits DbContext

    ''' <summary>
    ''' The "name=" form makes Entity Framework look up this exact entry in the application
    ''' configuration, and construction fails if it is missing instead of inventing a database by
    ''' convention.
    ''' </summary>
    Public Sub New()
        MyBase.New("name=SE0085CTEntities1")
    End Sub

    ''' <summary>
    ''' Runs only if Entity Framework tries to build the model from classes, which happens when the
    ''' connection string lacks mapping metadata; throwing here turns a wrong configuration into an
    ''' immediate error instead of a silently generated model.
    ''' </summary>
    Protected Overrides Sub OnModelCreating(ByVal modelBuilder As DbModelBuilder)
        Throw New UnintentionalCodeFirstException()
    End Sub

    ''' <summary>
    ''' DbContext fills each of these auto-properties with a live set when the context is
    ''' constructed; they are Overridable so a subclass or test double can replace them, and every
    ''' query against one runs on this context's connection.
    ''' </summary>
    Public Overridable Property AppLists() As DbSet(Of AppList)
    Public Overridable Property AssemblyLines() As DbSet(Of AssemblyLine)
    Public Overridable Property AssocAssigneds() As DbSet(Of AssocAssigned)
    Public Overridable Property AssocAssignTypes() As DbSet(Of AssocAssignType)
    Public Overridable Property Associates() As DbSet(Of Associate)
    Public Overridable Property AssocLookups() As DbSet(Of AssocLookup)
    Public Overridable Property AssocUserPrivs() As DbSet(Of AssocUserPriv)
    Public Overridable Property AssyParts() As DbSet(Of AssyPart)
    Public Overridable Property DepartmentLevel1() As DbSet(Of DepartmentLevel1)
    Public Overridable Property DepartmentLevel2() As DbSet(Of DepartmentLevel2)
    Public Overridable Property DepartmentLevel3() As DbSet(Of DepartmentLevel3)
    Public Overridable Property DepartmentLevel4() As DbSet(Of DepartmentLevel4)
    Public Overridable Property DepartmentLevel5() As DbSet(Of DepartmentLevel5)
    Public Overridable Property DepartmentLevel6() As DbSet(Of DepartmentLevel6)
    Public Overridable Property DepartmentLevel7() As DbSet(Of DepartmentLevel7)
    Public Overridable Property FlowLaneTypes() As DbSet(Of FlowLaneType)
    Public Overridable Property GatexRefs() As DbSet(Of GatexRef)
    Public Overridable Property HolidayLists() As DbSet(Of HolidayList)
    Public Overridable Property LaborVouchers() As DbSet(Of LaborVoucher)
    Public Overridable Property OrderFollowUpTypes() As DbSet(Of OrderFollowUpType)
    Public Overridable Property OrderLineComments() As DbSet(Of OrderLineComment)
    Public Overridable Property OrderLines() As DbSet(Of OrderLine)
    Public Overridable Property OrderLinesExts() As DbSet(Of OrderLinesExt)
    Public Overridable Property OrderLineStats() As DbSet(Of OrderLineStat)
    Public Overridable Property OrdFASExts() As DbSet(Of OrdFASExt)
    Public Overridable Property OrdFASExtDtls() As DbSet(Of OrdFASExtDtl)
    Public Overridable Property OrdLineAssocAssigneds() As DbSet(Of OrdLineAssocAssigned)
    Public Overridable Property OrdSections() As DbSet(Of OrdSection)
    Public Overridable Property PartAttr1() As DbSet(Of PartAttr1)
    Public Overridable Property PartTypes() As DbSet(Of PartType)
    Public Overridable Property ProdExecKPIs() As DbSet(Of ProdExecKPI)
    Public Overridable Property ProdFlowLanes() As DbSet(Of ProdFlowLane)
    Public Overridable Property ProdKPIGates() As DbSet(Of ProdKPIGate)
    Public Overridable Property ProductionCounts() As DbSet(Of ProductionCount)
    Public Overridable Property RecoDatas() As DbSet(Of RecoData)
    Public Overridable Property RoutingSeqs() As DbSet(Of RoutingSeq)
    Public Overridable Property SchPeltLTs() As DbSet(Of SchPeltLT)
    Public Overridable Property SectionsRoutings() As DbSet(Of SectionsRouting)
    Public Overridable Property SectionsRoutingTxes() As DbSet(Of SectionsRoutingTx)
    Public Overridable Property SectLaborContents() As DbSet(Of SectLaborContent)
    Public Overridable Property SEOrders() As DbSet(Of SEOrder)
    Public Overridable Property SEPlants() As DbSet(Of SEPlant)
    Public Overridable Property TPickLoc1() As DbSet(Of TPickLoc1)
    Public Overridable Property TPickLoc1Save() As DbSet(Of TPickLoc1Save)
    Public Overridable Property TPickTypes() As DbSet(Of TPickType)
    Public Overridable Property mdsq2ccd() As DbSet(Of mdsq2ccd)
    Public Overridable Property VendorXrefs() As DbSet(Of VendorXref)
    ''' <summary>
    ''' These sets are queried the same way as those above; whether SaveChanges can insert into or
    ''' update them depends on the mapping model, not on anything declared in this class.
    ''' </summary>
    Public Overridable Property AssocAssignVws() As DbSet(Of AssocAssignVw)
    Public Overridable Property AssyPartVendorXrefVws() As DbSet(Of AssyPartVendorXrefVw)
    Public Overridable Property DispatchRoutingCells() As DbSet(Of DispatchRoutingCell)
    Public Overridable Property FASDtlReqSects() As DbSet(Of FASDtlReqSect)
    Public Overridable Property FASDtlRequestInts() As DbSet(Of FASDtlRequestInt)
    Public Overridable Property MFGExecVws() As DbSet(Of MFGExecVw)
    Public Overridable Property OFORecoVws() As DbSet(Of OFORecoVw)
    Public Overridable Property OrderDataVw01() As DbSet(Of OrderDataVw01)
    Public Overridable Property OrderDataVw02() As DbSet(Of OrderDataVw02)
    Public Overridable Property OrderKitStartDtVws() As DbSet(Of OrderKitStartDtVw)
    Public Overridable Property OrderKitStwOrderLineIdVws() As DbSet(Of OrderKitStwOrderLineIdVw)
    Public Overridable Property OrderLinesVws() As DbSet(Of OrderLinesVw)
    Public Overridable Property OrderScheduleRequireds() As DbSet(Of OrderScheduleRequired)
    Public Overridable Property OrdersVws() As DbSet(Of OrdersVw)
    Public Overridable Property ProdExecKPIVws() As DbSet(Of ProdExecKPIVw)
    Public Overridable Property RoutingLaborVws() As DbSet(Of RoutingLaborVw)
    Public Overridable Property Schedule01Vw() As DbSet(Of Schedule01Vw)
    Public Overridable Property Schedule02Vw() As DbSet(Of Schedule02Vw)
    Public Overridable Property Schedule03Vw() As DbSet(Of Schedule03Vw)
    Public Overridable Property Schedule04Vw() As DbSet(Of Schedule04Vw)
    Public Overridable Property SectLaborContentVws() As DbSet(Of SectLaborContentVw)
    Public Overridable Property SectLaborGateErrors() As DbSet(Of SectLaborGateError)

    ''' <summary>
    ''' Runs the function import and returns its rows as typed results. The ObjectResult streams
    ''' from an open reader, so it can be enumerated only once and the context must stay undisposed
    ''' until reading ends. Rows returned here are not attached to the DbSets above.
    ''' </summary>
    Public Overridable Function RtnEngrRelAct(ByVal pEngRelSt As Nullable(Of Date), ByVal pEngRelEn As Nullable(Of Date)) As ObjectResult(Of RtnEngrRelAct_Result)
        ' Passing a Nullable that has a value boxes the plain Date, so the parameter is typed
        ' Date; when it has no value the typed constructor sends a Date-typed null. For example,
        ' pEngRelSt = Nothing with pEngRelEn set gives a null start and a real end.
        Dim pEngRelStParameter As ObjectParameter = If(pEngRelSt.HasValue, New ObjectParameter("pEngRelSt", pEngRelSt), New ObjectParameter("pEngRelSt", GetType(Date)))
        Dim pEngRelEnParameter As ObjectParameter = If(pEngRelEn.HasValue, New ObjectParameter("pEngRelEn", pEngRelEn), New ObjectParameter("pEngRelEn", GetType(Date)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction(Of RtnEngrRelAct_Result)("RtnEngrRelAct", pEngRelStParameter, pEngRelEnParameter)
    End Function

    ''' <summary>
    ''' The Integer returned is the count the provider reports as rows affected, not a value the
    ''' procedure itself returns. The three r parameters must be ObjectParameter objects the caller
    ''' builds with matching names and types; their Value properties hold the procedure's outputs
    ''' once this call returns.
    ''' </summary>
    Public Overridable Function RtnMESStatMain(ByVal pAssemblyLineAbbrv As String, ByVal pOrdSectsProdNum As String, ByVal rCompleteThru As ObjectParameter, ByVal rInProcessAt As ObjectParameter, ByVal rQueuedAt As ObjectParameter) As Integer
        ' A Nothing line abbreviation is sent as a String-typed null, not as an empty string, so
        ' the procedure sees NULL rather than an empty value.
        Dim pAssemblyLineAbbrvParameter As ObjectParameter = If(pAssemblyLineAbbrv IsNot Nothing, New ObjectParameter("pAssemblyLineAbbrv", pAssemblyLineAbbrv), New ObjectParameter("pAssemblyLineAbbrv", GetType(String)))
        Dim pOrdSectsProdNumParameter As ObjectParameter = If(pOrdSectsProdNum IsNot Nothing, New ObjectParameter("pOrdSectsProdNum", pOrdSectsProdNum), New ObjectParameter("pOrdSectsProdNum", GetType(String)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("RtnMESStatMain", pAssemblyLineAbbrvParameter, pOrdSectsProdNumParameter, rCompleteThru, rInProcessAt, rQueuedAt)
    End Function

    ''' <summary>
    ''' Same argument shape and output handling as RtnMESStatMain, but it calls the
    ''' RtnMESStatSubProc import, so the two can return different outputs for the same line and
    ''' order number.
    ''' </summary>
    Public Overridable Function RtnMESStatSubProc(ByVal pAssemblyLineAbbrv As String, ByVal pOrdSectsProdNum As String, ByVal rCompleteThru As ObjectParameter, ByVal rInProcessAt As ObjectParameter, ByVal rQueuedAt As ObjectParameter) As Integer
        Dim pAssemblyLineAbbrvParameter As ObjectParameter = If(pAssemblyLineAbbrv IsNot Nothing, New ObjectParameter("pAssemblyLineAbbrv", pAssemblyLineAbbrv), New ObjectParameter("pAssemblyLineAbbrv", GetType(String)))
        Dim pOrdSectsProdNumParameter As ObjectParameter = If(pOrdSectsProdNum IsNot Nothing, New ObjectParameter("pOrdSectsProdNum", pOrdSectsProdNum), New ObjectParameter("pOrdSectsProdNum", GetType(String)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("RtnMESStatSubProc", pAssemblyLineAbbrvParameter, pOrdSectsProdNumParameter, rCompleteThru, rInProcessAt, rQueuedAt)
    End Function

    ''' <summary>
    ''' Combines a result set with output parameters. Output values are filled only after the
    ''' returned rows are fully read and the reader closed, so reading rCompleteThru, rInProcessAt
    ''' or rQueuedAt before enumerating the result gives no value.
    ''' </summary>
    Public Overridable Function RtnMESStatus(ByVal pAssemblyLineAbbrv As String, ByVal pOrdSectsProdNum As String, ByVal rCompleteThru As ObjectParameter, ByVal rInProcessAt As ObjectParameter, ByVal rQueuedAt As ObjectParameter) As ObjectResult(Of RtnMESStatus_Result)
        Dim pAssemblyLineAbbrvParameter As ObjectParameter = If(pAssemblyLineAbbrv IsNot Nothing, New ObjectParameter("pAssemblyLineAbbrv", pAssemblyLineAbbrv), New ObjectParameter("pAssemblyLineAbbrv", GetType(String)))
        Dim pOrdSectsProdNumParameter As ObjectParameter = If(pOrdSectsProdNum IsNot Nothing, New ObjectParameter("pOrdSectsProdNum", pOrdSectsProdNum), New ObjectParameter("pOrdSectsProdNum", GetType(String)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction(Of RtnMESStatus_Result)("RtnMESStatus", pAssemblyLineAbbrvParameter, pOrdSectsProdNumParameter, rCompleteThru, rInProcessAt, rQueuedAt)
    End Function

    ''' <summary>
    ''' The import returns one scalar column, so each row comes back as a single String; a database
    ''' null in that column arrives as Nothing in the sequence.
    ''' </summary>
    Public Overridable Function RtnMESWorkCtrs(ByVal pAssemblyLineAbbrv As String) As ObjectResult(Of String)
        Dim pAssemblyLineAbbrvParameter As ObjectParameter = If(pAssemblyLineAbbrv IsNot Nothing, New ObjectParameter("pAssemblyLineAbbrv", pAssemblyLineAbbrv), New ObjectParameter("pAssemblyLineAbbrv", GetType(String)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction(Of String)("RtnMESWorkCtrs", pAssemblyLineAbbrvParameter)
    End Function

    ''' <summary>
    ''' Takes two work-center strings and reports through the caller's inQueue, inProcess and
    ''' jobComplete parameters; the Integer result is only the rows-affected count, so read the
    ''' outputs for the actual figures.
    ''' </summary>
    Public Overridable Function RtnWorkCtrStats(ByVal pWorkCtr1 As String, ByVal pWorkCtr2 As String, ByVal inQueue As ObjectParameter, ByVal inProcess As ObjectParameter, ByVal jobComplete As ObjectParameter) As Integer
        Dim pWorkCtr1Parameter As ObjectParameter = If(pWorkCtr1 IsNot Nothing, New ObjectParameter("pWorkCtr1", pWorkCtr1), New ObjectParameter("pWorkCtr1", GetType(String)))
        Dim pWorkCtr2Parameter As ObjectParameter = If(pWorkCtr2 IsNot Nothing, New ObjectParameter("pWorkCtr2", pWorkCtr2), New ObjectParameter("pWorkCtr2", GetType(String)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("RtnWorkCtrStats", pWorkCtr1Parameter, pWorkCtr2Parameter, inQueue, inProcess, jobComplete)
    End Function

    ''' <summary>
    ''' Mixes string keys with nullable integers. For example, pOrdSectsNum = 2 and pQtyComplete =
    ''' Nothing send 2 as Integer and an Integer-typed null. Changes made by the procedure are not
    ''' reflected in entities this context already tracks until they are reloaded.
    ''' </summary>
    Public Overridable Function sp_CloseFASOrder(ByVal pFASAsmbLn As String, ByVal pFASOrdNbr As String, ByVal pOrdSectsNum As Nullable(Of Integer), ByVal pQtyComplete As Nullable(Of Integer)) As Integer
        Dim pFASAsmbLnParameter As ObjectParameter = If(pFASAsmbLn IsNot Nothing, New ObjectParameter("pFASAsmbLn", pFASAsmbLn), New ObjectParameter("pFASAsmbLn", GetType(String)))
        Dim pFASOrdNbrParameter As ObjectParameter = If(pFASOrdNbr IsNot Nothing, New ObjectParameter("pFASOrdNbr", pFASOrdNbr), New ObjectParameter("pFASOrdNbr", GetType(String)))
        Dim pOrdSectsNumParameter As ObjectParameter = If(pOrdSectsNum.HasValue, New ObjectParameter("pOrdSectsNum", pOrdSectsNum), New ObjectParameter("pOrdSectsNum", GetType(Integer)))
        Dim pQtyCompleteParameter As ObjectParameter = If(pQtyComplete.HasValue, New ObjectParameter("pQtyComplete", pQtyComplete), New ObjectParameter("pQtyComplete", GetType(Integer)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("sp_CloseFASOrder", pFASAsmbLnParameter, pFASOrdNbrParameter, pOrdSectsNumParameter, pQtyCompleteParameter)
    End Function

    ''' <summary>
    ''' Sends one key string and returns only the rows-affected count; any rows it produces must be
    ''' read back through the DbSets or another wrapper.
    ''' </summary>
    Public Overridable Function sp_FabSchBreakdown(ByVal pQ2C As String) As Integer
        Dim pQ2CParameter As ObjectParameter = If(pQ2C IsNot Nothing, New ObjectParameter("pQ2C", pQ2C), New ObjectParameter("pQ2C", GetType(String)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("sp_FabSchBreakdown", pQ2CParameter)
    End Function

    ''' <summary>
    ''' Takes no parameters, so ExecuteFunction is called with the import name alone; the result is
    ''' the rows-affected count.
    ''' </summary>
    Public Overridable Function sp_InitRel2MfgDate() As Integer
        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("sp_InitRel2MfgDate")
    End Function

    ''' <summary>
    ''' Extends the RtnMESStatMain shape with two more outputs, rOTOS and rWCOTMin, so the caller
    ''' must build and pass all five output parameters, and the import's parameter list must match
    ''' this order and naming.
    ''' </summary>
    Public Overridable Function sp_MESStatMainQR(ByVal pAssemblyLineAbbrv As String, ByVal pOrdSectsProdNum As String, ByVal rCompleteThru As ObjectParameter, ByVal rInProcessAt As ObjectParameter, ByVal rQueuedAt As ObjectParameter, ByVal rOTOS As ObjectParameter, ByVal rWCOTMin As ObjectParameter) As Integer
        Dim pAssemblyLineAbbrvParameter As ObjectParameter = If(pAssemblyLineAbbrv IsNot Nothing, New ObjectParameter("pAssemblyLineAbbrv", pAssemblyLineAbbrv), New ObjectParameter("pAssemblyLineAbbrv", GetType(String)))
        Dim pOrdSectsProdNumParameter As ObjectParameter = If(pOrdSectsProdNum IsNot Nothing, New ObjectParameter("pOrdSectsProdNum", pOrdSectsProdNum), New ObjectParameter("pOrdSectsProdNum", GetType(String)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("sp_MESStatMainQR", pAssemblyLineAbbrvParameter, pOrdSectsProdNumParameter, rCompleteThru, rInProcessAt, rQueuedAt, rOTOS, rWCOTMin)
    End Function

    ''' <summary>
    ''' Same seven-argument shape as sp_MESStatMainQR but calls the sub-process import; output
    ''' values are read from the caller's parameters after the call returns.
    ''' </summary>
    Public Overridable Function sp_MESStatSubProcQR(ByVal pAssemblyLineAbbrv As String, ByVal pOrdSectsProdNum As String, ByVal rCompleteThru As ObjectParameter, ByVal rInProcessAt As ObjectParameter, ByVal rQueuedAt As ObjectParameter, ByVal rOTOS As ObjectParameter, ByVal rWCOTMin As ObjectParameter) As Integer
        Dim pAssemblyLineAbbrvParameter As ObjectParameter = If(pAssemblyLineAbbrv IsNot Nothing, New ObjectParameter("pAssemblyLineAbbrv", pAssemblyLineAbbrv), New ObjectParameter("pAssemblyLineAbbrv", GetType(String)))
        Dim pOrdSectsProdNumParameter As ObjectParameter = If(pOrdSectsProdNum IsNot Nothing, New ObjectParameter("pOrdSectsProdNum", pOrdSectsProdNum), New ObjectParameter("pOrdSectsProdNum", GetType(String)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("sp_MESStatSubProcQR", pAssemblyLineAbbrvParameter, pOrdSectsProdNumParameter, rCompleteThru, rInProcessAt, rQueuedAt, rOTOS, rWCOTMin)
    End Function

    ''' <summary>
    ''' Parameterless call returning the rows-affected count. Entities already loaded by this
    ''' context keep their old values afterwards until they are queried again or reloaded.
    ''' </summary>
    Public Overridable Function sp_OSEng_dB01_Refresh() As Integer
        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("sp_OSEng_dB01_Refresh")
    End Function

    ''' <summary>
    ''' Parameterless call shaped like sp_OSEng_dB01_Refresh; the same caution about stale tracked
    ''' entities applies.
    ''' </summary>
    Public Overridable Function sp_OSOrderData_Refresh() As Integer
        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("sp_OSOrderData_Refresh")
    End Function

    ''' <summary>
    ''' Both day counts are nullable. pDaysBefore = 3 and pDaysAfter = Nothing send 3 and an
    ''' Integer-typed null, and the procedure decides what a null range bound means. The typed
    ''' result must be enumerated only once.
    ''' </summary>
    Public Overridable Function sp_RemainingKits(ByVal pAssyLine As String, ByVal pDaysBefore As Nullable(Of Integer), ByVal pDaysAfter As Nullable(Of Integer)) As ObjectResult(Of sp_RemainingKits_Result)
        Dim pAssyLineParameter As ObjectParameter = If(pAssyLine IsNot Nothing, New ObjectParameter("pAssyLine", pAssyLine), New ObjectParameter("pAssyLine", GetType(String)))
        Dim pDaysBeforeParameter As ObjectParameter = If(pDaysBefore.HasValue, New ObjectParameter("pDaysBefore", pDaysBefore), New ObjectParameter("pDaysBefore", GetType(Integer)))
        Dim pDaysAfterParameter As ObjectParameter = If(pDaysAfter.HasValue, New ObjectParameter("pDaysAfter", pDaysAfter), New ObjectParameter("pDaysAfter", GetType(Integer)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction(Of sp_RemainingKits_Result)("sp_RemainingKits", pAssyLineParameter, pDaysBeforeParameter, pDaysAfterParameter)
    End Function

    ''' <summary>
    ''' Each of the three arguments is independently converted, so a missing owner_id becomes an
    ''' Integer-typed null while the two names still go through as strings or String-typed nulls.
    ''' </summary>
    Public Overridable Function sp_renamediagram(ByVal diagramname As String, ByVal owner_id As Nullable(Of Integer), ByVal new_diagramname As String) As Integer
        Dim diagramnameParameter As ObjectParameter = If(diagramname IsNot Nothing, New ObjectParameter("diagramname", diagramname), New ObjectParameter("diagramname", GetType(String)))
        Dim owner_idParameter As ObjectParameter = If(owner_id.HasValue, New ObjectParameter("owner_id", owner_id), New ObjectParameter("owner_id", GetType(Integer)))
        Dim new_diagramnameParameter As ObjectParameter = If(new_diagramname IsNot Nothing, New ObjectParameter("new_diagramname", new_diagramname), New ObjectParameter("new_diagramname", GetType(String)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("sp_renamediagram", diagramnameParameter, owner_idParameter, new_diagramnameParameter)
    End Function

    ''' <summary>
    ''' Returns a single-column sequence of strings for one assembly line; enumerate it before
    ''' disposing the context, since the rows stream from the open reader.
    ''' </summary>
    Public Overridable Function sp_rtnOrderScheduleReq(ByVal pAssyLine As String) As ObjectResult(Of String)
        Dim pAssyLineParameter As ObjectParameter = If(pAssyLine IsNot Nothing, New ObjectParameter("pAssyLine", pAssyLine), New ObjectParameter("pAssyLine", GetType(String)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction(Of String)("sp_rtnOrderScheduleReq", pAssyLineParameter)
    End Function

    ''' <summary>
    ''' Looks up rows for one production order string and maps each row onto the generated result
    ''' type; a Nothing order is sent as a String-typed null.
    ''' </summary>
    Public Overridable Function sp_rtnSectionStatus(ByVal pProductionOrder As String) As ObjectResult(Of sp_rtnSectionStatus_Result)
        Dim pProductionOrderParameter As ObjectParameter = If(pProductionOrder IsNot Nothing, New ObjectParameter("pProductionOrder", pProductionOrder), New ObjectParameter("pProductionOrder", GetType(String)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction(Of sp_rtnSectionStatus_Result)("sp_rtnSectionStatus", pProductionOrderParameter)
    End Function

    ''' <summary>
    ''' Same one-string shape as sp_FabSchBreakdown but a different import; the two take the same
    ''' pQ2C key, so callers choose between them by name only.
    ''' </summary>
    Public Overridable Function sp_SchBreakdown(ByVal pQ2C As String) As Integer
        Dim pQ2CParameter As ObjectParameter = If(pQ2C IsNot Nothing, New ObjectParameter("pQ2C", pQ2C), New ObjectParameter("pQ2C", GetType(String)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("sp_SchBreakdown", pQ2CParameter)
    End Function

    ''' <summary>
    ''' Four independent filters, each sent as a typed null when missing. For example, pTargetStart
    ''' set, pTargetEnd = Nothing and pRetRows = 50 send a date, a Date-typed null and 50; how the
    ''' procedure treats the null end is decided in the database.
    ''' </summary>
    Public Overridable Function sp_SelectScheduleHeader(ByVal pAssyLine As String, ByVal pTargetStart As Nullable(Of Date), ByVal pTargetEnd As Nullable(Of Date), ByVal pRetRows As Nullable(Of Integer)) As ObjectResult(Of sp_SelectScheduleHeader_Result)
        Dim pAssyLineParameter As ObjectParameter = If(pAssyLine IsNot Nothing, New ObjectParameter("pAssyLine", pAssyLine), New ObjectParameter("pAssyLine", GetType(String)))
        Dim pTargetStartParameter As ObjectParameter = If(pTargetStart.HasValue, New ObjectParameter("pTargetStart", pTargetStart), New ObjectParameter("pTargetStart", GetType(Date)))
        Dim pTargetEndParameter As ObjectParameter = If(pTargetEnd.HasValue, New ObjectParameter("pTargetEnd", pTargetEnd), New ObjectParameter("pTargetEnd", GetType(Date)))
        Dim pRetRowsParameter As ObjectParameter = If(pRetRows.HasValue, New ObjectParameter("pRetRows", pRetRows), New ObjectParameter("pRetRows", GetType(Integer)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction(Of sp_SelectScheduleHeader_Result)("sp_SelectScheduleHeader", pAssyLineParameter, pTargetStartParameter, pTargetEndParameter, pRetRowsParameter)
    End Function

    ''' <summary>
    ''' Parameterless update that returns only the rows-affected count; reload any tracked entities
    ''' that the update may have touched.
    ''' </summary>
    Public Overridable Function sp_UpdKitCounts() As Integer
        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("sp_UpdKitCounts")
    End Function

    ''' <summary>
    ''' Both arguments are nullable integers. p1 = 5 with p2 = Nothing sends 5 and an Integer-typed
    ''' null, and the rows come back as the generated result type.
    ''' </summary>
    Public Overridable Function spBC9STDCONN(ByVal p1 As Nullable(Of Integer), ByVal p2 As Nullable(Of Integer)) As ObjectResult(Of spBC9STDCONN_Result)
        Dim p1Parameter As ObjectParameter = If(p1.HasValue, New ObjectParameter("p1", p1), New ObjectParameter("p1", GetType(Integer)))
        Dim p2Parameter As ObjectParameter = If(p2.HasValue, New ObjectParameter("p2", p2), New ObjectParameter("p2", GetType(Integer)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction(Of spBC9STDCONN_Result)("spBC9STDCONN", p1Parameter, p2Parameter)
    End Function

    ''' <summary>
    ''' Parameterless call; the Integer is the provider's rows-affected figure, which some
    ''' procedures report as -1 when they suppress row counts.
    ''' </summary>
    Public Overridable Function spCleanMES() As Integer
        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("spCleanMES")
    End Function

    ''' <summary>
    ''' Same one-string pQ2C shape as sp_SchBreakdown, calling a different import.
    ''' </summary>
    Public Overridable Function spG100BSeSWBDS4(ByVal pQ2C As String) As Integer
        Dim pQ2CParameter As ObjectParameter = If(pQ2C IsNot Nothing, New ObjectParameter("pQ2C", pQ2C), New ObjectParameter("pQ2C", GetType(String)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("spG100BSeSWBDS4", pQ2CParameter)
    End Function

    ''' <summary>
    ''' Three work-center strings go in and the count comes back in the caller's rQueueCnt
    ''' parameter, whose Value is set once the call returns; a Nothing alternate center is sent as a
    ''' String-typed null.
    ''' </summary>
    Public Overridable Function spMESWorkCtrQueue(ByVal pPreWorkCenter As String, ByVal pAltPreWorkCenter As String, ByVal pWorkCenter As String, ByVal rQueueCnt As ObjectParameter) As Integer
        Dim pPreWorkCenterParameter As ObjectParameter = If(pPreWorkCenter IsNot Nothing, New ObjectParameter("pPreWorkCenter", pPreWorkCenter), New ObjectParameter("pPreWorkCenter", GetType(String)))
        Dim pAltPreWorkCenterParameter As ObjectParameter = If(pAltPreWorkCenter IsNot Nothing, New ObjectParameter("pAltPreWorkCenter", pAltPreWorkCenter), New ObjectParameter("pAltPreWorkCenter", GetType(String)))
        Dim pWorkCenterParameter As ObjectParameter = If(pWorkCenter IsNot Nothing, New ObjectParameter("pWorkCenter", pWorkCenter), New ObjectParameter("pWorkCenter", GetType(String)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("spMESWorkCtrQueue", pPreWorkCenterParameter, pAltPreWorkCenterParameter, pWorkCenterParameter, rQueueCnt)
    End Function

    ''' <summary>
    ''' One work-center string in and a section count out through rSectionCnt; the Integer returned
    ''' is not that count.
    ''' </summary>
    Public Overridable Function spOrdersFAScompNotStarted(ByVal pWorkCenter As String, ByVal rSectionCnt As ObjectParameter) As Integer
        Dim pWorkCenterParameter As ObjectParameter = If(pWorkCenter IsNot Nothing, New ObjectParameter("pWorkCenter", pWorkCenter), New ObjectParameter("pWorkCenter", GetType(String)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("spOrdersFAScompNotStarted", pWorkCenterParameter, rSectionCnt)
    End Function

    ''' <summary>
    ''' Parameterless import that returns typed rows; like the other result-returning wrappers, the
    ''' sequence can be read only once.
    ''' </summary>
    Public Overridable Function spRtnLVDOMechLine() As ObjectResult(Of spRtnLVDOMechLine_Result)
        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction(Of spRtnLVDOMechLine_Result)("spRtnLVDOMechLine")
    End Function

    ''' <summary>
    ''' Sends the pQ2C key and returns the start value through the caller's rMFGStart parameter,
    ''' which must be created with a type matching the procedure's output.
    ''' </summary>
    Public Overridable Function spRtnMFGStart(ByVal pQ2C As String, ByVal rMFGStart As ObjectParameter) As Integer
        Dim pQ2CParameter As ObjectParameter = If(pQ2C IsNot Nothing, New ObjectParameter("pQ2C", pQ2C), New ObjectParameter("pQ2C", GetType(String)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("spRtnMFGStart", pQ2CParameter, rMFGStart)
    End Function

    ''' <summary>
    ''' Two string keys filter the rows; a Nothing for either is sent as a String-typed null, so
    ''' callers can leave one key unset and let the procedure decide how to treat it.
    ''' </summary>
    Public Overridable Function spRtnRecoData01(ByVal pQ2C As String, ByVal pAssyPartNum As String) As ObjectResult(Of spRtnRecoData01_Result)
        Dim pQ2CParameter As ObjectParameter = If(pQ2C IsNot Nothing, New ObjectParameter("pQ2C", pQ2C), New ObjectParameter("pQ2C", GetType(String)))
        Dim pAssyPartNumParameter As ObjectParameter = If(pAssyPartNum IsNot Nothing, New ObjectParameter("pAssyPartNum", pAssyPartNum), New ObjectParameter("pAssyPartNum", GetType(String)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction(Of spRtnRecoData01_Result)("spRtnRecoData01", pQ2CParameter, pAssyPartNumParameter)
    End Function

    ''' <summary>
    ''' Parameterless import returning typed rows, read once from an open reader.
    ''' </summary>
    Public Overridable Function spRtnSchSWBDMainsKit() As ObjectResult(Of spRtnSchSWBDMainsKit_Result)
        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction(Of spRtnSchSWBDMainsKit_Result)("spRtnSchSWBDMainsKit")
    End Function

    ''' <summary>
    ''' Five nullable inputs and two outputs. For example, pReleaseDt set with pSWBDBUS = 10 and the
    ''' other three counts Nothing sends a date, 10 and three Integer-typed nulls. The load
    ''' percentages come back in pBUSLoadPct and pSMLoadPct even though their names start with p
    ''' like the inputs.
    ''' </summary>
    Public Overridable Function spUnReleasedLoad(ByVal pReleaseDt As Nullable(Of Date), ByVal pSWBDBUS As Nullable(Of Integer), ByVal pSWBDSM As Nullable(Of Integer), ByVal pLVDOBUS As Nullable(Of Integer), ByVal pLVDOSM As Nullable(Of Integer), ByVal pBUSLoadPct As ObjectParameter, ByVal pSMLoadPct As ObjectParameter) As Integer
        Dim pReleaseDtParameter As ObjectParameter = If(pReleaseDt.HasValue, New ObjectParameter("pReleaseDt", pReleaseDt), New ObjectParameter("pReleaseDt", GetType(Date)))
        Dim pSWBDBUSParameter As ObjectParameter = If(pSWBDBUS.HasValue, New ObjectParameter("pSWBDBUS", pSWBDBUS), New ObjectParameter("pSWBDBUS", GetType(Integer)))
        Dim pSWBDSMParameter As ObjectParameter = If(pSWBDSM.HasValue, New ObjectParameter("pSWBDSM", pSWBDSM), New ObjectParameter("pSWBDSM", GetType(Integer)))
        Dim pLVDOBUSParameter As ObjectParameter = If(pLVDOBUS.HasValue, New ObjectParameter("pLVDOBUS", pLVDOBUS), New ObjectParameter("pLVDOBUS", GetType(Integer)))
        Dim pLVDOSMParameter As ObjectParameter = If(pLVDOSM.HasValue, New ObjectParameter("pLVDOSM", pLVDOSM), New ObjectParameter("pLVDOSM", GetType(Integer)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("spUnReleasedLoad", pReleaseDtParameter, pSWBDBUSParameter, pSWBDSMParameter, pLVDOBUSParameter, pLVDOSMParameter, pBUSLoadPct, pSMLoadPct)
    End Function

    ''' <summary>
    ''' Sends a key and a nullable start date; the number of rows the procedure reports updating
    ''' arrives in rUpdateCnt, separate from the Integer result.
    ''' </summary>
    Public Overridable Function spUpdActAssyStart(ByVal pQ2C As String, ByVal pActAssyStart As Nullable(Of Date), ByVal rUpdateCnt As ObjectParameter) As Integer
        Dim pQ2CParameter As ObjectParameter = If(pQ2C IsNot Nothing, New ObjectParameter("pQ2C", pQ2C), New ObjectParameter("pQ2C", GetType(String)))
        Dim pActAssyStartParameter As ObjectParameter = If(pActAssyStart.HasValue, New ObjectParameter("pActAssyStart", pActAssyStart), New ObjectParameter("pActAssyStart", GetType(Date)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("spUpdActAssyStart", pQ2CParameter, pActAssyStartParameter, rUpdateCnt)
    End Function

    ''' <summary>
    ''' Identifies a section by nullable integer id plus a work-center string and sends the queued
    ''' time; a missing id or time becomes a typed null rather than zero or a default date.
    ''' </summary>
    Public Overridable Function spUpdQueuedTime(ByVal pOrdSectsId As Nullable(Of Integer), ByVal pWorkCenter As String, ByVal pQueuedAt As Nullable(Of Date)) As Integer
        Dim pOrdSectsIdParameter As ObjectParameter = If(pOrdSectsId.HasValue, New ObjectParameter("pOrdSectsId", pOrdSectsId), New ObjectParameter("pOrdSectsId", GetType(Integer)))
        Dim pWorkCenterParameter As ObjectParameter = If(pWorkCenter IsNot Nothing, New ObjectParameter("pWorkCenter", pWorkCenter), New ObjectParameter("pWorkCenter", GetType(String)))
        Dim pQueuedAtParameter As ObjectParameter = If(pQueuedAt.HasValue, New ObjectParameter("pQueuedAt", pQueuedAt), New ObjectParameter("pQueuedAt", GetType(Date)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("spUpdQueuedTime", pOrdSectsIdParameter, pWorkCenterParameter, pQueuedAtParameter)
    End Function

    ''' <summary>
    ''' Six inputs in declaration order followed by the single output rUpdResult; each nullable or
    ''' string input is converted independently, so any subset can be sent as typed nulls.
    ''' </summary>
    Public Overridable Function spUpdRECOdata(ByVal pQ2C As String, ByVal pPONumber As String, ByVal pRecoQty As Nullable(Of Integer), ByVal pAssyPartNum As String, ByVal pRecoUpdateTm As Nullable(Of Date), ByVal pRecoType As String, ByVal rUpdResult As ObjectParameter) As Integer
        Dim pQ2CParameter As ObjectParameter = If(pQ2C IsNot Nothing, New ObjectParameter("pQ2C", pQ2C), New ObjectParameter("pQ2C", GetType(String)))
        Dim pPONumberParameter As ObjectParameter = If(pPONumber IsNot Nothing, New ObjectParameter("pPONumber", pPONumber), New ObjectParameter("pPONumber", GetType(String)))
        Dim pRecoQtyParameter As ObjectParameter = If(pRecoQty.HasValue, New ObjectParameter("pRecoQty", pRecoQty), New ObjectParameter("pRecoQty", GetType(Integer)))
        Dim pAssyPartNumParameter As ObjectParameter = If(pAssyPartNum IsNot Nothing, New ObjectParameter("pAssyPartNum", pAssyPartNum), New ObjectParameter("pAssyPartNum", GetType(String)))
        Dim pRecoUpdateTmParameter As ObjectParameter = If(pRecoUpdateTm.HasValue, New ObjectParameter("pRecoUpdateTm", pRecoUpdateTm), New ObjectParameter("pRecoUpdateTm", GetType(Date)))
        Dim pRecoTypeParameter As ObjectParameter = If(pRecoType IsNot Nothing, New ObjectParameter("pRecoType", pRecoType), New ObjectParameter("pRecoType", GetType(String)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("spUpdRECOdata", pQ2CParameter, pPONumberParameter, pRecoQtyParameter, pAssyPartNumParameter, pRecoUpdateTmParameter, pRecoTypeParameter, rUpdResult)
    End Function

    ''' <summary>
    ''' Sends one section id and up to five work-center strings; unused centers can be passed as
    ''' Nothing and arrive as String-typed nulls, while the found time is returned through
    ''' rQueuedAt.
    ''' </summary>
    Public Overridable Function spWfnWorkCtrQed(ByVal pOrdSectId As Nullable(Of Integer), ByVal pWorkCenter1 As String, ByVal pWorkCenter2 As String, ByVal pWorkCenter3 As String, ByVal pWorkCenter4 As String, ByVal pWorkCenter5 As String, ByVal rQueuedAt As ObjectParameter) As Integer
        Dim pOrdSectIdParameter As ObjectParameter = If(pOrdSectId.HasValue, New ObjectParameter("pOrdSectId", pOrdSectId), New ObjectParameter("pOrdSectId", GetType(Integer)))
        Dim pWorkCenter1Parameter As ObjectParameter = If(pWorkCenter1 IsNot Nothing, New ObjectParameter("pWorkCenter1", pWorkCenter1), New ObjectParameter("pWorkCenter1", GetType(String)))
        Dim pWorkCenter2Parameter As ObjectParameter = If(pWorkCenter2 IsNot Nothing, New ObjectParameter("pWorkCenter2", pWorkCenter2), New ObjectParameter("pWorkCenter2", GetType(String)))
        Dim pWorkCenter3Parameter As ObjectParameter = If(pWorkCenter3 IsNot Nothing, New ObjectParameter("pWorkCenter3", pWorkCenter3), New ObjectParameter("pWorkCenter3", GetType(String)))
        Dim pWorkCenter4Parameter As ObjectParameter = If(pWorkCenter4 IsNot Nothing, New ObjectParameter("pWorkCenter4", pWorkCenter4), New ObjectParameter("pWorkCenter4", GetType(String)))
        Dim pWorkCenter5Parameter As ObjectParameter = If(pWorkCenter5 IsNot Nothing, New ObjectParameter("pWorkCenter5", pWorkCenter5), New ObjectParameter("pWorkCenter5", GetType(String)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("spWfnWorkCtrQed", pOrdSectIdParameter, pWorkCenter1Parameter, pWorkCenter2Parameter, pWorkCenter3Parameter, pWorkCenter4Parameter, pWorkCenter5Parameter, rQueuedAt)
    End Function

    ''' <summary>
    ''' Sends the pQ2C key and a nullable line id; pAssemLineId = Nothing sends an Integer-typed
    ''' null rather than zero.
    ''' </summary>
    Public Overridable Function UpdAssemblyLine(ByVal pQ2C As String, ByVal pAssemLineId As Nullable(Of Integer)) As Integer
        Dim pQ2CParameter As ObjectParameter = If(pQ2C IsNot Nothing, New ObjectParameter("pQ2C", pQ2C), New ObjectParameter("pQ2C", GetType(String)))
        Dim pAssemLineIdParameter As ObjectParameter = If(pAssemLineId.HasValue, New ObjectParameter("pAssemLineId", pAssemLineId), New ObjectParameter("pAssemLineId", GetType(Integer)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("UpdAssemblyLine", pQ2CParameter, pAssemLineIdParameter)
    End Function

    ''' <summary>
    ''' Seven inputs identify an order section and gate and give an operation count; the kind of
    ''' update performed is reported through rUpdtype, set once the call returns, while the Integer
    ''' result stays the rows-affected count.
    ''' </summary>
    Public Overridable Function UpdSectLaborContent(ByVal pOrdFO As String, ByVal pOrdLine As String, ByVal pOrdSL As String, ByVal pOrdSS As String, ByVal pSectNum As Nullable(Of Integer), ByVal pGate As String, ByVal pOps As Nullable(Of Integer), ByVal rUpdtype As ObjectParameter) As Integer
        Dim pOrdFOParameter As ObjectParameter = If(pOrdFO IsNot Nothing, New ObjectParameter("pOrdFO", pOrdFO), New ObjectParameter("pOrdFO", GetType(String)))
        Dim pOrdLineParameter As ObjectParameter = If(pOrdLine IsNot Nothing, New ObjectParameter("pOrdLine", pOrdLine), New ObjectParameter("pOrdLine", GetType(String)))
        Dim pOrdSLParameter As ObjectParameter = If(pOrdSL IsNot Nothing, New ObjectParameter("pOrdSL", pOrdSL), New ObjectParameter("pOrdSL", GetType(String)))
        Dim pOrdSSParameter As ObjectParameter = If(pOrdSS IsNot Nothing, New ObjectParameter("pOrdSS", pOrdSS), New ObjectParameter("pOrdSS", GetType(String)))
        Dim pSectNumParameter As ObjectParameter = If(pSectNum.HasValue, New ObjectParameter("pSectNum", pSectNum), New ObjectParameter("pSectNum", GetType(Integer)))
        Dim pGateParameter As ObjectParameter = If(pGate IsNot Nothing, New ObjectParameter("pGate", pGate), New ObjectParameter("pGate", GetType(String)))
        Dim pOpsParameter As ObjectParameter = If(pOps.HasValue, New ObjectParameter("pOps", pOps), New ObjectParameter("pOps", GetType(Integer)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("UpdSectLaborContent", pOrdFOParameter, pOrdLineParameter, pOrdSLParameter, pOrdSSParameter, pSectNumParameter, pGateParameter, pOpsParameter, rUpdtype)
    End Function


End Class
