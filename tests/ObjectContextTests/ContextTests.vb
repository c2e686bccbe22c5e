Imports EffortSqlServer

''' <summary>
''' The constructor runs before every test, so each test starts from an emptied SE0085CT database
''' and its SaveChanges counts and Single reads depend on nothing left by other tests.
''' </summary>
Public Class CTContextTests
    Public Sub New()
        TestHost.Setup()
        SqlServerStandIn.ClearDatabase("SE0085CT")
    End Sub

    <Fact>
    Public Sub PlantWithLinesIsSavedQueriedUpdatedAndDeleted()
        Dim plant = SEPlant.CreateSEPlant(0, "0085", "Plant 85", "Town", "ST")
        plant.AssemblyLines.Add(AssemblyLine.CreateAssemblyLine(0, "SWBD", "Switchboards"))
        ' Lines are attached from both sides, through the plant's collection and through the
        ' line's SEPlant reference; the second relies on the reference also putting the line in
        ' the plant's collection so it is saved with it.
        AssemblyLine.CreateAssemblyLine(0, "LVDO", "Low voltage").SEPlant = plant
        Using context As New SECTEntities01()
            context.AddToSEPlants(plant)
            ' The count includes one relationship entry per line besides the plant and two lines:
            ' 1 + 2 + 2 = 5.
            Assert.Equal(5, context.SaveChanges())
        End Using
        Using context As New SECTEntities01()
            ' Include loads the lines in the same query; the abbreviations are sorted before
            ' comparing because the collection's order is not fixed.
            Dim read = context.SEPlants.Include("AssemblyLines").Single()
            Assert.Equal({"LVDO", "SWBD"}, read.AssemblyLines.Select(Function(l) l.AssemLineAbbrv).OrderBy(Function(a) a))
            Dim switchboards = context.AssemblyLines.Where(Function(l) l.AssemLineAbbrv.StartsWith("SW")).Single()
            ' Same instance, because the context hands back the plant it already tracks from the
            ' first query rather than a second copy.
            Assert.Same(read, switchboards.SEPlant)
            switchboards.AssemLineName = "Switchboard line"
            context.DeleteObject(context.AssemblyLines.Single(Function(l) l.AssemLineAbbrv = "LVDO"))
            ' Three entries: the renamed line, the deleted line and its deleted relationship to
            ' the plant.
            Assert.Equal(3, context.SaveChanges())
        End Using
        Using context As New SECTEntities01()
            Dim line = context.AssemblyLines.Single()
            Assert.Equal("Switchboard line", line.AssemLineName)
            ' Without Include the reference starts unloaded, so Load fetches the plant before its
            ' name is read.
            line.SEPlantReference.Load()
            Assert.Equal("Plant 85", line.SEPlant.SEPlantName)
        End Using
    End Sub

    <Fact>
    Public Sub FactoryEntitySavesAndARequiredStringRefusesNothing()
        Using context As New SECTEntities01()
            context.AddToOrderLines(OrderLine.CreateOrderLine(0, "001", "A", "B"))
            context.SaveChanges()
        End Using
        Using context As New SECTEntities01()
            Assert.Equal("001", context.OrderLines.Single().OrderLineNum)
        End Using
        Dim line = AssemblyLine.CreateAssemblyLine(1, "SWBD", "Switchboards")
        ' The property setter refuses Nothing for this required string and throws
        ' ConstraintException before any save is attempted.
        Assert.Throws(Of ConstraintException)(Sub() line.AssemLineName = Nothing)
    End Sub
End Class

Public Class WOContextTests
    Public Sub New()
        TestHost.Setup()
        SqlServerStandIn.ClearDatabase("SE0085WO")
    End Sub

    <Fact>
    Public Sub HeaderWithPartsAndReasonLevelsAreSavedAndReadBack()
        Dim header = WOHeader.CreateWOHeader(0, Date.Today, 7)
        header.WOParts.Add(WOPart.CreateWOPart(0, "P-1", 2, Date.Today, Date.Today))
        header.WOParts.Add(WOPart.CreateWOPart(0, "P-2", 3, Date.Today, Date.Today))
        Dim reason = ReasonLevel1.CreateReasonLevel1(0, 5, "R1", "Reason", 1)
        reason.ReasonLevel2.Add(ReasonLevel2.CreateReasonLevel2(0, "R2", "Sub reason", 1))
        Using context As New SEWOEntities01()
            context.AddToWOHeaders(header)
            context.AddToReasonLevel1(reason)
            ' Eight entries: header, two parts, reason, sub-reason, and one relationship entry for
            ' each of the three children.
            Assert.Equal(8, context.SaveChanges())
        End Using
        Using context As New SEWOEntities01()
            Dim read = context.WOHeaders.Include("WOParts").Single()
            ' Quantities are ordered before comparing since Include gives no fixed order.
            Assert.Equal({2, 3}, read.WOParts.Select(Function(p) p.PartQuantity).OrderBy(Function(q) q))
            ' The sub-reason is found by filtering across its navigation to the parent's
            ' abbreviation, which only matches if the relationship was stored.
            Assert.Equal("R2", context.ReasonLevel2.Single(Function(r) r.ReasonLevel1.ReasonL1Abbrv = "R1").ReasonL2Abbrv)
        End Using
    End Sub
End Class

Public Class VMSContextTests
    Public Sub New()
        TestHost.Setup()
        SqlServerStandIn.ClearDatabase("SE0085VMS")
    End Sub

    <Fact>
    Public Sub ActionWithEffectivenessAndNonConformanceWithSeverityAreReadBackAndARowVersionRefusesNothing()
        Dim action = CorrectiveAction.CreateCorrectiveAction(0, New Byte(7) {})
        Dim effective = CAEffective.CreateCAEffective(1, New Byte(7) {})
        effective.CAEffectiveId = 2
        effective.CAEffectiveDate = Date.Today
        effective.CAEffectiveReason = "Checked"
        ' Setting the navigation links the effectiveness to the action, so adding only the action
        ' and the non-conformance also saves the effectiveness and the severity rate reached
        ' through them.
        effective.CorrectiveAction = action
        Dim nonConformance = ProductNonConformance.CreateProductNonConformance(0, New Byte(7) {}, 5)
        nonConformance.SeverityRate = SeverityRate.CreateSeverityRate(0, 1, "S1", "Severe", 1)
        Using context As New SE0085VMSEntities()
            context.AddToCorrectiveActions(action)
            context.AddToProductNonConformances(nonConformance)
            context.AddToAssyPartAssignVws(AssyPartAssignVw.CreateAssyPartAssignVw(1, 2, 3, "PN-3", 1, 1))
            Assert.Equal(6, context.SaveChanges())
        End Using
        Using context As New SE0085VMSEntities()
            Dim read = context.CorrectiveActions.Include("CAEffectives").Single()
            ' Both sides carry CorrActId, so equality shows the key generated for the action was
            ' carried into the child row.
            Assert.Equal(read.CorrActId, read.CAEffectives.Single().CorrActId)
            Assert.Equal("Checked", read.CAEffectives.Single().CAEffectiveReason)
            Assert.Equal("Severe", context.ProductNonConformances.Include("SeverityRate").Single().SeverityRate.SeverityName)
            Assert.Equal("PN-3", context.AssyPartAssignVws.Single().AssyPartNum)
        End Using
        ' As with the required string, assigning Nothing to the row-version property throws in the
        ' setter.
        Assert.Throws(Of ConstraintException)(Sub() action.CorrActRv = Nothing)
    End Sub
End Class
