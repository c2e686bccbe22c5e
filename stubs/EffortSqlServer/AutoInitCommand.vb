' Part of the SQL Server stand-in: SQL Server's databases already have their tables; this creates them in Effort on first use.
Imports System.Data.Common
Imports System.Data.Metadata.Edm
Imports Effort.Provider

Namespace EffortSqlServer
    ''' <summary>An Effort command that first creates the tables of its store model if the in-memory database has none.</summary>
    Friend NotInheritable Class AutoInitCommand
        Inherits EffortCommandBase
        Private ReadOnly _inner As DbCommand
        Private ReadOnly _store As StoreItemCollection
        Public Sub New(inner As DbCommand, store As StoreItemCollection)
            _inner = inner : _store = store
        End Sub
        Private Function Inner() As DbCommand
            ' Unlike SQL Server, where a missing database makes the command fail, this creates the
            ' catalog's tables from the store model before any command runs.
            If Not SqlServerServices.Instance.DatabaseExists(_inner.Connection, Nothing, _store) Then SqlServerServices.Instance.CreateDatabase(_inner.Connection, Nothing, _store)
            Return _inner
        End Function
        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return Inner().ExecuteReader(behavior)
        End Function
        Public Overrides Function ExecuteNonQuery() As Integer
            Return Inner().ExecuteNonQuery()
        End Function
        Public Overrides Function ExecuteScalar() As Object
            Return Inner().ExecuteScalar()
        End Function
        Public Overrides Function Clone() As Object
            Return New AutoInitCommand(CType(_inner, ICloneable).Clone(), _store)
        End Function
        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _inner.Parameters
            End Get
        End Property
        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _inner.Connection
            End Get
            Set(value As DbConnection)
                _inner.Connection = value
            End Set
        End Property
        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _inner.Transaction
            End Get
            Set(value As DbTransaction)
                _inner.Transaction = value
            End Set
        End Property
        Public Overrides Property CommandTimeout As Integer
            Get
                Return _inner.CommandTimeout
            End Get
            Set(value As Integer)
                _inner.CommandTimeout = value
            End Set
        End Property
    End Class
End Namespace
