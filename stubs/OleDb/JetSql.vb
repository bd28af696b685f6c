' Stand-in for the Jet 4.0 SQL dialect (part of the System.Data.OleDb stand-in, see
' OleDbConnection.vb): rewrites the Jet SQL the program sends into SQLite's, and gives SQLite the
' Jet functions it lacks.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend Module JetSql

        Private Enum TokenKind
            Literal
            Bracket
            Word
            Space
            Other
        End Enum

        Private Class Token
            Public Kind As TokenKind
            Public Text As String
            Public Sub New(ByVal kind As TokenKind, ByVal text As String)
                Me.Kind = kind
                Me.Text = text
            End Sub
        End Class

        ' SQLite names an index database-wide, Jet per table: the SQLite name carries the table, and
        ' "$PK$" for the index that stands for the table's primary key constraint.
        Friend Function SqliteIndexName(ByVal sTable As String, ByVal sIndex As String, ByVal bPrimary As Boolean) As String
            Return "[" & sTable & If(bPrimary, "$PK$", "$") & sIndex & "]"
        End Function

        Friend Function JetIndexName(ByVal sTable As String, ByVal sSqliteName As String, ByRef bPrimary As Boolean) As String
            bPrimary = sSqliteName.StartsWith(sTable & "$PK$", StringComparison.OrdinalIgnoreCase)
            If bPrimary Then Return sSqliteName.Substring(sTable.Length + 4)
            If sSqliteName.StartsWith(sTable & "$", StringComparison.OrdinalIgnoreCase) Then Return sSqliteName.Substring(sTable.Length + 1)
            Return sSqliteName
        End Function

        Private Const NAME_PATTERN As String = "\[?([^\]\s\(\)]+)\]?"

        Private ReadOnly rxDropConstraint As New Regex("^\s*ALTER\s+TABLE\s+" & NAME_PATTERN & "\s+DROP\s+CONSTRAINT\s+" & NAME_PATTERN & "\s*;?\s*$", RegexOptions.IgnoreCase)
        Private ReadOnly rxDropIndex As New Regex("^\s*DROP\s+INDEX\s+" & NAME_PATTERN & "\s+ON\s+" & NAME_PATTERN & "\s*;?\s*$", RegexOptions.IgnoreCase)
        Private ReadOnly rxAddPrimaryKey As New Regex("^\s*ALTER\s+TABLE\s+" & NAME_PATTERN & "\s+ADD\s+CONSTRAINT\s+" & NAME_PATTERN & "\s+PRIMARY\s+KEY\s*(\(.*\))\s*;?\s*$", RegexOptions.IgnoreCase)
        Private ReadOnly rxCreateIndex As New Regex("^\s*CREATE\s+(UNIQUE\s+)?INDEX\s+" & NAME_PATTERN & "\s+ON\s+" & NAME_PATTERN & "\s*(\(.*\))\s*;?\s*$", RegexOptions.IgnoreCase)

        Private Function Tokenize(ByVal sql As String) As List(Of Token)
            Dim tokens As New List(Of Token)
            Dim i As Integer = 0
            While i < sql.Length
                Dim c As Char = sql(i)
                Dim j As Integer = i + 1
                If c = "'"c Then
                    ' A quote inside a literal is written twice.
                    Do While j < sql.Length
                        If sql(j) = "'"c Then
                            If j + 1 < sql.Length AndAlso sql(j + 1) = "'"c Then
                                j += 2
                                Continue Do
                            End If
                            j += 1
                            Exit Do
                        End If
                        j += 1
                    Loop
                    tokens.Add(New Token(TokenKind.Literal, sql.Substring(i, j - i)))
                ElseIf c = "["c Then
                    j = sql.IndexOf("]"c, i)
                    j = If(j < 0, sql.Length, j + 1)
                    tokens.Add(New Token(TokenKind.Bracket, sql.Substring(i, j - i)))
                ElseIf Char.IsWhiteSpace(c) Then
                    Do While j < sql.Length AndAlso Char.IsWhiteSpace(sql(j))
                        j += 1
                    Loop
                    tokens.Add(New Token(TokenKind.Space, sql.Substring(i, j - i)))
                ElseIf Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "$"c Then
                    Do While j < sql.Length AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c OrElse sql(j) = "@"c OrElse sql(j) = "$"c)
                        j += 1
                    Loop
                    tokens.Add(New Token(TokenKind.Word, sql.Substring(i, j - i)))
                Else
                    tokens.Add(New Token(TokenKind.Other, c.ToString()))
                End If
                i = j
            End While
            Return tokens
        End Function

        Private Function NextSolid(ByVal tokens As List(Of Token), ByVal i As Integer, ByVal iStep As Integer) As Token
            i += iStep
            Do While i >= 0 AndAlso i < tokens.Count
                If tokens(i).Kind <> TokenKind.Space Then Return tokens(i)
                i += iStep
            Loop
            Return Nothing
        End Function

        Private Function IsWord(ByVal t As Token, ByVal sWord As String) As Boolean
            Return t IsNot Nothing AndAlso t.Kind = TokenKind.Word AndAlso String.Equals(t.Text, sWord, StringComparison.OrdinalIgnoreCase)
        End Function

        ' Jet SQL to SQLite SQL: positional "?" become @p0, @p1...; "+" joins strings; @@IDENTITY;
        ' SELECT TOP n; the Jet functions that clash with SQLite keywords (IsNull, Left, Right) are
        ' renamed to the ones JetFunctions registers; the index DDL of the reindex maps to SQLite
        ' indexes.
        Public Function Translate(ByVal sql As String) As String
            Dim m As Match = rxDropConstraint.Match(sql)
            If m.Success Then Return "DROP INDEX " & SqliteIndexName(m.Groups(1).Value, m.Groups(2).Value, True)
            m = rxDropIndex.Match(sql)
            If m.Success Then Return "DROP INDEX " & SqliteIndexName(m.Groups(2).Value, m.Groups(1).Value, False)
            m = rxAddPrimaryKey.Match(sql)
            If m.Success Then Return "CREATE UNIQUE INDEX " & SqliteIndexName(m.Groups(1).Value, m.Groups(2).Value, True) & " ON [" & m.Groups(1).Value & "] " & m.Groups(3).Value
            m = rxCreateIndex.Match(sql)
            If m.Success Then Return "CREATE " & m.Groups(1).Value & "INDEX " & SqliteIndexName(m.Groups(3).Value, m.Groups(2).Value, False) & " ON [" & m.Groups(3).Value & "] " & m.Groups(4).Value

            Dim tokens As List(Of Token) = Tokenize(sql)
            Dim iParam As Integer = 0
            ' Only the rewrites below are made. Jet's #date# literals and "&" for joining strings
            ' pass through unchanged, and SQLite reads "&" as a bitwise AND.
            For i As Integer = 0 To tokens.Count - 1
                Dim t As Token = tokens(i)
                If t.Kind = TokenKind.Other AndAlso t.Text = "?" Then
                    t.Text = "@p" & iParam.ToString()
                    iParam += 1
                ElseIf t.Kind = TokenKind.Other AndAlso t.Text = "+" Then
                    ' Jet joins strings with "+"; the program adds no numbers with it in SQL.
                    t.Text = "||"
                ElseIf IsWord(t, "@@IDENTITY") Then
                    t.Text = "last_insert_rowid()"
                ElseIf IsWord(t, "ISNULL") OrElse IsWord(t, "LEFT") OrElse IsWord(t, "RIGHT") Then
                    Dim tNext As Token = NextSolid(tokens, i, 1)
                    If tNext IsNot Nothing AndAlso tNext.Text = "(" Then t.Text = "JET" & t.Text.ToUpperInvariant()
                End If
            Next

            ' SELECT TOP n ... becomes SELECT * FROM (SELECT ... LIMIT n), so that the limit holds
            ' for this SELECT alone when it is one part of a UNION.
            For i As Integer = 0 To tokens.Count - 1
                If Not IsWord(tokens(i), "SELECT") OrElse Not IsWord(NextSolid(tokens, i, 1), "TOP") Then Continue For
                Dim iTop As Integer = tokens.IndexOf(NextSolid(tokens, i, 1))
                Dim tCount As Token = NextSolid(tokens, iTop, 1)
                Dim iCount As Integer = tokens.IndexOf(tCount)
                Dim iDepth As Integer = 0
                Dim iEnd As Integer = iCount + 1
                Do While iEnd < tokens.Count
                    Dim t As Token = tokens(iEnd)
                    If t.Text = "(" Then iDepth += 1
                    If t.Text = ")" Then
                        If iDepth = 0 Then Exit Do
                        iDepth -= 1
                    End If
                    If iDepth = 0 AndAlso IsWord(t, "UNION") Then Exit Do
                    iEnd += 1
                Loop
                ' LIMIT yields exactly n rows, while Jet's TOP also returns rows that tie with the
                ' last one on the ORDER BY; in TOP n PERCENT the word PERCENT stays after the
                ' count.
                tokens.Insert(iEnd, New Token(TokenKind.Other, " LIMIT " & tCount.Text & ")"))
                tokens(iCount).Text = String.Empty
                tokens(iTop).Text = String.Empty
                tokens(i).Text = "SELECT * FROM (SELECT"
            Next

            Dim sb As New Text.StringBuilder()
            For Each t As Token In tokens
                sb.Append(t.Text)
            Next
            Return sb.ToString()
        End Function

    End Module

    ' The Jet functions the program's SQL calls and SQLite lacks, and LIKE as Jet compares:
    ' without regard to case in any alphabet, with % or * for any text and _ for one character.
    Friend Module JetFunctions

        Private bRegistered As Boolean

        Public Sub Register()
            If bRegistered Then Return
            For Each t As Type In New Type() {GetType(JetLike), GetType(JetIsNull), GetType(JetLeft), GetType(JetRight), GetType(JetMid), GetType(JetLen), GetType(JetCInt), GetType(JetCDate)}
                SqliteFunction.RegisterFunction(t)
            Next
            bRegistered = True
        End Sub

        Friend Function IsNothing(ByVal o As Object) As Boolean
            Return o Is Nothing OrElse TypeOf o Is DBNull
        End Function

        <SqliteFunction(Name:="like", Arguments:=2, FuncType:=FunctionType.Scalar)>
        Private Class JetLike
            Inherits SqliteFunction
            Private Shared ReadOnly cache As New Dictionary(Of String, Regex)
            Public Overrides Function Invoke(ByVal args() As Object) As Object
                If IsNothing(args(0)) OrElse IsNothing(args(1)) Then Return Nothing
                Dim sPattern As String = Convert.ToString(args(0))
                Dim rx As Regex = Nothing
                If Not cache.TryGetValue(sPattern, rx) Then
                    Dim sb As New Text.StringBuilder("^")
                    For Each c As Char In sPattern
                        Select Case c
                            Case "%"c, "*"c : sb.Append("[\s\S]*")
                            Case "_"c : sb.Append("[\s\S]")
                            ' Any other character matches only itself, so Jet's [ ] character
                            ' lists are taken literally here.
                            Case Else : sb.Append(Regex.Escape(c.ToString()))
                        End Select
                    Next
                    sb.Append("$")
                    rx = New Regex(sb.ToString(), RegexOptions.IgnoreCase Or RegexOptions.CultureInvariant)
                    cache(sPattern) = rx
                End If
                Return If(rx.IsMatch(Convert.ToString(args(1))), 1, 0)
            End Function
        End Class

        <SqliteFunction(Name:="JETISNULL", Arguments:=1, FuncType:=FunctionType.Scalar)>
        Private Class JetIsNull
            Inherits SqliteFunction
            Public Overrides Function Invoke(ByVal args() As Object) As Object
                ' Gives 1 or 0, where Jet's IsNull gives True as -1.
                Return If(IsNothing(args(0)), 1, 0)
            End Function
        End Class

        <SqliteFunction(Name:="JETLEFT", Arguments:=2, FuncType:=FunctionType.Scalar)>
        Private Class JetLeft
            Inherits SqliteFunction
            Public Overrides Function Invoke(ByVal args() As Object) As Object
                If IsNothing(args(0)) Then Return Nothing
                Return Strings.Left(Convert.ToString(args(0)), Convert.ToInt32(args(1)))
            End Function
        End Class

        <SqliteFunction(Name:="JETRIGHT", Arguments:=2, FuncType:=FunctionType.Scalar)>
        Private Class JetRight
            Inherits SqliteFunction
            Public Overrides Function Invoke(ByVal args() As Object) As Object
                If IsNothing(args(0)) Then Return Nothing
                Return Strings.Right(Convert.ToString(args(0)), Convert.ToInt32(args(1)))
            End Function
        End Class

        <SqliteFunction(Name:="MID", Arguments:=-1, FuncType:=FunctionType.Scalar)>
        Private Class JetMid
            Inherits SqliteFunction
            Public Overrides Function Invoke(ByVal args() As Object) As Object
                If IsNothing(args(0)) Then Return Nothing
                If args.Length > 2 Then Return Strings.Mid(Convert.ToString(args(0)), Convert.ToInt32(args(1)), Convert.ToInt32(args(2)))
                Return Strings.Mid(Convert.ToString(args(0)), Convert.ToInt32(args(1)))
            End Function
        End Class

        <SqliteFunction(Name:="LEN", Arguments:=1, FuncType:=FunctionType.Scalar)>
        Private Class JetLen
            Inherits SqliteFunction
            Public Overrides Function Invoke(ByVal args() As Object) As Object
                If IsNothing(args(0)) Then Return Nothing
                Return Convert.ToString(args(0)).Length
            End Function
        End Class

        <SqliteFunction(Name:="CINT", Arguments:=1, FuncType:=FunctionType.Scalar)>
        Private Class JetCInt
            Inherits SqliteFunction
            Public Overrides Function Invoke(ByVal args() As Object) As Object
                If IsNothing(args(0)) Then Return Nothing
                ' Val reads a leading number and gives 0 for text without one, so CINT('abc') is 0
                ' here, where Jet's CInt raises a type mismatch error.
                Return CInt(Val(args(0)))
            End Function
        End Class

        <SqliteFunction(Name:="CDATE", Arguments:=1, FuncType:=FunctionType.Scalar)>
        Private Class JetCDate
            Inherits SqliteFunction
            Public Overrides Function Invoke(ByVal args() As Object) As Object
                If IsNothing(args(0)) Then Return Nothing
                ' Returns text in this fixed layout, where Jet's CDate returns a date value.
                Return CDate(args(0)).ToString("yyyy-MM-dd HH:mm:ss")
            End Function
        End Class

    End Module

End Namespace
