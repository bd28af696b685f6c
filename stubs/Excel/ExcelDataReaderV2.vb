' Stand-in for the old ExcelDataReader API (version 2, namespace Excel: ExcelReaderFactory,
' IExcelDataReader.AsDataSet, Close), which no registry serves. Only the members the program calls;
' the reading is handed on to ExcelDataReader 3.x.
Namespace Global.Excel

    Public Interface IExcelDataReader
        Function AsDataSet() As DataSet
        Sub Close()
    End Interface

    Public Class ExcelReaderFactory
        Public Shared Function CreateOpenXmlReader(ByVal fileStream As System.IO.Stream) As IExcelDataReader
            Return New ExcelDataReaderV2(Global.ExcelDataReader.ExcelReaderFactory.CreateOpenXmlReader(fileStream))
        End Function
    End Class

    Friend Class ExcelDataReaderV2
        Implements IExcelDataReader

        Private ReadOnly oReader As Global.ExcelDataReader.IExcelDataReader

        Friend Sub New(ByVal reader As Global.ExcelDataReader.IExcelDataReader)
            oReader = reader
        End Sub

        ''' <summary>
        ''' One table a sheet, named as the sheet; every row of the sheet is a data row (the first row
        ''' too), columns by position, empty cells DBNull.
        ''' </summary>
        Public Function AsDataSet() As DataSet Implements IExcelDataReader.AsDataSet
            Dim ds As New DataSet
            Do
                Dim dt As New DataTable(oReader.Name)
                For i As Integer = 0 To oReader.FieldCount - 1
                    dt.Columns.Add("Column" & i, GetType(Object))
                Next
                While oReader.Read()
                    Dim oRow As DataRow = dt.NewRow()
                    For i As Integer = 0 To oReader.FieldCount - 1
                        If oReader.GetValue(i) IsNot Nothing Then oRow(i) = oReader.GetValue(i)
                    Next
                    dt.Rows.Add(oRow)
                End While
                ds.Tables.Add(dt)
            Loop While oReader.NextResult()
            Return ds
        End Function

        Public Sub Close() Implements IExcelDataReader.Close
            oReader.Close()
        End Sub
    End Class

End Namespace
