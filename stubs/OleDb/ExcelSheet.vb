' Stand-in for the Jet 4.0 provider's Excel ISAM (part of the System.Data.OleDb stand-in, see
' OleDbConnection.vb): "SELECT * FROM [sheet$]" on a connection whose Extended Properties name
' Excel reads that sheet of the workbook through ExcelDataReader.
Imports System.Data.Common
Imports System.Text.RegularExpressions

Namespace Global.System.Data.OleDb

    Friend Module ExcelSheet

        Private ReadOnly rxSelectSheet As New Regex("^\s*SELECT\s+\*\s+FROM\s+\[([^\]]+)\$\]\s*$", RegexOptions.IgnoreCase)

        ' HDR=YES (Jet's default) takes the first row as column names. A column keeps the type its
        ' values share; a column of mixed values is read as text.
        Public Function Read(ByVal sConnectionString As String, ByVal sPath As String, ByVal sql As String) As DataTable
            Dim m As Match = rxSelectSheet.Match(sql)
            ' Only this exact form is accepted; Jet's Excel ISAM also takes column lists, WHERE
            ' clauses and cell ranges such as [Sheet1$A1:C10], which all throw here.
            If Not m.Success Then Throw New OleDbException("The workbook can only be read with SELECT * FROM [sheet$].")
            Dim csb As New DbConnectionStringBuilder()
            csb.ConnectionString = sConnectionString
            Dim sExt As String = If(csb.ContainsKey("Extended Properties"), CStr(csb("Extended Properties")), String.Empty)
            ' Only HDR is read from Extended Properties; IMEX has no effect, and column types come
            ' from every row rather than from the first rows that Jet samples.
            Dim bHeader As Boolean = Not Regex.IsMatch(sExt, "HDR\s*=\s*NO", RegexOptions.IgnoreCase)

            Dim rows As New List(Of Object())
            Dim bFound As Boolean = False
            Using stream As IO.FileStream = IO.File.Open(sPath, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
                Using reader As Global.ExcelDataReader.IExcelDataReader = Global.ExcelDataReader.ExcelReaderFactory.CreateReader(stream)
                    Do
                        If String.Equals(reader.Name, m.Groups(1).Value, StringComparison.OrdinalIgnoreCase) Then
                            bFound = True
                            While reader.Read()
                                Dim values(reader.FieldCount - 1) As Object
                                For i As Integer = 0 To reader.FieldCount - 1
                                    values(i) = reader.GetValue(i)
                                Next
                                rows.Add(values)
                            End While
                            Exit Do
                        End If
                    Loop While reader.NextResult()
                End Using
            End Using
            If Not bFound Then Throw New OleDbException("'" & m.Groups(1).Value & "$' is not a valid name.")

            Dim dt As New DataTable(m.Groups(1).Value & "$")
            Dim iCols As Integer = 0
            For Each r As Object() In rows
                iCols = Math.Max(iCols, r.Length)
            Next
            Dim iFirst As Integer = If(bHeader AndAlso rows.Count > 0, 1, 0)
            For c As Integer = 0 To iCols - 1
                Dim sName As String = "F" & (c + 1).ToString()
                If iFirst = 1 AndAlso c < rows(0).Length AndAlso rows(0)(c) IsNot Nothing AndAlso Convert.ToString(rows(0)(c)) <> String.Empty Then sName = Convert.ToString(rows(0)(c))
                If dt.Columns.Contains(sName) Then sName = sName & "_" & (c + 1).ToString()
                Dim tCol As Type = Nothing
                For r As Integer = iFirst To rows.Count - 1
                    Dim v As Object = If(c < rows(r).Length, rows(r)(c), Nothing)
                    If v Is Nothing OrElse TypeOf v Is DBNull Then Continue For
                    If tCol Is Nothing Then
                        tCol = v.GetType()
                    ElseIf tCol IsNot v.GetType() Then
                        tCol = GetType(String)
                    End If
                Next
                dt.Columns.Add(sName, If(tCol, GetType(String)))
            Next
            For r As Integer = iFirst To rows.Count - 1
                Dim dr As DataRow = dt.NewRow()
                For c As Integer = 0 To rows(r).Length - 1
                    Dim v As Object = rows(r)(c)
                    If v Is Nothing OrElse TypeOf v Is DBNull Then
                        dr(c) = DBNull.Value
                    ElseIf dt.Columns(c).DataType Is GetType(String) Then
                        dr(c) = Convert.ToString(v)
                    Else
                        dr(c) = v
                    End If
                Next
                dt.Rows.Add(dr)
            Next
            Return dt
        End Function

    End Module

End Namespace
