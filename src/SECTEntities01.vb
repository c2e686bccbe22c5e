Imports System.Data.Objects

Partial Public Class SECTEntities01
    Inherits ObjectContext

#Region "Constructors"

    ''' <summary>
    ''' Initializes a new SECTEntities01 object using the connection string found in the 'SECTEntities01' section of the application configuration file.
    ''' </summary>
    Public Sub New()
        ' The name= form makes Entity Framework read the connection string named
        ' SECTEntities01 from the application configuration, and a missing entry makes this
        ' constructor throw. The second argument is the default container, which lets the
        ' short entity set names below resolve without a container prefix.
        MyBase.New("name=SECTEntities01", "SECTEntities01")
    End Sub

    ''' <summary>
    ''' Initialize a new SECTEntities01 object.
    ''' </summary>
    Public Sub New(ByVal connectionString As String)
        ' This accepts either a full entity connection string carrying metadata, provider and
        ' provider connection string, or the same name= form used by the parameterless
        ' constructor.
        MyBase.New(connectionString, "SECTEntities01")
    End Sub

    ''' <summary>
    ''' Initialize a new SECTEntities01 object.
    ''' </summary>
    Public Sub New(ByVal connection As EntityClient.EntityConnection)
        ' The context uses the supplied connection but does not dispose it. The caller must
        ' close and dispose it after the context is finished with it.
        MyBase.New(connection, "SECTEntities01")
    End Sub

#End Region

#Region "ObjectSet Properties"

    ''' <summary>
    ''' Each ObjectSet property is created on first read and cached for the life of this
    ''' context. Repeated reads return the same instance, and everything queried or added
    ''' through it shares this context's change tracking.
    ''' </summary>
    Public ReadOnly Property AssemblyLines() As ObjectSet(Of AssemblyLine)
        Get
            ' The Nothing check and the assignment are not synchronized. Like the rest of the
            ' context, this is meant for use from one thread at a time.
            If _AssemblyLines Is Nothing Then
                ' The string must match an entity set name in the default container. A
                ' mismatch throws here on first read, not when the context is constructed.
                _AssemblyLines = MyBase.CreateObjectSet(Of AssemblyLine)("AssemblyLines")
            End If
            ' No query runs here. The set is only queried when it is enumerated or a query
            ' built on it is executed, so reading the property costs nothing beyond the first
            ' creation.
            Return _AssemblyLines
        End Get
    End Property
    Private _AssemblyLines As ObjectSet(Of AssemblyLine)

    Public ReadOnly Property LaborVouchers() As ObjectSet(Of LaborVoucher)
        Get
            If _LaborVouchers Is Nothing Then
                _LaborVouchers = MyBase.CreateObjectSet(Of LaborVoucher)("LaborVouchers")
            End If
            Return _LaborVouchers
        End Get
    End Property
    Private _LaborVouchers As ObjectSet(Of LaborVoucher)

    ''' <summary>
    ''' AssemblyLine.OrderLines holds members of this set through FK_OrderLines_AssemblyLines,
    ''' and loading that collection queries here.
    ''' </summary>
    Public ReadOnly Property OrderLines() As ObjectSet(Of OrderLine)
        Get
            If _OrderLines Is Nothing Then
                _OrderLines = MyBase.CreateObjectSet(Of OrderLine)("OrderLines")
            End If
            Return _OrderLines
        End Get
    End Property
    Private _OrderLines As ObjectSet(Of OrderLine)

    Public ReadOnly Property OrdSections() As ObjectSet(Of OrdSection)
        Get
            If _OrdSections Is Nothing Then
                _OrdSections = MyBase.CreateObjectSet(Of OrdSection)("OrdSections")
            End If
            Return _OrdSections
        End Get
    End Property
    Private _OrdSections As ObjectSet(Of OrdSection)

    Public ReadOnly Property SectionsRoutings() As ObjectSet(Of SectionsRouting)
        Get
            If _SectionsRoutings Is Nothing Then
                _SectionsRoutings = MyBase.CreateObjectSet(Of SectionsRouting)("SectionsRoutings")
            End If
            Return _SectionsRoutings
        End Get
    End Property
    Private _SectionsRoutings As ObjectSet(Of SectionsRouting)

    Public ReadOnly Property SEOrders() As ObjectSet(Of SEOrder)
        Get
            If _SEOrders Is Nothing Then
                _SEOrders = MyBase.CreateObjectSet(Of SEOrder)("SEOrders")
            End If
            Return _SEOrders
        End Get
    End Property
    Private _SEOrders As ObjectSet(Of SEOrder)

    ''' <summary>
    ''' AssemblyLine.SEPlant resolves into this set through FK_AssemblyLines_SEPlants.
    ''' </summary>
    Public ReadOnly Property SEPlants() As ObjectSet(Of SEPlant)
        Get
            If _SEPlants Is Nothing Then
                _SEPlants = MyBase.CreateObjectSet(Of SEPlant)("SEPlants")
            End If
            Return _SEPlants
        End Get
    End Property
    Private _SEPlants As ObjectSet(Of SEPlant)

    Public ReadOnly Property sysdiagrams() As ObjectSet(Of sysdiagram)
        Get
            If _sysdiagrams Is Nothing Then
                _sysdiagrams = MyBase.CreateObjectSet(Of sysdiagram)("sysdiagrams")
            End If
            Return _sysdiagrams
        End Get
    End Property
    Private _sysdiagrams As ObjectSet(Of sysdiagram)

    ''' <summary>
    ''' DepartmentLevel1 to DepartmentLevel7 are seven separate entity sets of seven separate
    ''' types. Each set name equals its type name rather than a plural.
    ''' </summary>
    Public ReadOnly Property DepartmentLevel1() As ObjectSet(Of DepartmentLevel1)
        Get
            If _DepartmentLevel1 Is Nothing Then
                _DepartmentLevel1 = MyBase.CreateObjectSet(Of DepartmentLevel1)("DepartmentLevel1")
            End If
            Return _DepartmentLevel1
        End Get
    End Property
    Private _DepartmentLevel1 As ObjectSet(Of DepartmentLevel1)

    Public ReadOnly Property DepartmentLevel2() As ObjectSet(Of DepartmentLevel2)
        Get
            If _DepartmentLevel2 Is Nothing Then
                _DepartmentLevel2 = MyBase.CreateObjectSet(Of DepartmentLevel2)("DepartmentLevel2")
            End If
            Return _DepartmentLevel2
        End Get
    End Property
    Private _DepartmentLevel2 As ObjectSet(Of DepartmentLevel2)

    Public ReadOnly Property DepartmentLevel3() As ObjectSet(Of DepartmentLevel3)
        Get
            If _DepartmentLevel3 Is Nothing Then
                _DepartmentLevel3 = MyBase.CreateObjectSet(Of DepartmentLevel3)("DepartmentLevel3")
            End If
            Return _DepartmentLevel3
        End Get
    End Property
    Private _DepartmentLevel3 As ObjectSet(Of DepartmentLevel3)

    Public ReadOnly Property DepartmentLevel4() As ObjectSet(Of DepartmentLevel4)
        Get
            If _DepartmentLevel4 Is Nothing Then
                _DepartmentLevel4 = MyBase.CreateObjectSet(Of DepartmentLevel4)("DepartmentLevel4")
            End If
            Return _DepartmentLevel4
        End Get
    End Property
    Private _DepartmentLevel4 As ObjectSet(Of DepartmentLevel4)

    Public ReadOnly Property DepartmentLevel5() As ObjectSet(Of DepartmentLevel5)
        Get
            If _DepartmentLevel5 Is Nothing Then
                _DepartmentLevel5 = MyBase.CreateObjectSet(Of DepartmentLevel5)("DepartmentLevel5")
            End If
            Return _DepartmentLevel5
        End Get
    End Property
    Private _DepartmentLevel5 As ObjectSet(Of DepartmentLevel5)

    Public ReadOnly Property DepartmentLevel6() As ObjectSet(Of DepartmentLevel6)
        Get
            If _DepartmentLevel6 Is Nothing Then
                _DepartmentLevel6 = MyBase.CreateObjectSet(Of DepartmentLevel6)("DepartmentLevel6")
            End If
            Return _DepartmentLevel6
        End Get
    End Property
    Private _DepartmentLevel6 As ObjectSet(Of DepartmentLevel6)

    Public ReadOnly Property DepartmentLevel7() As ObjectSet(Of DepartmentLevel7)
        Get
            If _DepartmentLevel7 Is Nothing Then
                _DepartmentLevel7 = MyBase.CreateObjectSet(Of DepartmentLevel7)("DepartmentLevel7")
            End If
            Return _DepartmentLevel7
        End Get
    End Property
    Private _DepartmentLevel7 As ObjectSet(Of DepartmentLevel7)

    Public ReadOnly Property AssyParts() As ObjectSet(Of AssyPart)
        Get
            If _AssyParts Is Nothing Then
                _AssyParts = MyBase.CreateObjectSet(Of AssyPart)("AssyParts")
            End If
            Return _AssyParts
        End Get
    End Property
    Private _AssyParts As ObjectSet(Of AssyPart)

    ''' <summary>
    ''' The set name equals the type name here, as with the DepartmentLevel sets.
    ''' </summary>
    Public ReadOnly Property PartAttr1() As ObjectSet(Of PartAttr1)
        Get
            If _PartAttr1 Is Nothing Then
                _PartAttr1 = MyBase.CreateObjectSet(Of PartAttr1)("PartAttr1")
            End If
            Return _PartAttr1
        End Get
    End Property
    Private _PartAttr1 As ObjectSet(Of PartAttr1)

    Public ReadOnly Property PartTypes() As ObjectSet(Of PartType)
        Get
            If _PartTypes Is Nothing Then
                _PartTypes = MyBase.CreateObjectSet(Of PartType)("PartTypes")
            End If
            Return _PartTypes
        End Get
    End Property
    Private _PartTypes As ObjectSet(Of PartType)

    Public ReadOnly Property AssocAssigneds() As ObjectSet(Of AssocAssigned)
        Get
            If _AssocAssigneds Is Nothing Then
                _AssocAssigneds = MyBase.CreateObjectSet(Of AssocAssigned)("AssocAssigneds")
            End If
            Return _AssocAssigneds
        End Get
    End Property
    Private _AssocAssigneds As ObjectSet(Of AssocAssigned)

    Public ReadOnly Property Associates() As ObjectSet(Of Associate)
        Get
            If _Associates Is Nothing Then
                _Associates = MyBase.CreateObjectSet(Of Associate)("Associates")
            End If
            Return _Associates
        End Get
    End Property
    Private _Associates As ObjectSet(Of Associate)

    ''' <summary>
    ''' The set name equals the type name here, as with the DepartmentLevel sets.
    ''' </summary>
    Public ReadOnly Property TPickLoc1() As ObjectSet(Of TPickLoc1)
        Get
            If _TPickLoc1 Is Nothing Then
                _TPickLoc1 = MyBase.CreateObjectSet(Of TPickLoc1)("TPickLoc1")
            End If
            Return _TPickLoc1
        End Get
    End Property
    Private _TPickLoc1 As ObjectSet(Of TPickLoc1)

    Public ReadOnly Property TPickTypes() As ObjectSet(Of TPickType)
        Get
            If _TPickTypes Is Nothing Then
                _TPickTypes = MyBase.CreateObjectSet(Of TPickType)("TPickTypes")
            End If
            Return _TPickTypes
        End Get
    End Property
    Private _TPickTypes As ObjectSet(Of TPickType)

    Public ReadOnly Property AssocAssignVws() As ObjectSet(Of AssocAssignVw)
        Get
            If _AssocAssignVws Is Nothing Then
                _AssocAssignVws = MyBase.CreateObjectSet(Of AssocAssignVw)("AssocAssignVws")
            End If
            Return _AssocAssignVws
        End Get
    End Property
    Private _AssocAssignVws As ObjectSet(Of AssocAssignVw)

    Public ReadOnly Property OrdersVws() As ObjectSet(Of OrdersVw)
        Get
            If _OrdersVws Is Nothing Then
                _OrdersVws = MyBase.CreateObjectSet(Of OrdersVw)("OrdersVws")
            End If
            Return _OrdersVws
        End Get
    End Property
    Private _OrdersVws As ObjectSet(Of OrdersVw)

    Public ReadOnly Property RoutingLaborVws() As ObjectSet(Of RoutingLaborVw)
        Get
            If _RoutingLaborVws Is Nothing Then
                _RoutingLaborVws = MyBase.CreateObjectSet(Of RoutingLaborVw)("RoutingLaborVws")
            End If
            Return _RoutingLaborVws
        End Get
    End Property
    Private _RoutingLaborVws As ObjectSet(Of RoutingLaborVw)

    ''' <summary>
    ''' AssemblyLine.ProductionCounts holds members of this set through
    ''' FK_ProductionCounts_AssemblyLines, and loading that collection queries here.
    ''' </summary>
    Public ReadOnly Property ProductionCounts() As ObjectSet(Of ProductionCount)
        Get
            If _ProductionCounts Is Nothing Then
                _ProductionCounts = MyBase.CreateObjectSet(Of ProductionCount)("ProductionCounts")
            End If
            Return _ProductionCounts
        End Get
    End Property
    Private _ProductionCounts As ObjectSet(Of ProductionCount)

    Public ReadOnly Property FlowLaneTypes() As ObjectSet(Of FlowLaneType)
        Get
            If _FlowLaneTypes Is Nothing Then
                _FlowLaneTypes = MyBase.CreateObjectSet(Of FlowLaneType)("FlowLaneTypes")
            End If
            Return _FlowLaneTypes
        End Get
    End Property
    Private _FlowLaneTypes As ObjectSet(Of FlowLaneType)

    Public ReadOnly Property ProdFlowLanes() As ObjectSet(Of ProdFlowLane)
        Get
            If _ProdFlowLanes Is Nothing Then
                _ProdFlowLanes = MyBase.CreateObjectSet(Of ProdFlowLane)("ProdFlowLanes")
            End If
            Return _ProdFlowLanes
        End Get
    End Property
    Private _ProdFlowLanes As ObjectSet(Of ProdFlowLane)

    Public ReadOnly Property AssocAssignTypes() As ObjectSet(Of AssocAssignType)
        Get
            If _AssocAssignTypes Is Nothing Then
                _AssocAssignTypes = MyBase.CreateObjectSet(Of AssocAssignType)("AssocAssignTypes")
            End If
            Return _AssocAssignTypes
        End Get
    End Property
    Private _AssocAssignTypes As ObjectSet(Of AssocAssignType)

    Public ReadOnly Property AssocLookups() As ObjectSet(Of AssocLookup)
        Get
            If _AssocLookups Is Nothing Then
                _AssocLookups = MyBase.CreateObjectSet(Of AssocLookup)("AssocLookups")
            End If
            Return _AssocLookups
        End Get
    End Property
    Private _AssocLookups As ObjectSet(Of AssocLookup)

    Public ReadOnly Property OrderLinesExts() As ObjectSet(Of OrderLinesExt)
        Get
            If _OrderLinesExts Is Nothing Then
                _OrderLinesExts = MyBase.CreateObjectSet(Of OrderLinesExt)("OrderLinesExts")
            End If
            Return _OrderLinesExts
        End Get
    End Property
    Private _OrderLinesExts As ObjectSet(Of OrderLinesExt)

    Public ReadOnly Property OrdLineAssocAssigneds() As ObjectSet(Of OrdLineAssocAssigned)
        Get
            If _OrdLineAssocAssigneds Is Nothing Then
                _OrdLineAssocAssigneds = MyBase.CreateObjectSet(Of OrdLineAssocAssigned)("OrdLineAssocAssigneds")
            End If
            Return _OrdLineAssocAssigneds
        End Get
    End Property
    Private _OrdLineAssocAssigneds As ObjectSet(Of OrdLineAssocAssigned)

    ''' <summary>
    ''' The set name equals the type name here, as with the DepartmentLevel sets.
    ''' </summary>
    Public ReadOnly Property OrderDataVw01() As ObjectSet(Of OrderDataVw01)
        Get
            If _OrderDataVw01 Is Nothing Then
                _OrderDataVw01 = MyBase.CreateObjectSet(Of OrderDataVw01)("OrderDataVw01")
            End If
            Return _OrderDataVw01
        End Get
    End Property
    Private _OrderDataVw01 As ObjectSet(Of OrderDataVw01)

    Public ReadOnly Property OrderFollowUpTypes() As ObjectSet(Of OrderFollowUpType)
        Get
            If _OrderFollowUpTypes Is Nothing Then
                _OrderFollowUpTypes = MyBase.CreateObjectSet(Of OrderFollowUpType)("OrderFollowUpTypes")
            End If
            Return _OrderFollowUpTypes
        End Get
    End Property
    Private _OrderFollowUpTypes As ObjectSet(Of OrderFollowUpType)

    Public ReadOnly Property OrderLineComments() As ObjectSet(Of OrderLineComment)
        Get
            If _OrderLineComments Is Nothing Then
                _OrderLineComments = MyBase.CreateObjectSet(Of OrderLineComment)("OrderLineComments")
            End If
            Return _OrderLineComments
        End Get
    End Property
    Private _OrderLineComments As ObjectSet(Of OrderLineComment)

    Public ReadOnly Property OrderLineStats() As ObjectSet(Of OrderLineStat)
        Get
            If _OrderLineStats Is Nothing Then
                _OrderLineStats = MyBase.CreateObjectSet(Of OrderLineStat)("OrderLineStats")
            End If
            Return _OrderLineStats
        End Get
    End Property
    Private _OrderLineStats As ObjectSet(Of OrderLineStat)

    Public ReadOnly Property mdsq2ccd() As ObjectSet(Of mdsq2ccd)
        Get
            If _mdsq2ccd Is Nothing Then
                _mdsq2ccd = MyBase.CreateObjectSet(Of mdsq2ccd)("mdsq2ccd")
            End If
            Return _mdsq2ccd
        End Get
    End Property
    Private _mdsq2ccd As ObjectSet(Of mdsq2ccd)

    Public ReadOnly Property OrdFASExtDtls() As ObjectSet(Of OrdFASExtDtl)
        Get
            If _OrdFASExtDtls Is Nothing Then
                _OrdFASExtDtls = MyBase.CreateObjectSet(Of OrdFASExtDtl)("OrdFASExtDtls")
            End If
            Return _OrdFASExtDtls
        End Get
    End Property
    Private _OrdFASExtDtls As ObjectSet(Of OrdFASExtDtl)

    Public ReadOnly Property OrdFASExts() As ObjectSet(Of OrdFASExt)
        Get
            If _OrdFASExts Is Nothing Then
                _OrdFASExts = MyBase.CreateObjectSet(Of OrdFASExt)("OrdFASExts")
            End If
            Return _OrdFASExts
        End Get
    End Property
    Private _OrdFASExts As ObjectSet(Of OrdFASExt)

    Public ReadOnly Property FASDtlRequestInts() As ObjectSet(Of FASDtlRequestInt)
        Get
            If _FASDtlRequestInts Is Nothing Then
                _FASDtlRequestInts = MyBase.CreateObjectSet(Of FASDtlRequestInt)("FASDtlRequestInts")
            End If
            Return _FASDtlRequestInts
        End Get
    End Property
    Private _FASDtlRequestInts As ObjectSet(Of FASDtlRequestInt)

    Public ReadOnly Property FASDtlReqSects() As ObjectSet(Of FASDtlReqSect)
        Get
            If _FASDtlReqSects Is Nothing Then
                _FASDtlReqSects = MyBase.CreateObjectSet(Of FASDtlReqSect)("FASDtlReqSects")
            End If
            Return _FASDtlReqSects
        End Get
    End Property
    Private _FASDtlReqSects As ObjectSet(Of FASDtlReqSect)

