' Stand-in for System.Data.OleDb (Jet 4.0 provider): Mono's OleDb throws on every member and there is
' no Jet here. The local database is an SQLite file named by "Data Source=" and opened through
' Mono.Data.Sqlite; an Excel workbook named with "Extended Properties=Excel ..." is read through
' ExcelDataReader. Only the members the program calls are here.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbSchemaGuid
        Public Shared ReadOnly Tables As Guid = New Guid("c8b52229-5cf3-11ce-ade5-00aa0044773d")
        Public Shared ReadOnly Indexes As Guid = New Guid("c8b5222e-5cf3-11ce-ade5-00aa0044773d")
    End Class

    Public NotInheritable Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = String.Empty
        Private _sqlite As SqliteConnection
        Private _excelPath As String
        Private _state As ConnectionState = ConnectionState.Closed

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = If(value, String.Empty)
            End Set
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return String.Empty
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource() As String
            Get
                Return FilePath()
            End Get
        End Property

        ''' <summary>
        ''' A fixed value, given even while closed; the real class reads it from the provider and
        ''' throws InvalidOperationException on a closed connection.
        ''' </summary>
        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                Return _state
            End Get
        End Property

        Friend ReadOnly Property Sqlite() As SqliteConnection
            Get
                Return _sqlite
            End Get
        End Property

        Friend ReadOnly Property ExcelPath() As String
            Get
                Return _excelPath
            End Get
        End Property

        ' The file the connection string names, with Windows separators turned into this system's.
        Private Function FilePath() As String
            Dim csb As New DbConnectionStringBuilder()
            csb.ConnectionString = _connectionString
            Dim sPath As String = String.Empty
            If csb.ContainsKey("Data Source") Then sPath = CStr(csb("Data Source")).Trim().Trim("'"c)
            If IO.Path.DirectorySeparatorChar <> "\"c Then sPath = sPath.Replace("\"c, IO.Path.DirectorySeparatorChar)
            Return sPath
        End Function

        ''' <summary>
        ''' The Provider keyword is never read, so a string without it works here; the real class
        ''' refuses such a string with ArgumentException.
        ''' </summary>
        Public Overrides Sub Open()
            If _state = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
            Dim csb As New DbConnectionStringBuilder()
            csb.ConnectionString = _connectionString
            Dim sPath As String = FilePath()
            If Not IO.File.Exists(sPath) Then Throw New OleDbException("Could not find file '" & sPath & "'.")
            If csb.ContainsKey("Extended Properties") AndAlso CStr(csb("Extended Properties")).IndexOf("Excel", StringComparison.OrdinalIgnoreCase) >= 0 Then
                ' The workbook is only named, not opened, and Sqlite stays Nothing, so
                ' transactions and schema queries on this open connection throw
                ' InvalidOperationException; the real provider opens the workbook through Jet.
                _excelPath = sPath
            Else
                JetFunctions.Register()
                _sqlite = New SqliteConnection("Data Source=" & sPath & ";Version=3;FailIfMissing=True")
                _sqlite.Open()
            End If
            _state = ConnectionState.Open
        End Sub

        Public Overrides Sub Close()
            If _sqlite IsNot Nothing Then
                _sqlite.Close()
                _sqlite.Dispose()
                _sqlite = Nothing
            End If
            _excelPath = Nothing
            _state = ConnectionState.Closed
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Public Shadows Function BeginTransaction() As OleDbTransaction
            Return CType(MyBase.BeginTransaction(), OleDbTransaction)
        End Function

        ''' <summary>
        ''' The isolation level is ignored and the SQLite transaction starts at its default level;
        ''' the real class passes the level on to the provider.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            If _sqlite Is Nothing Then Throw New InvalidOperationException("The connection is not open.")
            Return New OleDbTransaction(Me, _sqlite.BeginTransaction())
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand(String.Empty, Me)
        End Function

        ' Tables: TABLE_NAME, TABLE_TYPE; restrictions {catalog, schema, table, type}.
        ' Indexes: one row per index column (INDEX_NAME, PRIMARY_KEY, UNIQUE, ORDINAL_POSITION,
        ' COLUMN_NAME); restrictions {catalog, schema, index, type, table}.
        Public Function GetOleDbSchemaTable(ByVal schema As Guid, ByVal restrictions As Object()) As DataTable
            ' Only SQLite tables appear, with these few columns. Views are left out, the catalog
            ' and schema restrictions are ignored, and any other schema throws, where the real
            ' provider returns the full OLE DB rowsets.
            If _sqlite Is Nothing Then Throw New InvalidOperationException("The connection is not open.")
            Dim r(4) As String
            If restrictions IsNot Nothing Then
                For i As Integer = 0 To Math.Min(restrictions.Length, 5) - 1
                    If restrictions(i) IsNot Nothing AndAlso Not IsDBNull(restrictions(i)) Then r(i) = CStr(restrictions(i))
                Next
            End If
            Dim dt As New DataTable(schema.ToString())
            Dim names As New List(Of String)
            Using cmd As New SqliteCommand("SELECT name FROM sqlite_master WHERE type = 'table' ORDER BY name", _sqlite)
                Using rd As SqliteDataReader = cmd.ExecuteReader()
                    While rd.Read()
                        names.Add(rd.GetString(0))
                    End While
                End Using
            End Using
            If schema = OleDbSchemaGuid.Tables Then
                For Each c As String In New String() {"TABLE_CATALOG", "TABLE_SCHEMA", "TABLE_NAME", "TABLE_TYPE"}
                    dt.Columns.Add(c, GetType(String))
                Next
                For Each sName As String In names
                    Dim sType As String = If(sName.StartsWith("sqlite_", StringComparison.OrdinalIgnoreCase), "SYSTEM TABLE", "TABLE")
                    If (r(2) Is Nothing OrElse String.Equals(r(2), sName, StringComparison.OrdinalIgnoreCase)) AndAlso (r(3) Is Nothing OrElse r(3) = sType) Then
                        dt.Rows.Add(Nothing, Nothing, sName, sType)
                    End If
                Next
            ElseIf schema = OleDbSchemaGuid.Indexes Then
                dt.Columns.Add("TABLE_CATALOG", GetType(String))
                dt.Columns.Add("TABLE_SCHEMA", GetType(String))
                dt.Columns.Add("TABLE_NAME", GetType(String))
                dt.Columns.Add("INDEX_NAME", GetType(String))
                dt.Columns.Add("PRIMARY_KEY", GetType(Boolean))
                dt.Columns.Add("UNIQUE", GetType(Boolean))
                dt.Columns.Add("ORDINAL_POSITION", GetType(Long))
                dt.Columns.Add("COLUMN_NAME", GetType(String))
                For Each sTable As String In names
                    If r(4) IsNot Nothing AndAlso Not String.Equals(r(4), sTable, StringComparison.OrdinalIgnoreCase) Then Continue For
                    Dim aIndexes As New List(Of Object())
                    Using cmd As New SqliteCommand("PRAGMA index_list([" & sTable & "])", _sqlite)
                        Using rd As SqliteDataReader = cmd.ExecuteReader()
                            While rd.Read()
                                aIndexes.Add(New Object() {rd("name"), rd("unique")})
                            End While
                        End Using
                    End Using
                    For Each aIndex As Object() In aIndexes
                        Dim bPrimary As Boolean
                        Dim sJetName As String = JetSql.JetIndexName(sTable, CStr(aIndex(0)), bPrimary)
                        If r(2) IsNot Nothing AndAlso Not String.Equals(r(2), sJetName, StringComparison.OrdinalIgnoreCase) Then Continue For
                        Using cmd As New SqliteCommand("PRAGMA index_info([" & CStr(aIndex(0)) & "])", _sqlite)
                            Using rd As SqliteDataReader = cmd.ExecuteReader()
                                While rd.Read()
                                    dt.Rows.Add(Nothing, Nothing, sTable, sJetName, bPrimary, CLng(aIndex(1)) <> 0, CLng(rd("seqno")) + 1, rd("name"))
                                End While
                            End Using
                        End Using
                    Next
                Next
            Else
                Throw New NotSupportedException("Schema " & schema.ToString() & " is not supported.")
            End If
            Return dt
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public NotInheritable Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As OleDbConnection
        Friend ReadOnly Inner As SqliteTransaction

        Friend Sub New(ByVal connection As OleDbConnection, ByVal inner As SqliteTransaction)
            _connection = connection
            Me.Inner = inner
        End Sub

        Public Shadows ReadOnly Property Connection() As OleDbConnection
            Get
                Return _connection
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection() As DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel() As IsolationLevel
            Get
                Return Inner.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Inner.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Inner.Rollback()
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class OleDbException
        Inherits DbException

        ''' <summary>
        ''' Public here; the real OleDbException has no public constructor and carries an Errors
        ''' collection, which this one lacks.
        ''' </summary>
        Public Sub New(ByVal message As String, Optional ByVal inner As Exception = Nothing)
            MyBase.New(message, inner)
        End Sub
    End Class

End Namespace
