' Plays the calling application on the CT database: SQL Server is the in-memory stand-in of stubs/EffortSqlServer.
Module Program
    Sub Main()
        ' Install has to run before the first context is created, because it rewrites the
        ' SqlClient provider row that contexts resolve. A second call returns at once.
        EffortSqlServer.SqlServerStandIn.Install()

        Dim plant = SEPlant.CreateSEPlant(0, "0085", "Plant 85", "Springfield", "IL")
        plant.AssemblyLines.Add(AssemblyLine.CreateAssemblyLine(0, "SWBD", "Switchboards"))
        plant.AssemblyLines.Add(AssemblyLine.CreateAssemblyLine(0, "LVDO", "Low-voltage drawout"))
        Using context As New SECTEntities01()
            context.AddToSEPlants(plant)
            context.SaveChanges()
        End Using

        ' A new context has nothing cached, so these rows are read from the catalog's in-memory
        ' database. That database outlives the first context because its Effort instance is not
        ' transient.
        Using context As New SECTEntities01()
            For Each saved In context.SEPlants.Include("AssemblyLines").OrderBy(Function(p) p.SEPlantDesin)
                Console.WriteLine("Plant {0} {1}, {2} {3}", saved.SEPlantDesin, saved.SEPlantName, saved.SEPlantCity, saved.SEPlantState)
                For Each line In saved.AssemblyLines.OrderBy(Function(l) l.AssemLineAbbrv)
                    Console.WriteLine("  line {0}: {1} {2}", line.AssemLineId, line.AssemLineAbbrv, line.AssemLineName)
                Next
            Next
        End Using
    End Sub
End Module