#End Region

#Region "AddTo Methods"

    ''' <summary>
    ''' Deprecated Method for adding a new object to the AssemblyLines EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToAssemblyLines(ByVal assemblyLine As AssemblyLine)
        ' AddObject puts the object in the Added state, and nothing reaches the database until
        ' SaveChanges. Untracked objects reachable from it are added as well. A new line
        ' pointing at a detached plant therefore inserts that plant too, instead of matching
        ' an existing row. Passing Nothing throws, and an object already attached to another
        ' context is rejected.
        MyBase.AddObject("AssemblyLines", assemblyLine)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the LaborVouchers EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToLaborVouchers(ByVal laborVoucher As LaborVoucher)
        ' The set name is a literal that is only checked at run time. Renaming the set in the
        ' model without updating this string breaks the call when it runs, not when it builds.
        MyBase.AddObject("LaborVouchers", laborVoucher)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the OrderLines EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToOrderLines(ByVal orderLine As OrderLine)
        ' An order line added with an assembly line that the context does not yet track adds
        ' that assembly line as a new row too.
        MyBase.AddObject("OrderLines", orderLine)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the OrdSections EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToOrdSections(ByVal ordSection As OrdSection)
        MyBase.AddObject("OrdSections", ordSection)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the SectionsRoutings EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToSectionsRoutings(ByVal sectionsRouting As SectionsRouting)
        MyBase.AddObject("SectionsRoutings", sectionsRouting)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the SEOrders EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToSEOrders(ByVal sEOrder As SEOrder)
        MyBase.AddObject("SEOrders", sEOrder)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the SEPlants EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToSEPlants(ByVal sEPlant As SEPlant)
        ' A plant added while its collections still hold untracked assembly lines brings those
        ' lines into the Added state as well.
        MyBase.AddObject("SEPlants", sEPlant)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the sysdiagrams EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddTosysdiagrams(ByVal sysdiagram As sysdiagram)
        MyBase.AddObject("sysdiagrams", sysdiagram)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the DepartmentLevel1 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToDepartmentLevel1(ByVal departmentLevel1 As DepartmentLevel1)
        MyBase.AddObject("DepartmentLevel1", departmentLevel1)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the DepartmentLevel2 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToDepartmentLevel2(ByVal departmentLevel2 As DepartmentLevel2)
        MyBase.AddObject("DepartmentLevel2", departmentLevel2)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the DepartmentLevel3 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToDepartmentLevel3(ByVal departmentLevel3 As DepartmentLevel3)
        MyBase.AddObject("DepartmentLevel3", departmentLevel3)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the DepartmentLevel4 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToDepartmentLevel4(ByVal departmentLevel4 As DepartmentLevel4)
        MyBase.AddObject("DepartmentLevel4", departmentLevel4)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the DepartmentLevel5 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToDepartmentLevel5(ByVal departmentLevel5 As DepartmentLevel5)
        MyBase.AddObject("DepartmentLevel5", departmentLevel5)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the DepartmentLevel6 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToDepartmentLevel6(ByVal departmentLevel6 As DepartmentLevel6)
        MyBase.AddObject("DepartmentLevel6", departmentLevel6)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the DepartmentLevel7 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToDepartmentLevel7(ByVal departmentLevel7 As DepartmentLevel7)
        MyBase.AddObject("DepartmentLevel7", departmentLevel7)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the AssyParts EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToAssyParts(ByVal assyPart As AssyPart)
        MyBase.AddObject("AssyParts", assyPart)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the PartAttr1 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToPartAttr1(ByVal partAttr1 As PartAttr1)
        MyBase.AddObject("PartAttr1", partAttr1)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the PartTypes EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToPartTypes(ByVal partType As PartType)
        MyBase.AddObject("PartTypes", partType)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the AssocAssigneds EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToAssocAssigneds(ByVal assocAssigned As AssocAssigned)
        MyBase.AddObject("AssocAssigneds", assocAssigned)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the Associates EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToAssociates(ByVal associate As Associate)
        MyBase.AddObject("Associates", associate)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the TPickLoc1 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToTPickLoc1(ByVal tPickLoc1 As TPickLoc1)
        MyBase.AddObject("TPickLoc1", tPickLoc1)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the TPickTypes EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToTPickTypes(ByVal tPickType As TPickType)
        MyBase.AddObject("TPickTypes", tPickType)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the AssocAssignVws EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToAssocAssignVws(ByVal assocAssignVw As AssocAssignVw)
        MyBase.AddObject("AssocAssignVws", assocAssignVw)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the OrdersVws EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToOrdersVws(ByVal ordersVw As OrdersVw)
        MyBase.AddObject("OrdersVws", ordersVw)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the RoutingLaborVws EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToRoutingLaborVws(ByVal routingLaborVw As RoutingLaborVw)
        MyBase.AddObject("RoutingLaborVws", routingLaborVw)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the ProductionCounts EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToProductionCounts(ByVal productionCount As ProductionCount)
        ' A production count related to an untracked assembly line inserts that line as well
        ' when saved. Attach or query the line through this context first to link to an
        ' existing row.
        MyBase.AddObject("ProductionCounts", productionCount)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the FlowLaneTypes EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToFlowLaneTypes(ByVal flowLaneType As FlowLaneType)
        MyBase.AddObject("FlowLaneTypes", flowLaneType)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the ProdFlowLanes EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToProdFlowLanes(ByVal prodFlowLane As ProdFlowLane)
        MyBase.AddObject("ProdFlowLanes", prodFlowLane)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the AssocAssignTypes EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToAssocAssignTypes(ByVal assocAssignType As AssocAssignType)
        MyBase.AddObject("AssocAssignTypes", assocAssignType)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the AssocLookups EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToAssocLookups(ByVal assocLookup As AssocLookup)
        MyBase.AddObject("AssocLookups", assocLookup)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the OrderLinesExts EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToOrderLinesExts(ByVal orderLinesExt As OrderLinesExt)
        MyBase.AddObject("OrderLinesExts", orderLinesExt)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the OrdLineAssocAssigneds EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToOrdLineAssocAssigneds(ByVal ordLineAssocAssigned As OrdLineAssocAssigned)
        MyBase.AddObject("OrdLineAssocAssigneds", ordLineAssocAssigned)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the OrderDataVw01 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToOrderDataVw01(ByVal orderDataVw01 As OrderDataVw01)
        MyBase.AddObject("OrderDataVw01", orderDataVw01)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the OrderFollowUpTypes EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToOrderFollowUpTypes(ByVal orderFollowUpType As OrderFollowUpType)
        MyBase.AddObject("OrderFollowUpTypes", orderFollowUpType)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the OrderLineComments EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToOrderLineComments(ByVal orderLineComment As OrderLineComment)
        MyBase.AddObject("OrderLineComments", orderLineComment)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the OrderLineStats EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToOrderLineStats(ByVal orderLineStat As OrderLineStat)
        MyBase.AddObject("OrderLineStats", orderLineStat)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the mdsq2ccd EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddTomdsq2ccd(ByVal mdsq2ccd As mdsq2ccd)
        MyBase.AddObject("mdsq2ccd", mdsq2ccd)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the OrdFASExtDtls EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToOrdFASExtDtls(ByVal ordFASExtDtl As OrdFASExtDtl)
        MyBase.AddObject("OrdFASExtDtls", ordFASExtDtl)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the OrdFASExts EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToOrdFASExts(ByVal ordFASExt As OrdFASExt)
        MyBase.AddObject("OrdFASExts", ordFASExt)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the FASDtlRequestInts EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToFASDtlRequestInts(ByVal fASDtlRequestInt As FASDtlRequestInt)
        MyBase.AddObject("FASDtlRequestInts", fASDtlRequestInt)
    End Sub

    ''' <summary>
    ''' Deprecated Method for adding a new object to the FASDtlReqSects EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToFASDtlReqSects(ByVal fASDtlReqSect As FASDtlReqSect)
        MyBase.AddObject("FASDtlReqSects", fASDtlReqSect)
    End Sub

#End Region

End Class
