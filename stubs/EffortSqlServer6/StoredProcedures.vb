' Stand-in for the stored procedures of a SQL Server database: the caller's setup registers a handler
' per procedure (SSDL function name), as a test seeds rows.
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies

Public NotInheritable Class StoredProcedures
    Private Shared ReadOnly Handlers As New ConcurrentDictionary(Of String, Func(Of DbCommand, DbDataReader))(StringComparer.OrdinalIgnoreCase)

    ''' <summary>The handler gets the command, its parameters named as in the SSDL (it sets .Value of output
    ''' parameters), and returns the result rows, or Nothing for none.</summary>
    Public Shared Sub Register(procedure As String, handler As Func(Of DbCommand, DbDataReader))
        Handlers(procedure) = handler
    End Sub

    ''' <summary>No rows, and n rows affected: what ExecuteFunction returns for a procedure without results.
    ''' (A handler's Nothing stands for -1, as SQL Server reports under SET NOCOUNT ON.)</summary>
    Public Shared Function RowsAffected(n As Integer) As DbDataReader
        Return CType(New CountReader(n).GetTransparentProxy(), DbDataReader)
    End Function

    Friend Shared Function Run(command As DbCommand) As DbDataReader
        Dim handler As Func(Of DbCommand, DbDataReader) = Nothing
        If Not Handlers.TryGetValue(command.CommandText, handler) Then
            Throw New NotSupportedException("Stored procedure '" & command.CommandText & "' has no stand-in: register one with EffortSqlServer6.StoredProcedures.Register.")
        End If
        Return handler(command)
    End Function

    ''' <summary>An empty reader with RecordsAffected = n (DataTableReader, sealed, always says 0).</summary>
    Private NotInheritable Class CountReader
        Inherits RealProxy
        Private ReadOnly _n As Integer
        Private ReadOnly _empty As DbDataReader = New DataTable().CreateDataReader()

        Public Sub New(n As Integer)
            MyBase.New(GetType(DbDataReader))
            _n = n
        End Sub

        Public Overrides Function Invoke(msg As IMessage) As IMessage
            Dim c = CType(msg, IMethodCallMessage)
            Return New ReturnMessage(If(c.MethodName = "get_RecordsAffected", _n, c.MethodBase.Invoke(_empty, c.Args)), Nothing, 0, c.LogicalCallContext, c)
        End Function
    End Class
End Class
