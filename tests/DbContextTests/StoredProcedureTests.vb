Imports System.Data.Entity.Core.Metadata.Edm
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Infrastructure
Imports System.Reflection
Imports EffortSqlServer6

' The CT database's stored procedures through the wrappers of SE0085CTEntities1; the handlers stand in for the
' procedures and compute their results from the parameters they receive.
Public Class StoredProcedureTests
    <Fact>
    Public Sub RowsAreMappedOntoTheResultClass()
        ' Handlers are shared for the whole process and are keyed by name, ignoring case.
        ' Registering again replaces the old handler, so each test registers what it calls.
        StoredProcedures.Register("sp_RemainingKits", Function(command)
                                                          Dim table As New DataTable()
                                                          For Each column In {"Sector", "Q2C", "JobName", "ResultType", "WorkCenter"}
                                                              table.Columns.Add(column, GetType(String))
                                                          Next
                                                          table.Columns.Add("ScheduledDate", GetType(Date))
                                                          ' With pDaysBefore 1 and pDaysAfter 2 the loop runs
                                                          ' from -1 to 2. That gives four rows, Q-1 through
                                                          ' Q2, and the first date is January 10 minus one
                                                          ' day, which is January 9.
                                                          For offset = -CInt(command.Parameters("pDaysBefore").Value) To CInt(command.Parameters("pDaysAfter").Value)
                                                              ' Values follow the column order above, so Sector
                                                              ' echoes pAssyLine and ScheduledDate is the base
                                                              ' date shifted by the offset.
                                                              table.Rows.Add(command.Parameters("pAssyLine").Value, "Q" & offset, "Job", "Kit", "WC", New Date(2026, 1, 10).AddDays(offset))
                                                          Next
                                                          Return table.CreateDataReader()
                                                      End Function)
        Using context As New SE0085CTEntities1()
            ' The arguments are positional. The results show "SWBD" reached pAssyLine, 1 reached
            ' pDaysBefore and 2 reached pDaysAfter.
            Dim kits = context.sp_RemainingKits("SWBD", 1, 2).ToList()
            Assert.Equal({"Q-1", "Q0", "Q1", "Q2"}, kits.Select(Function(k) k.Q2C))
            Assert.All(kits, Sub(k) Assert.Equal("SWBD", k.Sector))
            ' ScheduledDate is read through .Value because the result class holds it as a nullable
            ' date.
            Assert.Equal(New Date(2026, 1, 9), kits(0).ScheduledDate.Value)
        End Using
    End Sub

    <Fact>
    Public Sub StringsOutputParametersAndRowCountsComeBack()
        StoredProcedures.Register("RtnMESWorkCtrs", Function(command)
                                                        Dim table As New DataTable()
                                                        table.Columns.Add("WorkCtr", GetType(String))
                                                        ' With "LVDO" passed in, the two rows are "LVDO-10"
                                                        ' and "LVDO-20".
                                                        table.Rows.Add(command.Parameters("pAssemblyLineAbbrv").Value & "-10")
                                                        table.Rows.Add(command.Parameters("pAssemblyLineAbbrv").Value & "-20")
                                                        Return table.CreateDataReader()
                                                    End Function)
        StoredProcedures.Register("RtnWorkCtrStats", Function(command)
                                                         ' The handler fills the output parameters itself.
                                                         ' "ABC" gives 3 and "ABCDE" gives 5, which are read
                                                         ' back after the call.
                                                         command.Parameters("inQueue").Value = CStr(command.Parameters("pWorkCtr1").Value).Length
                                                         command.Parameters("inProcess").Value = CStr(command.Parameters("pWorkCtr2").Value).Length
                                                         command.Parameters("jobComplete").Value = 0
                                                         ' The command turns Nothing into RowsAffected(-1),
                                                         ' so the wrapper returns -1.
                                                         Return Nothing
                                                     End Function)
        ' RowsAffected(7) is an empty reader whose RecordsAffected is 7. The no-result path of the
        ' command returns that count.
        StoredProcedures.Register("spCleanMES", Function(command) StoredProcedures.RowsAffected(7))
        Using context As New SE0085CTEntities1()
            Assert.Equal({"LVDO-10", "LVDO-20"}, context.RtnMESWorkCtrs("LVDO").ToList())
            ' Only the type is given, so the value stays unset until the call writes it back.
            Dim inQueue As New ObjectParameter("inQueue", GetType(Integer))
            Dim inProcess As New ObjectParameter("inProcess", GetType(Integer))
            Dim jobComplete As New ObjectParameter("jobComplete", GetType(Integer))
            Assert.Equal(-1, context.RtnWorkCtrStats("ABC", "ABCDE", inQueue, inProcess, jobComplete))
            Assert.Equal(3, inQueue.Value)
            Assert.Equal(5, inProcess.Value)
            Assert.Equal(7, context.spCleanMES())
        End Using
    End Sub

    <Fact>
    Public Sub NothingArrivesAsATypedNullAndEmptyOrZeroAsThemselves()
        Dim calls As New List(Of Dictionary(Of String, DbParameter))
        StoredProcedures.Register("spUpdQueuedTime", Function(command)
                                                         ' Each call's parameters are copied into a
                                                         ' dictionary by name so that both calls can be
                                                         ' checked after the context is disposed.
                                                         calls.Add(command.Parameters.Cast(Of DbParameter)().ToDictionary(Function(p) p.ParameterName))
                                                         Return Nothing
                                                     End Function)
        Using context As New SE0085CTEntities1()
            ' All three arguments are Nothing, so each parameter's DbType has to come from its
            ' store type.
            context.spUpdQueuedTime(Nothing, Nothing, Nothing)
            ' 0 and "" must arrive as those values and must not become nulls.
            context.spUpdQueuedTime(0, "", Nothing)
        End Using
        ' Int32, String and DateTime come from parsing each parameter's PrimitiveTypeKind name as
        ' a DbType.
        Assert.Equal(DbType.Int32, calls(0)("pOrdSectsId").DbType)
        Assert.Equal(DbType.String, calls(0)("pWorkCenter").DbType)
        Assert.Equal(DbType.DateTime, calls(0)("pQueuedAt").DbType)
        ' A Nothing argument arrives as DBNull.Value carrying the type asserted above.
        Assert.All(calls(0).Values, Sub(p) Assert.Equal(DBNull.Value, p.Value))
        Assert.Equal(0, calls(1)("pOrdSectsId").Value)
        Assert.Equal("", calls(1)("pWorkCenter").Value)
    End Sub

    <Fact>
    Public Sub AProcedureWithoutAHandlerFailsNamingIt()
        Using context As New SE0085CTEntities1()
            ' No test here registers spRtnMFGStart, so Run throws NotSupportedException. EF may
            ' wrap that exception, which is why ThrowsAny is used and the base exception's message
            ' is checked.
            Dim failure = Assert.ThrowsAny(Of Exception)(Sub() context.spRtnMFGStart("Q", New ObjectParameter("rMFGStart", GetType(Date))))
            Assert.Contains("'spRtnMFGStart'", failure.GetBaseException().Message)
        End Using
    End Sub

    <Fact>
    Public Sub EveryWrapperFindsItsFunctionImport()
        Using context As New SE0085CTEntities1()
            ' The container is named SECTEntities01 even though the context class is
            ' SE0085CTEntities1.
            Dim container = CType(context, IObjectContextAdapter).ObjectContext.MetadataWorkspace.GetEntityContainer("SECTEntities01", DataSpace.CSpace)
            ' DeclaredOnly and the IsSpecialName filter leave out inherited methods and property
            ' accessors, so only the wrapper methods remain.
            Dim wrappers = GetType(SE0085CTEntities1).GetMethods(BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly).Where(Function(m) Not m.IsSpecialName).ToList()
            ' The count is pinned, so adding or removing a wrapper fails here until it is updated.
            Assert.Equal(36, wrappers.Count)
            For Each wrapper In wrappers
                ' Single fails if a wrapper has no function import with its name, or if there is
                ' more than one.
                Dim import = container.FunctionImports.Single(Function(f) f.Name = wrapper.Name)
                ' Parameter names must match in name and in order, because the wrappers pass
                ' arguments by position.
                Assert.Equal(wrapper.GetParameters().Select(Function(p) p.Name), import.Parameters.Select(Function(p) p.Name))
            Next
        End Using
    End Sub
End Class
