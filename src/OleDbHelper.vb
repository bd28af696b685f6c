Imports System.Data.OleDb

''' <summary>
''' Runs commands on the local database in the manner of the Data Access Application Block: each
''' call takes a connection string, an open connection or a transaction, the command type and text,
''' and the values of the command's positional "?" parameters in order.
''' </summary>
Public NotInheritable Class OleDbHelper

    Private Sub New()
    End Sub

    Private Shared Function PrepareCommand(ByVal connection As OleDbConnection, ByVal transaction As OleDbTransaction, ByVal commandType As CommandType, _
                                           ByVal commandText As String, ByVal commandParameters() As OleDbParameter) As OleDbCommand
        ' Parameters are added in array order, which is the order OLE DB fills the ? marks: for
        ' "UPDATE T SET A = ? WHERE B = ?" with (pa, pb), pa sets A and pb selects the row by B.
        Dim command As New OleDbCommand(commandText, connection, transaction)
        command.CommandType = commandType
        If commandParameters IsNot Nothing Then
            For Each p As OleDbParameter In commandParameters
                ' Nothing entries are skipped, so each later parameter fills the ? one place
                ' earlier than its array position.
                If p Is Nothing Then Continue For
                ' A value never set goes to the database as NULL.
                If p.Value Is Nothing AndAlso (p.Direction = ParameterDirection.Input OrElse p.Direction = ParameterDirection.InputOutput) Then p.Value = DBNull.Value
                ' Output and return value parameters keep a Nothing value, since they only
                ' receive.
                command.Parameters.Add(p)
            Next
        End If
        Return command
    End Function

    ' Parameters belong to one command at a time: they are released when the command is done.
    Private Shared Sub ReleaseParameters(ByVal command As OleDbCommand)
        command.Parameters.Clear()
    End Sub

    Public Overloads Shared Function ExecuteNonQuery(ByVal connectionString As String, ByVal commandType As CommandType, ByVal commandText As String, _
                                                     ByVal ParamArray commandParameters() As OleDbParameter) As Integer
        ' This overload opens its own connection, which the Using block closes after the call
        ' returns or fails.
        Using connection As New OleDbConnection(connectionString)
            connection.Open()
            Return ExecuteNonQuery(connection, commandType, commandText, commandParameters)
        End Using
    End Function

    ' The connection is left open for the caller.
    Public Overloads Shared Function ExecuteNonQuery(ByVal connection As OleDbConnection, ByVal commandType As CommandType, ByVal commandText As String, _
                                                     ByVal ParamArray commandParameters() As OleDbParameter) As Integer
        ' The connection must already be open; the result is the affected row count.
        Dim command As OleDbCommand = PrepareCommand(connection, Nothing, commandType, commandText, commandParameters)
        ExecuteNonQuery = command.ExecuteNonQuery()
        ReleaseParameters(command)
    End Function

    Public Overloads Shared Function ExecuteNonQuery(ByVal transaction As OleDbTransaction, ByVal commandType As CommandType, ByVal commandText As String, _
                                                     ByVal ParamArray commandParameters() As OleDbParameter) As Integer
        ' The command runs on the transaction's connection and inside it; committing or rolling
        ' back is left to the caller.
        Dim command As OleDbCommand = PrepareCommand(transaction.Connection, transaction, commandType, commandText, commandParameters)
        ExecuteNonQuery = command.ExecuteNonQuery()
        ReleaseParameters(command)
    End Function

    Public Overloads Shared Function ExecuteScalar(ByVal connectionString As String, ByVal commandType As CommandType, ByVal commandText As String, _
                                                   ByVal ParamArray commandParameters() As OleDbParameter) As Object
        Using connection As New OleDbConnection(connectionString)
            connection.Open()
            Dim command As OleDbCommand = PrepareCommand(connection, Nothing, commandType, commandText, commandParameters)
            ' The result is the first column of the first row, or Nothing when there are no rows.
            ExecuteScalar = command.ExecuteScalar()
            ReleaseParameters(command)
        End Using
    End Function

    ' The reader owns the connection: closing the reader closes it.
    Public Overloads Shared Function ExecuteReader(ByVal connectionString As String, ByVal commandType As CommandType, ByVal commandText As String, _
                                                   ByVal ParamArray commandParameters() As OleDbParameter) As OleDbDataReader
        ' There is no Using block here, because disposing the connection on return would leave the
        ' reader unusable.
        Dim connection As New OleDbConnection(connectionString)
        connection.Open()
        Try
            Dim command As OleDbCommand = PrepareCommand(connection, Nothing, commandType, commandText, commandParameters)
            ExecuteReader = command.ExecuteReader(CommandBehavior.CloseConnection)
            ReleaseParameters(command)
        Catch
            ' If preparing or executing fails, no reader owns the connection, so it is closed
            ' before the exception goes on.
            connection.Close()
            Throw
        End Try
    End Function

    Public Overloads Shared Function ExecuteDataset(ByVal connectionString As String, ByVal commandType As CommandType, ByVal commandText As String, _
                                                    ByVal ParamArray commandParameters() As OleDbParameter) As DataSet
        Using connection As New OleDbConnection(connectionString)
            connection.Open()
            Dim command As OleDbCommand = PrepareCommand(connection, Nothing, commandType, commandText, commandParameters)
            Dim ds As New DataSet
            Using adapter As New OleDbDataAdapter(command)
                ' Fill leaves the open connection open; each result set becomes a table named
                ' Table, Table1 and so on.
                adapter.Fill(ds)
            End Using
            ReleaseParameters(command)
            Return ds
        End Using
    End Function

End Class
