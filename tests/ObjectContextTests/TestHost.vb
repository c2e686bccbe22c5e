Imports System.Configuration
Imports System.Reflection

''' <summary>What the calling application sets up before it opens a context: the SQL Server stand-in, and
''' in the test runner's AppDomain the test assembly's App.config kept in force.</summary>
Friend Module TestHost
    Private _started As Boolean

    Sub Setup()
        EffortSqlServer.SqlServerStandIn.Install()
        If _started Then Return
        _started = True
        ' Mono's System.Data.Entity, resolving res://*/ while System.Web is loaded (as in this AppDomain), starts
        ' System.Web's HttpRuntime, which swaps the domain's configuration for a web one without App.config:
        ' start it here once and put App.config's configuration back.
        Dim field = GetType(ConfigurationManager).GetField("configSystem", BindingFlags.Static Or BindingFlags.NonPublic)
        Dim configuration = field.GetValue(Nothing)
        Dim id = System.Web.HttpRuntime.AppDomainAppId
        field.SetValue(Nothing, configuration)
    End Sub
End Module
