' Stand-in for SQL Server running a command: Effort runs the statement on the catalog's in-memory
' database (creating its tables from the store model on first use); a stored procedure call runs
' the handler registered in StoredProcedures.
Imports System.Data.Entity.Core.Common.CommandTrees
Imports System.Data.Entity.Core.Metadata.Edm
Imports Effort.Provider

Friend NotInheritable Class SqlServerCommand
    Inherits EffortCommandBase
    Private ReadOnly _tree As DbCommandTree
    Private ReadOnly _inner As EffortEntityCommand ' Nothing for a stored procedure

    Public Sub New(tree As DbCommandTree)
        Me.New(tree, If(TypeOf tree Is DbFunctionCommandTree, Nothing, New EffortEntityCommand(tree)))
    End Sub

    Private Sub New(tree As DbCommandTree, inner As EffortEntityCommand)
        _tree = tree
        _inner = inner
        If inner IsNot Nothing Then Return
        CommandType = CommandType.StoredProcedure
        CommandText = CType(tree, DbFunctionCommandTree).EdmFunction.Name
        For Each p In tree.Parameters
            AddParameter(p.Key)
            Dim t As DbType ' from the store type, so that a Nothing arrives as a typed NULL
            If [Enum].TryParse(CType(p.Value.EdmType, PrimitiveType).PrimitiveTypeKind.ToString(), t) Then Parameters(p.Key).DbType = t
        Next
    End Sub

    Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
        Get
            Return If(_inner Is Nothing, MyBase.DbParameterCollection, _inner.Parameters)
        End Get
    End Property

    Private Function Ready() As DbCommand
        Dim store = CType(_tree.MetadataWorkspace.GetItemCollection(DataSpace.SSpace), StoreItemCollection)
        If Not SqlServerServices.Instance.DatabaseExists(Connection, Nothing, store) Then SqlServerServices.Instance.CreateDatabase(Connection, Nothing, store)
        _inner.Connection = Connection
        _inner.Transaction = Transaction
        Return _inner
    End Function

    Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
        If _inner Is Nothing Then Return If(StoredProcedures.Run(Me), StoredProcedures.RowsAffected(-1))
        Return Ready().ExecuteReader(behavior)
    End Function

    Public Overrides Function ExecuteNonQuery() As Integer
        If _inner IsNot Nothing Then Return Ready().ExecuteNonQuery()
        Using r = ExecuteReader()
            Return r.RecordsAffected
        End Using
    End Function

    Public Overrides Function ExecuteScalar() As Object
        Using r = ExecuteReader()
            Return If(r.Read(), r.GetValue(0), Nothing)
        End Using
    End Function

    Public Overrides Function Clone() As Object
        Return New SqlServerCommand(_tree, If(_inner Is Nothing, Nothing, _inner.Clone()))
    End Function
End Class
