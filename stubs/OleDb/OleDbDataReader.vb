' Stand-in for System.Data.OleDb (Jet 4.0 provider): the data reader and the data adapter, over the
' SQLite reader of OleDbCommand (see OleDbConnection.vb).
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly _inner As DbDataReader
        Private ReadOnly _closeWith As OleDbConnection

        Friend Sub New(ByVal inner As DbDataReader, ByVal closeWith As OleDbConnection)
            _inner = inner
            _closeWith = closeWith
        End Sub

        Public Overrides Sub Close()
            _inner.Close()
            If _closeWith IsNot Nothing Then _closeWith.Close()
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides ReadOnly Property Depth() As Integer
            Get
                Return _inner.Depth
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount() As Integer
            Get
                Return _inner.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows() As Boolean
            Get
                Return _inner.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed() As Boolean
            Get
                Return _inner.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected() As Integer
            Get
                Return _inner.RecordsAffected
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return GetValue(_inner.GetOrdinal(name))
            End Get
        End Property

        Public Overrides Function Read() As Boolean
            Return _inner.Read()
        End Function

        Public Overrides Function NextResult() As Boolean
            Return _inner.NextResult()
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            Return _inner.GetSchemaTable()
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return _inner.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return _inner.GetOrdinal(name)
        End Function

        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return _inner.GetDataTypeName(ordinal)
        End Function

        ' Jet has no 64-bit integers: SQLite's integers (INTEGER keys, COUNT(*)) come as Jet's Long.
        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Dim t As Type = _inner.GetFieldType(ordinal)
            Return If(t Is GetType(Long), GetType(Integer), t)
        End Function

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            Dim v As Object = _inner.GetValue(ordinal)
            ' Every Long becomes Integer, whatever its column, so a value beyond Integer's range,
            ' such as 3000000000, makes CInt throw OverflowException.
            If TypeOf v Is Long Then Return CInt(v)
            Return v
        End Function

        Public Overrides Function GetValues(ByVal values As Object()) As Integer
            Dim n As Integer = Math.Min(values.Length, _inner.FieldCount)
            For i As Integer = 0 To n - 1
                values(i) = GetValue(i)
            Next
            Return n
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return _inner.IsDBNull(ordinal)
        End Function

        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            ' This getter and the typed getters below convert through Convert rather than cast, so
            ' a stored 1 gives True and the text "5" gives 5 from GetInt32; the real reader does
            ' no conversion and throws InvalidCastException.
            Return Convert.ToBoolean(_inner.GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return Convert.ToByte(_inner.GetValue(ordinal))
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer As Byte(), ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return _inner.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return Convert.ToChar(_inner.GetValue(ordinal))
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer As Char(), ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return _inner.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            ' Text is parsed in the current culture, so under ru-RU "05.03.2010" reads as 5 March.
            Return Convert.ToDateTime(_inner.GetValue(ordinal))
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return Convert.ToDecimal(_inner.GetValue(ordinal))
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return Convert.ToDouble(_inner.GetValue(ordinal))
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return Convert.ToSingle(_inner.GetValue(ordinal))
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return _inner.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return Convert.ToInt16(_inner.GetValue(ordinal))
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return Convert.ToInt32(_inner.GetValue(ordinal))
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return Convert.ToInt64(_inner.GetValue(ordinal))
        End Function

        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            ' A null field gives an empty string, as Convert.ToString does with DBNull, where the
            ' real reader throws InvalidCastException.
            Return Convert.ToString(_inner.GetValue(ordinal))
        End Function
    End Class

    Public NotInheritable Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Me.SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnectionString As String)
            Me.New(selectCommandText, New OleDbConnection(selectConnectionString))
        End Sub

        Public Shadows Property SelectCommand() As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand() As OleDbCommand
            Get
                Return CType(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand() As OleDbCommand
            Get
                Return CType(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand() As OleDbCommand
            Get
                Return CType(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

End Namespace
