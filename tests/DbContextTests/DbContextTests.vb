Imports EffortSqlServer6

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class CTDbContextTests
    Public Sub New()
        ' xUnit builds a new instance for each test, so each test starts on an emptied catalog and
        ' identities restart. Catalogs live for the whole process, which is why parallel runs are
        ' turned off.
        SqlServerConfiguration.ClearDatabase("SE0085CT")
    End Sub

    <Fact>
    Public Sub PocoRowsWithTheirRelatedRowsAndAnEntityObjectRowAreReadBack()
        Dim app As New AppList() With {.AppAbbrv = "VMS", .AppName = "Quality", .AppValue = 3}
        app.AssocUserPrivs.Add(New AssocUserPriv() With {.AssocId = 11, .UserPriv01 = 1})
        app.AssocUserPrivs.Add(New AssocUserPriv() With {.AssocId = 12, .UserPriv01 = 2})
        Dim line = AssemblyLine.CreateAssemblyLine(0, "SWBD", "Switchboards")
        Using context As New SE0085CTEntities1()
            context.AppLists.Add(app)
            context.AssemblyLines.Add(line)
            context.ProdKPIGates.Add(New ProdKPIGate() With {.KPIGateName = "G1", .AssemblyLine = line})
            ' Five rows are written: one AppList, two AssocUserPrivs, one AssemblyLine and one
            ' ProdKPIGate.
            Assert.Equal(5, context.SaveChanges())
        End Using
        Using context As New SE0085CTEntities1()
            Dim read = context.AppLists.Include("AssocUserPrivs").Single()
            ' The ids are sorted before comparing because the order of the included rows is not
            ' fixed.
            Assert.Equal({11, 12}, read.AssocUserPrivs.Select(Function(p) p.AssocId).OrderBy(Function(a) a))
            ' Each child's AppId was never set by the test, so this checks that it received the
            ' parent's generated key on save.
            Assert.All(read.AssocUserPrivs, Sub(p) Assert.Equal(read.AppId, p.AppId))
            ' StartsWith goes through the manifest that offers no LIKE. Single would throw if zero
            ' rows or more than one row matched.
            Assert.Equal("Switchboards", context.AssemblyLines.Single(Function(l) l.AssemLineAbbrv.StartsWith("SW")).AssemLineName)
            Assert.Equal("Switchboards", context.ProdKPIGates.Include("AssemblyLine").Single().AssemblyLine.AssemLineName)
        End Using
    End Sub
End Class

Public Class WODbContextTests
    Public Sub New()
        SqlServerConfiguration.ClearDatabase("SE0085WO")
    End Sub

    <Fact>
    Public Sub RackWithAssignmentsAndAHeaderAreReadBack()
        Using context As New SE0085WOEntities1()
            Dim header = WOHeader.CreateWOHeader(0, Date.Today, 7)
            context.WOHeaders.Add(header)
            ' The header is saved first so that WOHId holds its generated value before the
            ' assignments copy it.
            context.SaveChanges()
            Dim rack As New Delv2Racks() With {.D2RackName = "R1", .D2RackOrder = 1}
            rack.Delv2RackAssigned.Add(New Delv2RackAssigned() With {.WOHId = header.WOHId})
            rack.Delv2RackAssigned.Add(New Delv2RackAssigned() With {.WOHId = header.WOHId})
            context.Delv2Racks.Add(rack)
            ' Three rows are written: the rack and its two assignments.
            Assert.Equal(3, context.SaveChanges())
        End Using
        Using context As New SE0085WOEntities1()
            Dim header = context.WOHeaders.Single()
            Dim rack = context.Delv2Racks.Include("Delv2RackAssigned").Single()
            Assert.Equal(2, rack.Delv2RackAssigned.Count)
            ' Assert.Same checks identity resolution: both assignments must point to the single
            ' header instance this context tracks.
            Assert.All(rack.Delv2RackAssigned, Sub(a) Assert.Same(header, a.WOHeader))
        End Using
    End Sub
End Class

Public Class VMSDbContextTests
    Public Sub New()
        SqlServerConfiguration.ClearDatabase("SE0085VMS")
    End Sub

    <Fact>
    Public Sub EntityObjectSetAndPocoViewAreReadable()
        Using context As New SE0085VMSEntities1()
            context.SeverityRates.Add(SeverityRate.CreateSeverityRate(0, 1, "S1", "Severe", 1))
            context.DefectLvlVws.Add(New DefectLvlVw() With {.AssemLineId = 1, .DefectL1Id = 4, .DefectL1Abbrv = "D1", .DefectL1Value = 1})
            context.SaveChanges()
        End Using
        Using context As New SE0085VMSEntities1()
            ' Single is valid here only because the constructor emptied the catalog.
            Assert.Equal("Severe", context.SeverityRates.Single().SeverityName)
            Assert.Equal("D1", context.DefectLvlVws.Single(Function(v) v.DefectL1Id = 4).DefectL1Abbrv)
        End Using
    End Sub
End Class
