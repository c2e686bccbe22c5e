Imports Microsoft.Win32

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class LibraryTests
    <Fact>
    Public Sub WrongPasswordGivesTheEmptyUnopenedConnection()
        ' A password the constructor does not accept yields a connection with an empty connection
        ' string, where icDataConnection instead leaves Connection as Nothing.
        Dim connection = New dBConnect(emDataEntity.emSECT01, emDataSource.SQLEXPRESS01, emInitCatalog.SECT01, "not the password").Connection
        Assert.Equal("", connection.ConnectionString)
        Assert.Equal(ConnectionState.Closed, connection.State)
    End Sub

    <Fact>
    Public Sub RevisionAndAuthor()
        Dim info As New clsGARRAVEX()
        Assert.Equal("Version; 1.0.0.1", info.Revision)
        Assert.Equal("Alex Morgan", info.Author)
    End Sub
End Class

Public Class RegistryTests
    Implements IDisposable
    ''' <summary>
    ''' A random key name per instance keeps each test's registry settings apart; xUnit makes a new
    ''' instance per test, so Dispose removes only that test's key.
    ''' </summary>
    Private ReadOnly _plant As String = "T" & Guid.NewGuid().ToString("N")

    <Fact>
    Public Sub SavedSettingsAreLoadedBackByANewInstance()
        Dim saved As New lcRegistryCntldB01(_plant)
        ' A fresh key has no saved configuration yet.
        Assert.False(saved.ConfigExist())
        saved.dbComputerName = "host9"
        saved.dbServer = "INST9"
        saved.dbCatalog = "CAT9"
        saved.InitRegistry()
        saved.SaveConfiguration()

        Dim loaded As New lcRegistryCntldB01(_plant)
        Assert.True(loaded.ConfigExist())
        loaded.LoadConfiguration()
        Assert.Equal("host9", loaded.dbComputerName)
        Assert.Equal("INST9", loaded.dbServer)
        Assert.Equal("CAT9", loaded.dbCatalog)
        ' SQLServer joins computer and server with a backslash: host9 and INST9 give host9\INST9.
        Assert.Equal("host9\INST9", loaded.SQLServer)
    End Sub

    <Fact>
    Public Sub AnEmptySavedValueLeavesTheDefault()
        Dim saved As New lcRegistryCntldB01(_plant)
        ' An empty server is saved, yet loading keeps the default SQLEXPRESS instead; the computer
        ' name, never set here, also comes back as its default.
        saved.dbServer = ""
        saved.SaveConfiguration()
        Dim loaded As New lcRegistryCntldB01(_plant)
        loaded.LoadConfiguration()
        Assert.Equal("SQLEXPRESS", loaded.dbServer)
        Assert.Equal("dbhost01.example", loaded.dbComputerName)
    End Sub

    <Theory>
    <InlineData(Nothing)>
    <InlineData("")>
    Public Sub MissingPlantCodeFallsBackTo0085(plant As String)
        ' The 0085 key is removed first so ConfigExist below can only be true through this save;
        ' the False argument avoids an exception when the key is absent.
        Registry.CurrentUser.DeleteSubKeyTree("Software\MibeRen\0085", False)
        ' A plant code of Nothing or empty writes under 0085, which a loader built with 0085 then
        ' reads; Dispose does not remove this key.
        Dim saved As New lcRegistryCntldB01(plant)
        saved.dbCatalog = "CAT0085"
        saved.SaveConfiguration()
        Dim loaded As New lcRegistryCntldB01("0085")
        Assert.True(loaded.ConfigExist())
        loaded.LoadConfiguration()
        Assert.Equal("CAT0085", loaded.dbCatalog)
    End Sub

    ''' <summary>
    ''' Removes this instance's key tree, with no error if the test never created it.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Registry.CurrentUser.DeleteSubKeyTree("Software\MibeRen\" & _plant, False)
    End Sub
End Class
