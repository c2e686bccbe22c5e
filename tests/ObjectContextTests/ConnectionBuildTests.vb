Imports System.Data.EntityClient
Imports System.Reflection
Imports EffortSqlServer

' Connection building behind the access check: the constructor refuses the password, then the caller's server and catalog are set.
Public Class ConnectionBuildTests
    Public Sub New()
        TestHost.Setup()
    End Sub

    ''' <summary>
    ''' Builds a connection whose constructor was given a password it does not accept, which the
    ''' Null assertion confirms left no connection, then sets the computer, server and catalog the
    ''' build methods read; the caller passes the catalog so each build gets its own database name.
    ''' </summary>
    Private Shared Function Refused(catalog As String) As icDataConnection
        Dim link As New icDataConnection(emDataEntity.emSECT01, emDataSource.SQLEXPRESS01, emInitCatalog.SECT01, "refused")
        Assert.Null(link.Connection)
        link.dbComputerName = "localhost"
        link.dbServer = "SQLEXPRESS"
        link.InitialCatalog = catalog
        Return link
    End Function

    <Theory>
    <InlineData(1, "SECT01", "SE0085CT", "SE0085CTUser")>
    <InlineData(2, "SEWO01", "SE0085WO", "SE0085WOUser")>
    <InlineData(4, "SEVMS01", "SE0085VMS", "SE0085VMSUser")>
    Public Sub EachBuildNamesItsModelServerCatalogAndLogin(build As Integer, model As String, catalog As String, login As String)
        Dim link = Refused(catalog)
        ' Only builds 1, 2 and 4 are covered; any other number would call no build, leaving
        ' Connection Nothing and failing at the next line.
        Select Case build
            Case 1 : link.dbConnectionBuild01()
            Case 2 : link.dbConnectionBuild02()
            Case 4 : link.dbConnectionBuild04()
        End Select
        Dim entity As New EntityConnectionStringBuilder(link.Connection.ConnectionString)
        Assert.Equal(String.Format("res://*/{0}.csdl|res://*/{0}.ssdl|res://*/{0}.msl", model), entity.Metadata)
        Assert.Equal("System.Data.SqlClient", entity.Provider)
        ' The provider string is read from the private builder field by reflection, so renaming
        ' that field breaks this test; the semicolons on both ends pin the three keys in this
        ' order.
        Dim built As EntityConnectionStringBuilder = GetType(icDataConnection).GetField("_dBconnBuilder", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(link)
        Assert.Contains(";Data Source=localhost\SQLEXPRESS;Initial Catalog=" & catalog & ";User Id=" & login & ";", built.ProviderConnectionString)
        ' Building only composes the string and leaves the connection closed.
        Assert.Equal(ConnectionState.Closed, link.Connection.State)
    End Sub

    <Fact>
    Public Sub BuiltCTConnectionOpensTheContext()
        ' Clearing first lets the Single read below see only the plant saved here.
        SqlServerStandIn.ClearDatabase("SE0085CT")
        Dim link = Refused("SE0085CT")
        link.dbConnectionBuild01()
        Using context As New SECTEntities01(link.Connection)
            context.AddToSEPlants(SEPlant.CreateSEPlant(0, "0085", "Plant 85", "Town", "ST"))
            Assert.Equal(1, context.SaveChanges())
        End Using
        ' The parameterless context opens its own configured connection, so reading the plant back
        ' through it shows both routes reach the same database.
        Using context As New SECTEntities01()
            Assert.Equal("Plant 85", context.SEPlants.Single().SEPlantName)
        End Using
    End Sub
End Class
