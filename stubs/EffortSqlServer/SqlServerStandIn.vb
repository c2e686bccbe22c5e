' Stands in for SQL Server (provider System.Data.SqlClient) under the framework's Entity Framework (ObjectContexts):
' each Initial Catalog is one in-memory Effort database. Also mends Mono's System.Data.Entity (missing resources, hard-wired SqlClient).
Imports System.Data.Common
Imports System.Data.Common.CommandTrees
Imports System.Data.Metadata.Edm
Imports Effort.Provider

Namespace EffortSqlServer
    Public NotInheritable Class SqlServerStandIn
        Private Shared _installed As Boolean

        ''' <summary>Call once, before any ObjectContext is used: from then on provider System.Data.SqlClient is the stand-in.</summary>
        Public Shared Sub Install()
            If _installed Then Return
            _installed = True
            AddHandler AppDomain.CurrentDomain.ResourceResolve, AddressOf FindResource
            ' Mono hard-wires SqlClient in DbProviderFactories (App.config cannot remap it): rewrite its row in the cached table.
            DbProviderFactories.GetFactoryClasses()
            Dim table As DataTable = GetType(DbProviderFactories).GetField("_providerTable", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
            table.Columns("AssemblyQualifiedName").ReadOnly = False
            For Each r As DataRow In table.Rows
                If r("InvariantName") = "System.Data.SqlClient" Then r("AssemblyQualifiedName") = GetType(SqlServerFactory).AssemblyQualifiedName
            Next
        End Sub

        ''' <summary>Drops the catalog's in-memory database; the next command recreates it empty (identities restart).</summary>
        Public Shared Sub ClearDatabase(catalog As String)
            Using c As New SqlServerConnection() With {.ConnectionString = "Initial Catalog=" & catalog}
                SqlServerServices.Instance.DeleteDatabase(c, Nothing, Nothing)
            End Using
        End Sub

        ' Mono's System.Data.Entity lacks its schema and manifest resources; EntityFramework 6.0.1 carries them under the same names.
        Private Shared Function FindResource(sender As Object, e As ResolveEventArgs) As Assembly
            For Each a In {GetType(Global.System.Data.Entity.DbContext).Assembly, GetType(Global.System.Data.Entity.SqlServer.SqlProviderServices).Assembly}
                If Array.IndexOf(a.GetManifestResourceNames(), e.Name) >= 0 Then Return a
            Next
            Return Nothing
        End Function
    End Class

    ''' <summary>What DbProviderFactories hands out for System.Data.SqlClient after Install.</summary>
    Public NotInheritable Class SqlServerFactory
        Inherits DbProviderFactory
        Implements IServiceProvider
        Public Shared ReadOnly Instance As New SqlServerFactory()
        Public Overrides Function CreateConnection() As DbConnection
            Return New SqlServerConnection()
        End Function
        Public Function GetService(serviceType As Type) As Object Implements IServiceProvider.GetService
            Return If(serviceType Is GetType(DbProviderServices), SqlServerServices.Instance, Nothing)
        End Function
    End Class

    ''' <summary>A SqlClient connection string becomes the persistent Effort instance named after its Initial Catalog.</summary>
    Friend NotInheritable Class SqlServerConnection
        Inherits EffortConnection
        Public Overrides Property ConnectionString As String
            Get
                Return MyBase.ConnectionString
            End Get
            Set(value As String)
                Dim b As New DbConnectionStringBuilder() With {.ConnectionString = value}
                Dim catalog As Object = ""
                If Not b.ContainsKey("InstanceId") Then ' (a string read back from this connection is already Effort's)
                    If Not b.TryGetValue("Initial Catalog", catalog) Then b.TryGetValue("Database", catalog)
                    value = New EffortConnectionStringBuilder() With {.InstanceId = "SqlServer:" & CStr(catalog).ToUpperInvariant(), .IsTransient = False}.ConnectionString
                End If
                MyBase.ConnectionString = value
            End Set
        End Property
        Protected Overrides ReadOnly Property DbProviderFactory As DbProviderFactory
            Get
                Return SqlServerFactory.Instance
            End Get
        End Property
    End Class

    ''' <summary>Effort runs the commands; the manifest is the real SqlClient one (minus LIKE), so SQL Server SSDLs load unchanged.</summary>
    Friend NotInheritable Class SqlServerServices
        Inherits EffortProviderServices
        Public Shared Shadows ReadOnly Instance As New SqlServerServices()
        Private Shared ReadOnly SqlClient As DbProviderServices = GetType(System.Data.Objects.ObjectContext).Assembly _
            .GetType("System.Data.SqlClient.SqlProviderServices", True).GetProperty("SingletonInstance", BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Nothing, Nothing)
        Private Shared ReadOnly TreeWorkspace As PropertyInfo = GetType(DbCommandTree).GetProperty("MetadataWorkspace", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)

        Protected Overrides Function GetDbProviderManifest(manifestToken As String) As DbProviderManifest
            Return New NoLikeManifest(SqlClient.GetProviderManifest(manifestToken))
        End Function
        Protected Overrides Function CreateDbCommandDefinition(manifest As DbProviderManifest, tree As DbCommandTree) As DbCommandDefinition
            Dim store As StoreItemCollection = CType(TreeWorkspace.GetValue(tree, Nothing), MetadataWorkspace).GetItemCollection(DataSpace.SSpace)
            Return New EffortCommandDefinition(New AutoInitCommand(MyBase.CreateDbCommandDefinition(manifest, tree).CreateCommand(), store))
        End Function
    End Class
End Namespace
