' Stand-in for SQL Server under Entity Framework 6 (DbContexts). The caller's App.config selects it with
' <entityFramework codeConfigurationType="EffortSqlServer6.SqlServerConfiguration, EffortSqlServer6" />;
' the provider "System.Data.SqlClient" then runs on Effort: one in-memory database per Initial Catalog,
' kept for the life of the process. The host named in the connection string is never contacted.
Imports System.Data.Entity
Imports System.Data.Entity.Core.Common
Imports System.Data.Entity.Core.Common.CommandTrees
Imports Effort.Provider

Public Class SqlServerConfiguration
    Inherits DbConfiguration

    Public Sub New()
        SetProviderFactory("System.Data.SqlClient", SqlServerFactory.Instance)
        SetProviderServices("System.Data.SqlClient", SqlServerServices.Instance)
    End Sub

    ''' <summary>Drops the in-memory database of this catalog; the next command creates its tables again, empty.
    ''' (Effort's own ClearTables fails on rows that foreign keys refer to.)</summary>
    Public Shared Sub ClearDatabase(catalog As String)
        Using c As New SqlServerConnection() With {.ConnectionString = "initial catalog=" & catalog}
            SqlServerServices.Instance.Drop(c)
        End Using
    End Sub
End Class

Friend Class SqlServerFactory
    Inherits DbProviderFactory
    Public Shared ReadOnly Instance As New SqlServerFactory()

    Public Overrides Function CreateConnection() As DbConnection
        Return New SqlServerConnection()
    End Function
End Class

''' <summary>Turns a SqlClient connection string into the persistent Effort instance of its Initial Catalog.</summary>
Friend Class SqlServerConnection
    Inherits EffortConnection

    Public Overrides Property ConnectionString As String
        Get
            Return MyBase.ConnectionString
        End Get
        Set(value As String)
            Dim b As New DbConnectionStringBuilder() With {.ConnectionString = value}
            If Not b.ContainsKey("InstanceId") Then ' EF also sets the translated string again
                value = New EffortConnectionStringBuilder() With {.InstanceId = "sql:" & b("initial catalog"), .IsTransient = False}.ConnectionString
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

''' <summary>Effort's provider with SQL Server's manifest, so that SQL Server store models load unchanged.</summary>
Friend Class SqlServerServices
    Inherits EffortProviderServices
    Public Shared Shadows ReadOnly Instance As New SqlServerServices()

    Friend Sub Drop(connection As DbConnection)
        DbDeleteDatabase(connection, Nothing, Nothing)
    End Sub

    Protected Overrides Function GetDbProviderManifest(manifestToken As String) As DbProviderManifest
        Return New NoLikeManifest(System.Data.Entity.SqlServer.SqlProviderServices.Instance.GetProviderManifest(manifestToken))
    End Function

    Protected Overrides Function CreateDbCommandDefinition(manifest As DbProviderManifest, tree As DbCommandTree) As DbCommandDefinition
        Return New EffortCommandDefinition(New SqlServerCommand(tree))
    End Function
End Class
