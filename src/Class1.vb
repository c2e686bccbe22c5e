' Builds Entity Framework connections to SQL Server databases from enumerated choices of model,
' data source and catalog, and keeps server settings for a plant code under the current user's
' registry. dBConnect is the public entry point: after its password check it passes its choices to
' icDataConnection. That class maps the data source and catalog to names, then loads or seeds the
' registry settings through lcRegistryCntldB01. The mapped names override the registry values, and
' the connection is then built for the chosen model. clsGARRAVEX separately reports assembly
' version details.
Imports System.Data.SqlClient
Imports System.Security.Principal
Imports System.Data.Common
Imports System.Data.EntityClient
Public Class clsGARRAVEX
    Public ReadOnly Property Revision() As String
        Get
            Return "Version; " & My.Application.Info.Version.Major & "." & _
                                             My.Application.Info.Version.Minor & "." & _
                                             My.Application.Info.Version.MajorRevision & "." & _
                                             My.Application.Info.Version.MinorRevision
        End Get
    End Property

    Public ReadOnly Property Author() As String
        Get
            Return "Alex Morgan"
        End Get
    End Property
End Class

Public Class dBConnect
    ''' <summary>
    ''' These three choices are kept so BuildConnection can pass them on; they stay at their enum
    ''' defaults when the password check fails.
    ''' </summary>
    Private _dbDataEntity As emDataEntity
    Private _dbDataSource As emDataSource
    Private _dbInitCatalog As emInitCatalog
    ''' <summary>
    ''' Starts as an unconfigured connection, so Connection returns an object when the password
    ''' check fails; BuildConnection replaces it with whatever icDataConnection produced, which is
    ''' Nothing when that class returned early.
    ''' </summary>
    Private _dBconnection As New EntityConnection()
    Private lmUserAccess As String = "YOUR_ACCESS_PASSWORD"
    Public Sub New(ByVal DataEntity As emDataEntity, _
                   ByVal DataSource As emDataSource, _
                   ByVal InitCatalog As emInitCatalog, _
                   ByVal Password As String)
        ' Only an exact match with lmUserAccess stores the choices and builds the connection; any
        ' other value leaves the object at its defaults and raises no exception.
        If Password <> lmUserAccess Then

        Else
            _dbDataEntity = DataEntity
            _dbDataSource = DataSource
            _dbInitCatalog = InitCatalog
            BuildConnection()
        End If

    End Sub
    Private Sub BuildConnection()
        ' Passes the stored lmUserAccess rather than the caller's string, so the identical check
        ' in icDataConnection passes as long as both fields hold the same value.
        Dim Link As New icDataConnection(_dbDataEntity, _dbDataSource, _dbInitCatalog, lmUserAccess)
        _dBconnection = Link.Connection
    End Sub
    Public ReadOnly Property Connection() As EntityConnection
        Get
            Return _dBconnection
        End Get
    End Property
End Class
''' <summary>
''' Resolves host, instance and catalog names and combines them with a chosen model into an
''' EntityConnection; the connection is only configured here, never opened.
''' </summary>
Friend Class icDataConnection
    Private _dBconnBuilder As EntityConnectionStringBuilder
    Private _dBconnection As EntityConnection
    Private _dbComputerName As String
    Private _dbServer As String
    Private _dbCatalog As String
    Private _DatabaseConnectError As Boolean = False
    Private lmUserAccess As String = "YOUR_ACCESS_PASSWORD"
    Public Sub New(ByVal DataEntity As emDataEntity, _
                   ByVal DataSource As emDataSource, _
                   ByVal InitCatalog As emInitCatalog, _
                   ByVal Password As String)
        ' The same password gate as dBConnect; on a mismatch no names are resolved and no
        ' connection is built.
        If Password <> lmUserAccess Then
        Else
            Dim Cnt As Integer
            While _DatabaseConnectError And Cnt < 250000
                Console.WriteLine("Can't Connect to Database!")
                Cnt = Cnt + 1
            End While


            Dim lcCMPName As String
            Dim lcDBServr As String
            ' Only SQLEXPRESS01 is mapped; any other source returns before the registry is
            ' touched, leaving _dBconnection Nothing.
            Select Case DataSource
                Case emDataSource.SQLEXPRESS01
                    lcCMPName = "dbhost01.example"
                    lcDBServr = "SQLEXPRESS"
                Case Else
                    Return
            End Select


            Dim lcCAT01 As String

            ' Each catalog enum maps to one database name; an unmapped value also returns early
            ' with no connection.
            Select Case InitCatalog
                Case emInitCatalog.SECT01
                    lcCAT01 = "SE0085CT"
                Case emInitCatalog.SEWO01
                    lcCAT01 = "SE0085WO"
                Case emInitCatalog.SQMS01
                    lcCAT01 = "SE0085QMS"
                Case emInitCatalog.SEVMS01
                    lcCAT01 = "SE0085VMS"
                Case Else
                    Return
            End Select


            ' Registry defaults for plant "0085" are written only when no server name is stored
            ' yet, then loaded, so stored values take precedence over the registry class defaults.
            Dim Registry As lcRegistryCntldB01 = New lcRegistryCntldB01("0085")
            If Registry.ConfigExist = False Then
                Registry.InitRegistry()
                Registry.SaveConfiguration()
            End If
            Registry.LoadConfiguration()
            _dbComputerName = Registry.dbComputerName
            _dbServer = Registry.dbServer
            _dbCatalog = Registry.dbCatalog

            ' Non-empty mapped names from the selects above replace the loaded registry values, so
            ' the registry supplies a value only where a mapping yields an empty string.
            If lcCMPName.Length > 0 Then _dbComputerName = lcCMPName
            If lcDBServr.Length > 0 Then _dbServer = lcDBServr
            If lcCAT01.Length > 0 Then _dbCatalog = lcCAT01
            Try

            Catch ex As Exception

            End Try


            ' Builds the connection string for the chosen model from the names resolved above;
            ' emSEQMS01 and unlisted values leave _dBconnection unset.
            Select Case DataEntity
                Case emDataEntity.emSECT01
                    dbConnectionBuild01()

                Case emDataEntity.emSEWO01
                    dbConnectionBuild02()

                Case emDataEntity.emSEQMS01
                Case emDataEntity.emSEVMS01
                    dbConnectionBuild04()
                Case Else

            End Select
        End If
    End Sub
    Public ReadOnly Property Connection() As EntityConnection
        Get
            Return _dBconnection
        End Get
    End Property
    ''' <summary>
    ''' Combines host and instance into SQL Server's named-instance form, for example host SRV with
    ''' instance SQLEXPRESS gives SRV\SQLEXPRESS; the build methods use this value as the Data
    ''' Source.
    ''' </summary>
    Public ReadOnly Property SQLServer() As String
        Get
            Return _dbComputerName & "\" & _dbServer
        End Get
    End Property

    Public Property dbComputerName() As String
        Get
            Return _dbComputerName
        End Get
        Set(ByVal Value As String)
            _dbComputerName = Value
        End Set
    End Property

    Public Property dbServer() As String
        Get
            Return _dbServer
        End Get
        Set(ByVal Value As String)
            _dbServer = Value
        End Set
    End Property

    Public Property InitialCatalog() As String
        Get
            Return _dbCatalog
        End Get
        Set(ByVal Value As String)
            _dbCatalog = Value
        End Set
    End Property
    ''' <summary>
    ''' Rebuilds the connection for another model from the current dbComputerName, dbServer and
    ''' InitialCatalog. A caller switching to a model stored in another catalog must set
    ''' InitialCatalog first. A wrong password changes nothing.
    ''' </summary>
    Public Sub ChangeConnection(ByVal DataEntity As emDataEntity, _
                                ByVal Password As String)

        If Password <> lmUserAccess Then

        Else

            Select Case DataEntity
                Case emDataEntity.emSECT01
                    dbConnectionBuild01()

                Case emDataEntity.emSEWO01
                    dbConnectionBuild02()

                Case emDataEntity.emSEQMS01
                Case emDataEntity.emSEVMS01
                    dbConnectionBuild04()
            End Select
        End If
    End Sub
    Public Sub dbConnectionBuild01()
        _dBconnBuilder = New EntityConnectionStringBuilder
        'build the connection string
        _dBconnBuilder.Metadata = "res://*/SECT01.csdl" & _
                                  "|res://*/SECT01.ssdl" & _
                                  "|res://*/SECT01.msl"
        ' SQLServer and InitialCatalog are read at call time, so property changes made before the
        ' call take effect. Network Library=dbmssocn selects TCP/IP, and MultipleActiveResultSets
        ' lets several commands keep open readers on one connection.
        _dBconnBuilder.ProviderConnectionString = _
            "Network Library=dbmssocn;" & _
            "Data Source=" & SQLServer & ";" & _
            "Initial Catalog=" & InitialCatalog & ";" & _
            "User Id=SE0085CTUser;" & _
            "Password=YOUR_CT_DB_PASSWORD;" & _
            "MultipleActiveResultSets=True"
        ' Names the ADO.NET provider the entity layer uses to create the inner store connection.
        _dBconnBuilder.Provider = "System.Data.SqlClient"

        'instantiate EntityConnection with connection string
        _dBconnection = New EntityConnection
        ' The new EntityConnection replaces any previous one; the old one is neither closed nor
        ' disposed here.
        _dBconnection.ConnectionString = _dBconnBuilder.ConnectionString
    End Sub
    ''' <summary>
    ''' Same steps as dbConnectionBuild01, but with the SEWO01 model files and that database's own
    ''' login.
    ''' </summary>
    Public Sub dbConnectionBuild02()
        _dBconnBuilder = New EntityConnectionStringBuilder
        'build the connection string
        _dBconnBuilder.Metadata = "res://*/SEWO01.csdl" & _
                                  "|res://*/SEWO01.ssdl" & _
                                  "|res://*/SEWO01.msl"
        _dBconnBuilder.ProviderConnectionString = _
            "Network Library=dbmssocn;" & _
            "Data Source=" & SQLServer & ";" & _
            "Initial Catalog=" & InitialCatalog & ";" & _
            "User Id=SE0085WOUser;" & _
            "Password=YOUR_WO_DB_PASSWORD;" & _
            "MultipleActiveResultSets=True"
        _dBconnBuilder.Provider = "System.Data.SqlClient"

        'instantiate EntityConnection with connection string
        _dBconnection = New EntityConnection
        _dBconnection.ConnectionString = _dBconnBuilder.ConnectionString
    End Sub
    ''' <summary>
    ''' Same steps as dbConnectionBuild01, but with the SEVMS01 model files and that database's own
    ''' login.
    ''' </summary>
    Public Sub dbConnectionBuild04()
        _dBconnBuilder = New EntityConnectionStringBuilder
        'build the connection string
        _dBconnBuilder.Metadata = "res://*/SEVMS01.csdl" & _
                                  "|res://*/SEVMS01.ssdl" & _
                                  "|res://*/SEVMS01.msl"
        _dBconnBuilder.ProviderConnectionString = _
            "Network Library=dbmssocn;" & _
            "Data Source=" & SQLServer & ";" & _
            "Initial Catalog=" & InitialCatalog & ";" & _
            "User Id=SE0085VMSUser;" & _
            "Password=YOUR_VMS_DB_PASSWORD;" & _
            "MultipleActiveResultSets=True"
        _dBconnBuilder.Provider = "System.Data.SqlClient"

        'instantiate EntityConnection with connection string
        _dBconnection = New EntityConnection
        _dBconnection.ConnectionString = _dBconnBuilder.ConnectionString
    End Sub
End Class

''' <summary>
''' Holds the host, instance and catalog for one plant and mirrors them to values under the current
''' user's Software key for that plant. The constructor values act as defaults until
''' LoadConfiguration replaces them.
''' </summary>
Public Class lcRegistryCntldB01
    Private _Plant As String
    Private _dbComputerName As String
    Private _dbServer As String
    Private _dbCatalog As String

    ''' <summary>
    ''' A null or empty plant falls back to "0085", so the registry path always ends in a non-empty
    ''' subkey name.
    ''' </summary>
    Public Sub New(ByVal SEPlant As String)

        If SEPlant Is Nothing Then
            _Plant = "0085"
        ElseIf SEPlant.Length = 0 Then
            _Plant = "0085"
        Else
            _Plant = SEPlant
        End If
        _dbComputerName = "dbhost01.example"
        _dbServer = "SQLEXPRESS"
        _dbCatalog = "SE0085CT"
    End Sub
    Public ReadOnly Property SQLServer() As String
        Get
            Return _dbComputerName & "\" & _dbServer
        End Get
    End Property

    Public Property dbComputerName() As String
        Get
            Return _dbComputerName
        End Get
        Set(ByVal Value As String)
            _dbComputerName = Value
        End Set
    End Property

    Public Property dbServer() As String
        Get
            Return _dbServer
        End Get
        Set(ByVal Value As String)
            _dbServer = Value
        End Set
    End Property

    Public Property dbCatalog() As String
        Get
            Return _dbCatalog
        End Get
        Set(ByVal Value As String)
            _dbCatalog = Value
        End Set
    End Property

    ''' <summary>
    ''' Creates the top-level key under HKCU\Software, then the plant subkey beneath it, each only
    ''' when missing. The order matters because the second step opens the first key as its parent.
    ''' </summary>
    Public Sub InitRegistry()
        Dim key As Microsoft.Win32.RegistryKey
        Dim Regkey1 As Microsoft.Win32.RegistryKey
        'Create Company Registry Key If Missing
        key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\MibeRen", True)
        Regkey1 = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software", True)
        If key Is Nothing Then
            Regkey1.CreateSubKey("MibeRen").Close()
        Else
            key.Close()
        End If
        If Not Regkey1 Is Nothing Then Regkey1.Close()
        'Create Plant Code Registry Key If Missing
        key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\MibeRen\" & _Plant, True)
        Regkey1 = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\MibeRen", True)
        If key Is Nothing Then
            Regkey1.CreateSubKey(_Plant).Close()
        Else
            key.Close()
        End If
        If Not Regkey1 Is Nothing Then Regkey1.Close()
    End Sub

    ''' <summary>
    ''' Makes sure the plant key exists, then writes dbServerIP, dbServerInst and dbCatalog from the
    ''' current fields. If the key still cannot be opened, it returns without writing.
    ''' </summary>
    Public Sub SaveConfiguration()
        Dim key As Microsoft.Win32.RegistryKey
        Dim Regkey1 As Microsoft.Win32.RegistryKey
        'Verify Key Exist
        key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\MibeRen\" & _Plant, True)
        Regkey1 = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software", True)
        If key Is Nothing Then
            'Create Missing Key
            InitRegistry()
        Else
            key.Close()
        End If
        If Not Regkey1 Is Nothing Then Regkey1.Close()
        'Set Key Values
        key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\MibeRen\" & _Plant, True)
        Regkey1 = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\MibeRen", True)
        If Not Regkey1 Is Nothing Then Regkey1.Close()
        If key Is Nothing Then
            Return
        End If

        'Set Values If Missing or Different
        key.Close()
        key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\MibeRen\" & _Plant, True)
        ' Each value is compared with its field before writing, so an unchanged setting is not
        ' rewritten.
        If Not (key.GetValue("dbServerIP") = _dbComputerName) Then
            key.SetValue("dbServerIP", _dbComputerName)
        End If
        key.Close()
        key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\MibeRen\" & _Plant, True)
        If Not (key.GetValue("dbServerInst") = _dbServer) Then
            key.SetValue("dbServerInst", _dbServer)
        End If
        key.Close()
        key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\MibeRen\" & _Plant, True)
        If Not (key.GetValue("dbCatalog") = _dbCatalog) Then
            key.SetValue("dbCatalog", _dbCatalog)
        End If
        key.Close()

    End Sub

    ''' <summary>
    ''' Overwrites a field only with a stored non-empty string, so missing or blank values keep the
    ''' constructor defaults. If the plant key cannot be opened even after InitRegistry, a message
    ''' box reports it and all fields stay unchanged.
    ''' </summary>
    Public Sub LoadConfiguration()
        Dim lcServerIP As String
        Dim lcServerInst As String
        Dim lcDBCatalog As String

        Dim key As Microsoft.Win32.RegistryKey = _
        Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\MibeRen\" & _Plant, True)
        If key Is Nothing Then
            InitRegistry()
            key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\MibeRen\" & _Plant, True)
            If key Is Nothing Then
                MsgBox("Unable to Load Configuration", MsgBoxStyle.Information, "Configuration Load Error - E0001")
                Return
            End If
        End If
        lcServerIP = key.GetValue("dbServerIP")
        If Not lcServerIP Is Nothing Then
            If lcServerIP.Length > 0 Then
                _dbComputerName = lcServerIP
            End If
        End If
        lcServerInst = key.GetValue("dbServerInst")
        If Not lcServerInst Is Nothing Then
            If lcServerInst.Length > 0 Then
                _dbServer = lcServerInst
            End If
        End If

        lcDBCatalog = key.GetValue("dbCatalog")
        If Not lcDBCatalog Is Nothing Then
            If lcDBCatalog.Length > 0 Then
                _dbCatalog = lcDBCatalog
            End If
        End If
        key.Close()
    End Sub

    ''' <summary>
    ''' True only when the plant key exists and holds a non-empty dbServerIP; the other two values
    ''' are not checked, so a partly written configuration counts as present.
    ''' </summary>
    Public Function ConfigExist() As Boolean
        Dim returnValue As Boolean = False
        Dim lcServerIP As String
        Dim key As Microsoft.Win32.RegistryKey
        key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\MibeRen\" & _Plant, True)
        If Not key Is Nothing Then
            lcServerIP = key.GetValue("dbServerIP")
            If Not lcServerIP Is Nothing Then
                If lcServerIP.Length > 0 Then
                    returnValue = True
                End If
            End If
            key.Close()
        End If
        Return returnValue
    End Function
End Class
