Imports MySql.Data.MySqlClient

''' <summary>
''' Helper for the central MySQL database in the form of the data access block: a command is run on a
''' connection string, an open connection or a transaction, with its CommandType and parameters.
''' </summary>
Public NotInheritable Class MySqlHelper

    ''' <summary>
    ''' The constructor is private because the class is only a set of shared methods and is never
    ''' instantiated.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' This runs once, before the first use of any member, and edits a non-public static table
    ''' inside the driver, so the change holds for every MySqlConnection in the process; if the
    ''' driver lacks that type or field, the lookup yields Nothing, the initializer fails, and every
    ''' call on MySqlHelper then throws TypeInitializationException.
    ''' </summary>
    Shared Sub New()
        ' MariaDB names the three-byte utf8 "utf8mb3" (its warnings and notes come in it); MySql.Data 6.9
        ' knows that character set only as utf8, and would end every statement the server warns about.
        Dim map As IDictionary = GetType(MySqlConnection).Assembly.GetType("MySql.Data.MySqlClient.CharSetMap").GetField("mapping", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
        ' The indexer adds the key if it is absent or replaces it, so utf8mb3 shares the very
        ' entry of utf8.
        map("utf8mb3") = map("utf8")
    End Sub

    Private Shared Function PrepareCommand(ByVal connection As MySqlConnection, ByVal transaction As MySqlTransaction, ByVal commandType As CommandType, ByVal commandText As String, ByVal commandParameters() As MySqlParameter) As MySqlCommand
        If commandType = CommandType.StoredProcedure Then
            ' A procedure is called with its parameters in the order given, as CALL name(...), so that
            ' no reading of the procedure's definition is needed.
            Dim names As New List(Of String)
            If Not commandParameters Is Nothing Then
                For Each p As MySqlParameter In commandParameters
                    ' Any leading @ and ? are stripped and a single @ is put back, so each name
                    ' appears in one form in the text; the parameter objects keep their own names.
                    names.Add("@" & p.ParameterName.TrimStart("@"c, "?"c))
                Next
            End If
            ' For example, commandText "get_rows" with parameters named "?id" and "name" becomes
            ' "CALL get_rows(@id, @name)", and with no parameters it becomes "CALL get_rows()".
            commandText = "CALL " & commandText & "(" & String.Join(", ", names.ToArray) & ")"
            commandType = CommandType.Text
        End If
        Dim command As New MySqlCommand(commandText, connection, transaction)
        command.CommandType = commandType
        If Not commandParameters Is Nothing Then
            For Each p As MySqlParameter In commandParameters
                ' A parameter left without a value is sent as NULL; this changes the caller's
                ' parameter object itself.
                If p.Value Is Nothing Then p.Value = DBNull.Value
                command.Parameters.Add(p)
            Next
        End If
        Return command
    End Function

    Public Overloads Shared Function ExecuteNonQuery(ByVal connection As MySqlConnection, ByVal commandType As CommandType, ByVal commandText As String, ByVal ParamArray commandParameters() As MySqlParameter) As Integer
        Using command As MySqlCommand = PrepareCommand(connection, Nothing, commandType, commandText, commandParameters)
            ' The connection must already be open and stays open; the result is the affected row
            ' count.
            Dim result As Integer = command.ExecuteNonQuery()
            ' Clearing detaches the caller's parameters so the same objects can be passed to
            ' another call.
            command.Parameters.Clear()
            Return result
        End Using
    End Function

    Public Overloads Shared Function ExecuteNonQuery(ByVal transaction As MySqlTransaction, ByVal commandType As CommandType, ByVal commandText As String, ByVal ParamArray commandParameters() As MySqlParameter) As Integer
        ' The command runs on the transaction's own connection and inside it; committing or
        ' rolling back is left to the caller.
        Using command As MySqlCommand = PrepareCommand(transaction.Connection, transaction, commandType, commandText, commandParameters)
            Dim result As Integer = command.ExecuteNonQuery()
            command.Parameters.Clear()
            Return result
        End Using
    End Function

    Public Overloads Shared Function ExecuteScalar(ByVal connectionString As String, ByVal commandType As CommandType, ByVal commandText As String, ByVal ParamArray commandParameters() As MySqlParameter) As Object
        ' The connection is opened here and closed when the Using block ends, even if the command
        ' fails.
        Using connection As New MySqlConnection(connectionString)
            connection.Open()
            Using command As MySqlCommand = PrepareCommand(connection, Nothing, commandType, commandText, commandParameters)
                ' The result is the first column of the first row, Nothing when there are no rows,
                ' and DBNull when that value is NULL.
                Dim result As Object = command.ExecuteScalar()
                command.Parameters.Clear()
                Return result
            End Using
        End Using
    End Function

    Public Overloads Shared Function ExecuteScalar(ByVal transaction As MySqlTransaction, ByVal commandType As CommandType, ByVal commandText As String, ByVal ParamArray commandParameters() As MySqlParameter) As Object
        Using command As MySqlCommand = PrepareCommand(transaction.Connection, transaction, commandType, commandText, commandParameters)
            Dim result As Object = command.ExecuteScalar()
            command.Parameters.Clear()
            Return result
        End Using
    End Function

    Public Overloads Shared Function ExecuteDataset(ByVal transaction As MySqlTransaction, ByVal commandType As CommandType, ByVal commandText As String, ByVal ParamArray commandParameters() As MySqlParameter) As DataSet
        Dim dataSet As New DataSet
        Using command As MySqlCommand = PrepareCommand(transaction.Connection, transaction, commandType, commandText, commandParameters)
            Using adapter As New MySqlDataAdapter(command)
                ' Each result set becomes a table named Table, Table1, Table2 and so on; the
                ' transaction's open connection stays open after Fill.
                adapter.Fill(dataSet)
            End Using
            command.Parameters.Clear()
        End Using
        Return dataSet
    End Function

    Public Overloads Shared Sub FillDataset(ByVal connection As MySqlConnection, ByVal commandType As CommandType, ByVal commandText As String, ByVal dataSet As DataSet, ByVal tableNames() As String, ByVal ParamArray commandParameters() As MySqlParameter)
        Using command As MySqlCommand = PrepareCommand(connection, Nothing, commandType, commandText, commandParameters)
            Using adapter As New MySqlDataAdapter(command)
                For i As Integer = 0 To tableNames.Length - 1
                    ' For example, tableNames {"Heads", "Lines"} maps Table to Heads and Table1 to
                    ' Lines; tableNames must not be Nothing, and result sets beyond the given
                    ' names keep their default names.
                    adapter.TableMappings.Add(IIf(i = 0, "Table", "Table" & i.ToString), tableNames(i))
                Next
                adapter.Fill(dataSet)
            End Using
            command.Parameters.Clear()
        End Using
    End Sub

    Public Overloads Shared Sub FillDataset(ByVal connectionString As String, ByVal commandType As CommandType, ByVal commandText As String, ByVal dataSet As DataSet, ByVal tableNames() As String, ByVal ParamArray commandParameters() As MySqlParameter)
        Using connection As New MySqlConnection(connectionString)
            connection.Open()
            ' The connection is closed when the Using block ends, after the fill.
            FillDataset(connection, commandType, commandText, dataSet, tableNames, commandParameters)
        End Using
    End Sub

End Class
