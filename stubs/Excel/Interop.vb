' Stand-in for Microsoft.Office.Interop.Excel, Excel's object model that the program starts with
' CreateObject("Excel.Application"). Excel is a host program and is not here: this holds only the
' members the program calls, and reads the real workbook (read only) through ExcelDataReader 3.x.
Imports System.Runtime.InteropServices

Namespace Global.Microsoft.Office.Interop.Excel

    Public Enum XlSearchOrder
        xlByRows = 1
        xlByColumns = 2
    End Enum

    Public Enum XlSearchDirection
        xlNext = 1
        xlPrevious = 2
    End Enum

    <ComVisible(True), ProgId("Excel.Application")>
    Public Class Application
        Public ReadOnly Workbooks As Workbooks

        Public Sub New()
            Workbooks = New Workbooks()
        End Sub

        ''' <summary>The workbook opened last and not closed yet.</summary>
        Public ReadOnly Property ActiveWorkbook() As Workbook
            Get
                Return Workbooks.oOpen.LastOrDefault()
            End Get
        End Property
    End Class

    Public Class Workbooks
        Friend ReadOnly oOpen As New List(Of Workbook)

        Public Function Open(ByVal Filename As String) As Workbook
            Dim oBook As New Workbook(Me, Filename)
            oOpen.Add(oBook)
            Return oBook
        End Function

        ''' <summary>An open workbook by its file name.</summary>
        Default Public ReadOnly Property Item(ByVal Index As Object) As Workbook
            Get
                Return oOpen.First(Function(b) String.Equals(b.Name, CStr(Index), StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    Public Class Workbook
        Private ReadOnly oBooks As Workbooks
        Public ReadOnly Name As String
        Public ReadOnly Sheets As Sheets

        Friend Sub New(ByVal books As Workbooks, ByVal sPath As String)
            oBooks = books
            Name = System.IO.Path.GetFileName(sPath)
            Using oStream As System.IO.Stream = System.IO.File.Open(sPath, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.ReadWrite)
                Using oReader = Global.ExcelDataReader.ExcelReaderFactory.CreateReader(oStream)
                    Sheets = New Sheets(New Global.Excel.ExcelDataReaderV2(oReader).AsDataSet())
                End Using
            End Using
        End Sub

        Public Sub Close(Optional ByVal SaveChanges As Object = Nothing)
            oBooks.oOpen.Remove(Me)
        End Sub
    End Class

    Public Class Sheets
        Private ReadOnly oData As DataSet

        Friend Sub New(ByVal ds As DataSet)
            oData = ds
        End Sub

        ''' <summary>A sheet by its name; a missing sheet throws, as in Excel.</summary>
        Default Public ReadOnly Property Item(ByVal Index As Object) As Worksheet
            Get
                Dim dt As DataTable = oData.Tables(CStr(Index))
                If dt Is Nothing Then Throw New COMException("Sheet '" & CStr(Index) & "' not found.")
                Return New Worksheet(dt)
            End Get
        End Property
    End Class

    Public Class Worksheet
        Friend ReadOnly oTable As DataTable
        Public ReadOnly Name As String
        ''' <summary>All the cells of the sheet, from A1.</summary>
        Public ReadOnly Cells As Range

        Friend Sub New(ByVal dt As DataTable)
            oTable = dt
            Name = dt.TableName
            Cells = New Range(Me, 1, 1)
        End Sub

        ''' <summary>One cell by its address, e.g. "F10".</summary>
        Public ReadOnly Property Range(ByVal Cell1 As Object) As Range
            Get
                Dim sAddress As String = UCase(CStr(Cell1)).Replace("$", "")
                Dim iCol As Integer = 0
                Dim i As Integer = 0
                While Char.IsLetter(sAddress(i))
                    iCol = iCol * 26 + Asc(sAddress(i)) - Asc("A") + 1
                    i += 1
                End While
                Return New Range(Me, CInt(sAddress.Substring(i)), iCol)
            End Get
        End Property
    End Class

    Public Class Range
        Private Const I_SHEET_COLUMNS As Integer = 16384
        Private ReadOnly oSheet As Worksheet
        Public ReadOnly Row As Integer
        Public ReadOnly Column As Integer

        Friend Sub New(ByVal sheet As Worksheet, ByVal iRow As Integer, ByVal iColumn As Integer)
            oSheet = sheet
            Row = iRow
            Column = iColumn
        End Sub

        ''' <summary>The top-left cell's value: Double, Date, String or Boolean; Nothing when empty.</summary>
        Public ReadOnly Property Value() As Object
            Get
                Return CellValue(Row, Column)
            End Get
        End Property

        ''' <summary>A cell counted from this range's top-left cell: (row, column), or one index across the rows.</summary>
        Default Public ReadOnly Property Item(ByVal RowIndex As Object, Optional ByVal ColumnIndex As Object = Nothing) As Range
            Get
                If ColumnIndex Is Nothing Then
                    Dim iIndex As Integer = CInt(RowIndex) - 1
                    Return New Range(oSheet, Row + iIndex \ I_SHEET_COLUMNS, Column + iIndex Mod I_SHEET_COLUMNS)
                End If
                Return New Range(oSheet, Row + CInt(RowIndex) - 1, Column + CInt(ColumnIndex) - 1)
            End Get
        End Property

        ''' <summary>
        ''' The first cell, after the cell After and going round, whose text is Like What, walking the
        ''' used cells by rows or by columns, forwards or backwards; Nothing when none is.
        ''' </summary>
        Public Function Find(ByVal What As Object, Optional ByVal After As Object = Nothing, Optional ByVal LookIn As Object = Nothing,
                             Optional ByVal LookAt As Object = Nothing, Optional ByVal SearchOrder As Object = XlSearchOrder.xlByRows,
                             Optional ByVal SearchDirection As XlSearchDirection = XlSearchDirection.xlNext) As Range
            Dim iRows As Integer = Math.Max(oSheet.oTable.Rows.Count, 1)
            Dim iCols As Integer = Math.Max(oSheet.oTable.Columns.Count, 1)
            Dim bByRows As Boolean = (CInt(SearchOrder) = XlSearchOrder.xlByRows)
            Dim oAfter As Range = If(CType(After, Range), Me)
            Dim iCount As Integer = iRows * iCols
            Dim iStep As Integer = If(SearchDirection = XlSearchDirection.xlPrevious, -1, 1)
            Dim k As Integer = If(bByRows, (oAfter.Row - 1) * iCols + oAfter.Column - 1, (oAfter.Column - 1) * iRows + oAfter.Row - 1)
            For n As Integer = 1 To iCount
                k = ((k + iStep) Mod iCount + iCount) Mod iCount
                Dim iRow As Integer = If(bByRows, k \ iCols, k Mod iRows) + 1
                Dim iCol As Integer = If(bByRows, k Mod iCols, k \ iRows) + 1
                Dim oValue As Object = CellValue(iRow, iCol)
                If oValue IsNot Nothing AndAlso CStr(oValue) Like CStr(What) Then Return New Range(oSheet, iRow, iCol)
            Next
            Return Nothing
        End Function

        Private Function CellValue(ByVal iRow As Integer, ByVal iCol As Integer) As Object
            Dim dt As DataTable = oSheet.oTable
            If iRow > dt.Rows.Count OrElse iCol > dt.Columns.Count Then Return Nothing
            Dim oValue As Object = dt.Rows(iRow - 1)(iCol - 1)
            If IsDBNull(oValue) Then Return Nothing
            Return oValue
        End Function
    End Class

End Namespace
