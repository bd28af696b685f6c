' Stand-in for System.Data.OleDb (Jet 4.0 provider): commands and positional parameters, handed on
' to Mono.Data.Sqlite after JetSql has rewritten the Jet dialect (see OleDbConnection.vb).
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' The library's OleDbType has many more members, such as BigInt and Currency.
    ''' </summary>
    Public Enum OleDbType
        SmallInt = 2
        [Integer] = 3
        [Double] = 5
        [Date] = 7
        [Boolean] = 11
        Binary = 128
        WChar = 130
        Numeric = 131
        VarWChar = 202
        LongVarWChar = 203
    End Enum

    Public NotInheritable Class OleDbParameter
        Inherits DbParameter

        Private _name As String = String.Empty
        Private _value As Object
        ''' <summary>
        ''' Stays VarWChar until set, whereas OleDbParameter infers its type from Value.
        ''' </summary>
        Private _type As OleDbType = OleDbType.VarWChar
        Private _sourceColumn As String = String.Empty

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            _name = name
            _value = value
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType)
            _name = name
            _type = dataType
        End Sub

        ''' <summary>
        ''' Precision and scale are dropped, though OleDbParameter keeps them; only Value reaches
        ''' SQLite.
        ''' </summary>
        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, _
                       ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, _
                       ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            _name = parameterName
            _type = dbType
            Me.Size = size
            Me.Direction = direction
            _sourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            _value = value
        End Sub

        Public Property OleDbType() As OleDbType
            Get
                Return _type
            End Get
            Set(ByVal value As OleDbType)
                _type = value
            End Set
        End Property

        Public Overrides Property DbType() As DbType
            Get
                Select Case _type
                    Case OleDbType.SmallInt : Return DbType.Int16
                    Case OleDbType.Integer : Return DbType.Int32
                    Case OleDbType.Double : Return DbType.Double
                    Case OleDbType.Date : Return DbType.DateTime
                    Case OleDbType.Boolean : Return DbType.Boolean
                    Case OleDbType.Binary : Return DbType.Binary
                    Case OleDbType.Numeric : Return DbType.Decimal
                    Case Else : Return DbType.String
                End Select
            End Get
            Set(ByVal value As DbType)
                Select Case value
                    Case DbType.Int16 : _type = OleDbType.SmallInt
                    Case DbType.Int32 : _type = OleDbType.Integer
                    Case DbType.Double : _type = OleDbType.Double
                    Case DbType.Date, DbType.DateTime : _type = OleDbType.Date
                    Case DbType.Boolean : _type = OleDbType.Boolean
                    Case DbType.Binary : _type = OleDbType.Binary
                    Case DbType.Decimal : _type = OleDbType.Numeric
                    ' Int64 and other unlisted types give VarWChar here, not the library's BigInt
                    ' and the like.
                    Case Else : _type = OleDbType.VarWChar
                End Select
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            _type = OleDbType.VarWChar
        End Sub

        Public Overrides Property Direction() As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable() As Boolean
        Public Overrides Property Size() As Integer
        Public Overrides Property SourceColumnNullMapping() As Boolean
        Public Overrides Property SourceVersion() As DataRowVersion = DataRowVersion.Current

        Public Overrides Property ParameterName() As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                _name = If(value, String.Empty)
            End Set
        End Property

        Public Overrides Property SourceColumn() As String
            Get
                Return _sourceColumn
            End Get
            Set(ByVal value As String)
                _sourceColumn = If(value, String.Empty)
            End Set
        End Property

        Public Overrides Property Value() As Object
            Get
                Return _value
            End Get
            Set(ByVal value As Object)
                _value = value
            End Set
        End Property
    End Class

    Public NotInheritable Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of OleDbParameter)

        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            _items.Add(value)
            Return value
        End Function

        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            ' Null is added silently here; the library's collection throws ArgumentNullException.
            _items.Add(CType(value, OleDbParameter))
            Return _items.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each o As Object In values
                Add(o)
            Next
        End Sub

        Default Public Shadows Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return _items(index)
            End Get
            Set(ByVal value As OleDbParameter)
                _items(index) = value
            End Set
        End Property

        Public Overrides ReadOnly Property Count() As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot() As Object
            Get
                Return _items
            End Get
        End Property

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return _items.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _items.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            _items.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            ' An unknown name throws ArgumentOutOfRangeException here and in the lookups by name
            ' below, where the library throws IndexOutOfRangeException.
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return _items(IndexOf(parameterName))
        End Function

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            _items(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            _items(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub
    End Class

    Public NotInheritable Class OleDbCommand
        Inherits DbCommand

        Private _connection As OleDbConnection
        Private _transaction As OleDbTransaction
        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            _connection = connection
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection, ByVal transaction As OleDbTransaction)
            Me.New(cmdText, connection)
            _transaction = transaction
        End Sub

        Public Overrides Property CommandText() As String = String.Empty
        Public Overrides Property CommandTimeout() As Integer = 30
        ''' <summary>
        ''' Never read: the text always runs as SQL, while OleDbCommand treats StoredProcedure and
        ''' TableDirect text differently.
        ''' </summary>
        Public Overrides Property CommandType() As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible() As Boolean
        Public Overrides Property UpdatedRowSource() As UpdateRowSource = UpdateRowSource.Both

        Public Shadows Property Connection() As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows Property Transaction() As OleDbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As OleDbTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction() As DbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As DbTransaction)
                _transaction = CType(value, OleDbTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        ''' <summary>
        ''' Does nothing here; OleDbCommand.Cancel tries to stop a running command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Does nothing here; OleDbCommand.Prepare prepares the command on the data source.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        ' The SQLite command for this text and these parameter values; "?" are bound by position.
        Private Function ToSqlite() As SqliteCommand
            If _connection Is Nothing OrElse _connection.State <> ConnectionState.Open Then Throw New InvalidOperationException("ExecuteReader requires an open and available Connection.")
            ' Without a SQLite database every command fails here, so the INSERT and UPDATE that
            ' Jet's Excel ISAM allows on sheets are refused.
            If _connection.Sqlite Is Nothing Then Throw New InvalidOperationException("The workbook can only be read with SELECT * FROM [sheet$].")
            Dim cmd As New SqliteCommand(JetSql.Translate(CommandText), _connection.Sqlite)
            ' Unlike OleDbCommand, this does not check that the transaction belongs to this
            ' connection.
            If _transaction IsNot Nothing Then cmd.Transaction = _transaction.Inner
            cmd.CommandTimeout = CommandTimeout
            For i As Integer = 0 To _parameters.Count - 1
                Dim v As Object = _parameters(i).Value
                If v Is Nothing Then v = DBNull.Value
                cmd.Parameters.Add(New SqliteParameter("@p" & i.ToString(), v))
            Next
            Return cmd
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = ToSqlite()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using cmd As SqliteCommand = ToSqlite()
                Dim v As Object = cmd.ExecuteScalar()
                If TypeOf v Is Long Then Return CInt(v)
                Return v
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return CType(ExecuteDbDataReader(CommandBehavior.Default), OleDbDataReader)
        End Function

        Public Shadows Function ExecuteReader(ByVal behavior As CommandBehavior) As OleDbDataReader
            Return CType(ExecuteDbDataReader(behavior), OleDbDataReader)
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            ' Only CloseConnection is honored; SingleRow, SchemaOnly and the other flags are
            ' ignored.
            Dim closeWith As OleDbConnection = If((behavior And CommandBehavior.CloseConnection) <> 0, _connection, Nothing)
            If _connection IsNot Nothing AndAlso _connection.ExcelPath IsNot Nothing Then
                Return New OleDbDataReader(ExcelSheet.Read(_connection.ConnectionString, _connection.ExcelPath, CommandText).CreateDataReader(), closeWith)
            End If
            Dim cmd As SqliteCommand = ToSqlite()
            Return New OleDbDataReader(cmd.ExecuteReader(), closeWith)
        End Function
    End Class

End Namespace
