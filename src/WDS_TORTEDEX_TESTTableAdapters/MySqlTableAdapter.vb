Namespace WDS_TORTEDEX_TESTTableAdapters

    '''<summary>
    '''Connection and commands that save the rows of one central table. The INSERT, UPDATE and DELETE
    '''commands are made from the table's own columns; a row is found by its key. A new row of a
    '''table whose key the database numbers gets that number back.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public MustInherit Class MySqlTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Created on first read of Adapter by InitAdapter, so the three commands exist before any
        ''' Update or enlist call uses them.
        ''' </summary>
        Private WithEvents _adapter As Global.MySql.Data.MySqlClient.MySqlDataAdapter

        ''' <summary>
        ''' Made from the application's kadinternetConnectionString1 setting on first read of
        ''' Connection. The Connection setter and EnlistInTransaction replace it.
        ''' </summary>
        Private _connection As Global.MySql.Data.MySqlClient.MySqlConnection

        ''' <summary>
        ''' Dataset table the mapping targets. It can differ from _sourceTable: kartorg rows, for
        ''' example, go to uchet_info.
        ''' </summary>
        Private ReadOnly _tableName As String

        Private ReadOnly _sourceTable As String

        ''' <summary>
        ''' Column that locates a row in UPDATE and DELETE. It is never in the SET list, so its
        ''' value can't be changed through this adapter.
        ''' </summary>
        Private ReadOnly _keyColumn As String

        ''' <summary>
        ''' When True, the key is left out of INSERT and the number MySQL assigns is read back into
        ''' the new row. When False, the row supplies its own key.
        ''' </summary>
        Private ReadOnly _autoKey As Boolean

        Private ReadOnly _columns() As String

        ''' <summary>
        ''' columns is one space-separated string. RemoveEmptyEntries drops doubled or trailing
        ''' spaces, so "NPP  CODVAC " gives {"NPP", "CODVAC"}. A column name therefore can't contain
        ''' a space.
        ''' </summary>
        Protected Sub New(ByVal tableName As String, ByVal sourceTable As String, ByVal keyColumn As String, ByVal autoKey As Boolean, ByVal columns As String)
            MyBase.New
            Me._tableName = tableName
            Me._sourceTable = sourceTable
            Me._keyColumn = keyColumn
            Me._autoKey = autoKey
            Me._columns = columns.Split(New Char() {" "c}, Global.System.StringSplitOptions.RemoveEmptyEntries)
        End Sub

        Private ReadOnly Property Adapter() As Global.MySql.Data.MySqlClient.MySqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.MySql.Data.MySqlClient.MySqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.MySql.Data.MySqlClient.MySqlConnection(Global.PelreTec.My.MySettings.Default.kadinternetConnectionString1)
                End If
                Return Me._connection
            End Get
            Set
                ' The field is stored first. If the adapter isn't built yet, the Adapter read
                ' below runs InitAdapter, and its commands then take this connection instead of
                ' creating the default one.
                Me._connection = value
                Me.Adapter.InsertCommand.Connection = value
                Me.Adapter.DeleteCommand.Connection = value
                Me.Adapter.UpdateCommand.Connection = value
            End Set
        End Property

        Private Sub InitAdapter()
            Me._adapter = New Global.MySql.Data.MySqlClient.MySqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' The default source name is mapped to the dataset table, and each column to itself.
            ' Update(DataTable) looks the mapping up by table name, so these mappings apply to a
            ' table named _tableName.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = Me._tableName
            Dim insertColumns As New Global.System.Collections.Generic.List(Of String)
            Dim setColumns As New Global.System.Collections.Generic.List(Of String)
            For Each column As String In Me._columns
                tableMapping.ColumnMappings.Add(column, column)
                ' For inyaz (autoKey, key NPP), NPP is skipped here, so the INSERT lists CODVAC,
                ' LANG, LEVEL, DATEIZ and DATEBEG. archiv_res has no autoKey and keeps NPP.
                If Not (Me._autoKey AndAlso column = Me._keyColumn) Then insertColumns.Add(column)
                If column <> Me._keyColumn Then setColumns.Add("`" & column & "` = @" & column)
            Next
            Me._adapter.TableMappings.Add(tableMapping)

            Dim insertText As String = "INSERT INTO `" & Me._sourceTable & "` (`" & String.Join("`, `", insertColumns.ToArray) & "`) VALUES (@" & String.Join(", @", insertColumns.ToArray) & ")"
            ' The alias gives the returned record a column named like the key. FirstReturnedRecord
            ' below then writes the new number into that column of the inserted row.
            If Me._autoKey Then insertText = insertText & "; SELECT LAST_INSERT_ID() AS `" & Me._keyColumn & "`"
            Me._adapter.InsertCommand = Me.NewCommand(insertText, insertColumns.ToArray, False)
            Me._adapter.InsertCommand.UpdatedRowSource = If(Me._autoKey, Global.System.Data.UpdateRowSource.FirstReturnedRecord, Global.System.Data.UpdateRowSource.None)
            ' Every column, the key included, gets a current-value parameter. The row is found
            ' through the original key, as in WHERE `NPP` = @Original_NPP.
            Me._adapter.UpdateCommand = Me.NewCommand("UPDATE `" & Me._sourceTable & "` SET " & String.Join(", ", setColumns.ToArray) & " WHERE `" & Me._keyColumn & "` = @Original_" & Me._keyColumn, Me._columns, True)
            ' There are no value parameters here, because a deleted row only has its original
            ' version, and the key parameter reads that.
            Me._adapter.DeleteCommand = Me.NewCommand("DELETE FROM `" & Me._sourceTable & "` WHERE `" & Me._keyColumn & "` = @Original_" & Me._keyColumn, New String() {}, True)
        End Sub

        ''' <summary>
        ''' Parameters take the row's current values and allow nulls. The key parameter reads the
        ''' original version, so a row whose key was edited locally is still found by the key it was
        ''' loaded with. Reading Me.Connection may create the default connection.
        ''' </summary>
        Private Function NewCommand(ByVal commandText As String, ByVal columns() As String, ByVal byOriginalKey As Boolean) As Global.MySql.Data.MySqlClient.MySqlCommand
            Dim command As New Global.MySql.Data.MySqlClient.MySqlCommand(commandText, Me.Connection)
            command.CommandType = Global.System.Data.CommandType.Text
            For Each column As String In columns
                Dim param As New Global.MySql.Data.MySqlClient.MySqlParameter()
                param.ParameterName = "@" & column
                param.SourceColumn = column
                param.IsNullable = true
                command.Parameters.Add(param)
            Next
            If byOriginalKey Then
                Dim param As New Global.MySql.Data.MySqlClient.MySqlParameter()
                param.ParameterName = "@Original_" & Me._keyColumn
                param.SourceColumn = Me._keyColumn
                param.SourceVersion = Global.System.Data.DataRowVersion.Original
                command.Parameters.Add(param)
            End If
            Return command
        End Function

        ''' <summary>
        ''' The caller owns the transaction, including its commit and rollback. Connection is
        ''' switched before the transaction is set, so all three commands run on the transaction's
        ''' own connection.
        ''' </summary>
        Protected Friend Sub EnlistInTransaction(ByVal transaction As Global.MySql.Data.MySqlClient.MySqlTransaction)
            Me.Connection = transaction.Connection
            Me.Adapter.InsertCommand.Transaction = transaction
            Me.Adapter.DeleteCommand.Transaction = transaction
            Me.Adapter.UpdateCommand.Transaction = transaction
        End Sub

        ''' <summary>
        ''' The row is wrapped in a one-element array. The result is the count of rows saved, which
        ''' is 0 for an unchanged row.
        ''' </summary>
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        '''<summary>
        '''Saves the changed rows of a table of this name from any dataset (the service's dataset too).
        '''</summary>
        Public Function MyUpdate(ByVal dataTable As Global.System.Data.DataTable) As Integer
            ' Calls the adapter directly, so an override of Update(DataTable) in a derived class
            ' doesn't change what this saves.
            Return Me.Adapter.Update(dataTable)
        End Function

    End Class

End Namespace
