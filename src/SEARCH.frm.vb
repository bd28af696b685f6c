' Code behind a search form whose grid fgQ holds one selection condition per row. Each edit made
' in the grid is written straight to the matching ZAPRDATA record, and the grid cell is updated to
' match. MSHFlexGridEdit picks the editor or action for the current column: the relation sign, the
' negation flag, the classifier-code flag or the value. OneLineSQL and OneLineSQLCb commit
' single-value edits, and cmdFmSave commits a two-bound range from the fmDouble panel. The shared
' editX record marks an edit as pending and is cleared after each commit or Escape. ZaprParams
' supplies the positional parameters for every statement.
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Win32
Imports Microsoft.Office.Interop

Partial Public Class frmSearch
    Inherits System.Windows.Forms.Form

#Region "Объявление переменных"
    '=========================================================================================================
    '   для текущей записи запроса по команде GET_FAKTORS
    '=========================================================================================================

    'собираемая строка классификатора для пояснения к условию отбора
    'собираемая строка классификатора для пояснения к условию отбора

#End Region

#Region "ОДНОСТРОЧНАЯ ВЕРСИЯ ЗАПРОСОВ (не Multi-отборы)"
    ''' <summary>
    ''' Commits the editor text for the current grid cell when a key ends the edit. Column 4 holds
    ''' the relation sign and column 6 holds the value; any other column only resets editX. It
    ''' returns False on Escape, on a missing field row and on invalid input. It returns True after
    ''' a write, and also after an exception has been reported.
    ''' </summary>
    Private Function OneLineSQL(ByRef Edt As System.Windows.Forms.MaskedTextBox, ByRef KeyCode As System.Windows.Forms.Keys) As Boolean
        Dim sText As String 'текст из поля ввода
        Dim sSQL, sWhere As String
        Dim rowSearch As DataRow
        OneLineSQL = False
        Try
            ' The lookup key is columns 8 and 9 joined into one string plus the constant 1, so the
            ' table's primary key must be exactly those two parts. The row is needed later for
            ' FIELD_DEC.
            rowSearch = adoPrimaryRS.Tables(0).Rows.Find(New Object() {fgQ.TextMatrix(fgQ.Row, 8) + fgQ.TextMatrix(fgQ.Row, 9), 1})
            If rowSearch Is Nothing Then
                MsgBox("Неожиданная ошибка.Сохраните заново список полей.")
                Return False
            End If

            ' Escape drops the pending edit without writing anything. In the value column,
            ' ListViewHide is also called on the editor.
            If KeyCode = Keys.Escape Then 'ESC - отменяем ввод
                editX.sCod = Nothing
                editX.bEditNotComplete = False
                editX.lCol = 0
                editX.lRow = 0
                If fgQ.Col = 6 Then Call ListViewHide(Edt, False)
                Edt.Visible = False
                Return False

            End If

            ' These five placeholders are filled by ZaprParams from the current row, after any SET
            ' values.
            sWhere = "WHERE (COD_GROUP = ?) AND (NUMZAP = 1) AND (CODINSP = ?) AND (BASE_ALIAS = ?) AND (NAME_FIELD = ?) AND (NPPZAPR = ?)"

            Select Case fgQ.Col ' wh_wh_1 - формируем текст ДЛЯ БД

                'знак отношения
                Case 4
                    sText = VB.RTrim(Edt.Text)
                    ' The empty and not-empty signs are handed to SpecialSign instead of being
                    ' written to ZNAKZAPROS here.
                    If sText = EMPTY_SIGN Or sText = NOT_EMPTY_SIGN Then
                        Call SpecialSign(cboEdit.Text)
                    Else
                        sSQL = "UPDATE ZAPRDATA SET ZNAKZAPROS = ? " & sWhere
                        fgQ.Text = sText
                        OleDbHelper.ExecuteNonQuery(obj_Shared.ConnectionString, CommandType.Text, sSQL, ZaprParams(sText))
                    End If

                    'очищаем границы, если меняется смысл отделителя для типа способа
                    If fgQ.TextMatrix(fgQ.Row, 6) <> Nothing And ((sText = "[]" Or CStr(cboEdit.Tag) = "[]") And (sText <> CStr(cboEdit.Tag)) Or (sText = EMPTY_SIGN Or sText = NOT_EMPTY_SIGN)) Then
                        Call ZOneLineClear(False)
                    End If

                Case 6 'значение на вводе
                    If fgQ.TextMatrix(fgQ.Row, 7) = "N" Then '--------------------------------CHAR/NUM
                        ' Numeric fields with decimal places pass through PushToDot. Text that is
                        ' not numeric becomes Nothing, so the condition is stored as NULL below.
                        If CInt(IIf(IsDBNull(rowSearch!FIELD_DEC), 0, rowSearch!FIELD_DEC)) > 0 Then 'Без развертывания, так как 'здесь поле-входной параметр
                            sText = Utils.PushToDot(Edt.Text)
                            If Not IsNumeric(Edt.Text) Then sText = Nothing
                        Else
                            sText = VB.RTrim(Edt.Text)
                        End If
                    ElseIf fgQ.TextMatrix(fgQ.Row, 7) = "M" Then '--------------------------------CHAR/NUM
                        sText = VB.RTrim(Edt.Text)
                        ' Type M values get a trailing wildcard, so "ABC" is stored as "ABC*". A
                        ' value already ending in "*" is left as it is.
                        If fgQ.Col = 6 And Not Utils.IsEmptyString(sText) And VB.Right(sText, 1) <> "*" Then
                            sText = sText & "*"
                        End If
                    ElseIf InStr(1, "D_T", fgQ.TextMatrix(fgQ.Row, 7), VB.CompareMethod.Text) Then '--------------------------------DATE/TIME
                        sText = Edt.Text
                    Else '--------------------------------CHAR
                        sText = VB.RTrim(Edt.Text)
                    End If

                 'значение типа null
                    If Utils.IsEmptyString(sText) Or VB.Trim(obj_Shared.EMPTY_DATEMASK) = VB.Trim(sText) Or VB.Trim(obj_Shared.EMPTY_TIMEMASK) = VB.Trim(sText) Then

                        fgQ.Text = Nothing
                        sSQL = "UPDATE ZAPRDATA SET COND_1 = NULL , COND_G = NULL " & sWhere
                        OleDbHelper.ExecuteNonQuery(obj_Shared.ConnectionString, CommandType.Text, sSQL, ZaprParams())
                    Else

                        If fgQ.TextMatrix(fgQ.Row, 7) = "D" Then
                            If Not Utils.IsValidDate(sText, "D") Then
                                MsgBox("Ошибочная дата !")
                                OneLineSQL = False
                                Exit Function
                            End If

                        ElseIf fgQ.TextMatrix(fgQ.Row, 7) = "T" Then
                            If Not Utils.IsValidDate(sText, "T") Then
                                MsgBox("Ошибочное время !")
                                OneLineSQL = False
                                Exit Function
                            Else
                                ' Only the first five characters of a valid time are kept, so
                                ' "12:30:45" becomes "12:30".
                                sText = Mid(sText, 1, 5)
                            End If

                        End If

                        ' Values longer than 70 characters are rejected without any write.
                        If Len(sText) > 70 Then

                            MsgBox("Длина строки превышает 70 символов. Урежьте строку и воспользуйтесь групповым символом * в конце.")
                            OneLineSQL = False
                            Exit Function

                        End If

                        ' COND_G gets the classifier code only when one was chosen during this
                        ' edit and the row has a classifier. Otherwise COND_G is reset to NULL.
                        If Utils.IsEmptyString(editX.sCod) Or Utils.IsEmptyString(fgQ.TextMatrix(fgQ.Row, COL_CLASS)) Then
                            sSQL = "UPDATE ZAPRDATA SET COND_1 = ?, COND_G = NULL " & sWhere
                            OleDbHelper.ExecuteNonQuery(obj_Shared.ConnectionString, CommandType.Text, sSQL, ZaprParams(sText))
                        Else
                            sSQL = "UPDATE ZAPRDATA SET COND_1 = ?, COND_G = ? " & sWhere
                            OleDbHelper.ExecuteNonQuery(obj_Shared.ConnectionString, CommandType.Text, sSQL, ZaprParams(sText, editX.sCod))
                        End If

                        fgQ.Text = sText
                    End If
            End Select

            ' Clears the pending-edit state so the next cell edit starts fresh.
            editX.bEditNotComplete = False
            editX.sCod = Nothing
            editX.lCol = 0
            editX.lRow = 0
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        OneLineSQL = True
    End Function

    ''' <summary>
    ''' Combo-box version of the sign commit, limited to column 4. The result is set to True before
    ''' any other step, so every path returns True.
    ''' </summary>
    Private Function OneLineSQLCb(ByRef Edt As System.Windows.Forms.ComboBox, ByRef KeyCode As System.Windows.Forms.Keys) As Boolean
        Dim sText As String 'текст из поля ввода
        Dim sSQL, sWhere As String
        OneLineSQLCb = False
        Try
            OneLineSQLCb = True

            If KeyCode = Keys.Escape Then 'ESC - отменяем ввод
                editX.sCod = Nothing
                editX.bEditNotComplete = False
                editX.lCol = 0
                editX.lRow = 0
                ' For column 6 the list is hidden with the combo-box variant, ListViewHideCb.
                If fgQ.Col = 6 Then Call ListViewHideCb(Edt, False)
                Edt.Visible = False
                Exit Function
            End If

            sWhere = "WHERE (COD_GROUP = ?) AND (NUMZAP = 1) AND (CODINSP = ?) AND (BASE_ALIAS = ?) AND (NAME_FIELD = ?) AND (NPPZAPR = ?)"

            Select Case fgQ.Col
                'знак отношения
                Case 4
                    sText = VB.RTrim(Edt.Text)
                    If sText = EMPTY_SIGN Or sText = NOT_EMPTY_SIGN Then
                        Call SpecialSign(cboEdit.Text)
                    Else
                        sSQL = "UPDATE ZAPRDATA SET ZNAKZAPROS = ? " & sWhere
                        fgQ.Text = sText
                        OleDbHelper.ExecuteNonQuery(obj_Shared.ConnectionString, CommandType.Text, sSQL, ZaprParams(sText))
                    End If

                    'очищаем границы, если меняется смысл отделителя для типа способа
                    If fgQ.TextMatrix(fgQ.Row, 6) <> Nothing And ((sText = "[]" Or CStr(cboEdit.Tag) = "[]") And (sText <> CStr(cboEdit.Tag)) Or (sText = EMPTY_SIGN Or sText = NOT_EMPTY_SIGN)) Then
                        Call ZOneLineClear(False)
                    End If
            End Select

            editX.sCod = Nothing
            editX.bEditNotComplete = False
            editX.lCol = 0
            editX.lRow = 0
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Function
#End Region

    ''' <summary>
    ''' Saves a range condition built from the fmDouble panel. txtMore and cmbMore give the lower
    ''' bound, which is stored in COND_1. txtLess and cmbLess give the upper bound, which is stored
    ''' in COND_2. The bracket pair is stored in ZNAKZAPROS. For example, "&gt;=" with "&lt;" gives
    ''' "[)", and the grid then shows "&gt;= 5 .И. &lt; 10".
    ''' </summary>
    Private Sub cmdFmSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFmSave.Click
        Dim rwMasterData As DataRow
        Dim sBadr, sEadr As String 'строка нижней и верхней границ
        Dim sSQL, sWhere As String
        Dim sRelation, sRelationEnd As String 'отношение
        Dim lstCond As New List(Of Object)

        ' Unlike OneLineSQL, this handler has no Try block around the lookup or the update.
        rwMasterData = adoPrimaryRS.Tables(0).Rows.Find(New Object() {fgQ.TextMatrix(fgQ.Row, 8) + fgQ.TextMatrix(fgQ.Row, 9), 1})
        If rwMasterData Is Nothing Then
            MsgBox("Неожиданная ошибка.Сохраните заново список полей.")
            Exit Sub
        End If

        sWhere = "WHERE (COD_GROUP = ?) AND (NUMZAP = 1) AND (CODINSP = ?) AND (BASE_ALIAS = ?) AND (NAME_FIELD = ?) AND (NPPZAPR = ?)"

        ' An inclusive comparison maps to a square bracket and a strict one to a round bracket.
        sRelation = IIf(cmbMore.Text = ">=", "[", "(")
        sRelationEnd = IIf(cmbLess.Text = "<=", "]", ")")

        'верхняя граница
        If InStr(1, "D_T", VB.UCase(fgQ.TextMatrix(fgQ.Row, 7)), CompareMethod.Binary) > 0 Then
            sBadr = txtLess.Text
            sEadr = txtMore.Text
        ElseIf UCase(fgQ.TextMatrix(fgQ.Row, 7)) = "N" Then 'CHAR/NUM
            ' With decimal places, a bound that is not numeric becomes Nothing. It is then written
            ' as a literal NULL rather than bound as a parameter.
            If CInt(IIf(IsDBNull(rwMasterData!FIELD_DEC), 0, rwMasterData!FIELD_DEC)) > 0 Then '--------------------------------CHAR/NUM
                sBadr = Utils.PushToDot(txtLess.Text)
                If Not IsNumeric(txtLess.Text) Then sBadr = Nothing

                sEadr = Utils.PushToDot(txtMore.Text)
                If Not IsNumeric(txtMore.Text) Then sEadr = Nothing
            Else
                sBadr = VB.RTrim(txtLess.Text)
                sEadr = VB.RTrim(txtMore.Text)
            End If
        Else '----------------------------------------------------------------------------------------CHAR/ELSE
            sBadr = VB.RTrim(txtLess.Text)
            sEadr = VB.RTrim(txtMore.Text)
        End If

        'подгоняем к правильному значению, если выход за пределы диапазона
        If fgQ.TextMatrix(fgQ.Row, 7) = "D" Then
            ' An unfilled date mask for the lower bound becomes S_MIN_DATE. An unfilled upper
            ' bound then takes the lower bound's value, so the range collapses to a single point.
            If VB.Trim(obj_Shared.EMPTY_DATEMASK) = VB.Trim(sEadr) Then sEadr = mdlConst.S_MIN_DATE
            If VB.Trim(obj_Shared.EMPTY_DATEMASK) = VB.Trim(sBadr) Then sBadr = sEadr
        ElseIf fgQ.TextMatrix(fgQ.Row, 7) = "T" Then
            If VB.Trim(obj_Shared.EMPTY_TIMEMASK) = VB.Trim(sEadr) Then sEadr = VB.Mid(obj_Shared.S_MIN_TIME, 1, 5)
            If VB.Trim(obj_Shared.EMPTY_TIMEMASK) = VB.Trim(sBadr) Then sBadr = sEadr
        ElseIf Utils.IsEmptyString(sBadr) Then
            sBadr = sEadr
        End If

        'set COND_1, COND_2
        'format output, put in FlexGrid and put in database
        sSQL = "Update ZAPRDATA Set ZNAKZAPROS = '" & sRelation & sRelationEnd & "', COND_1 = " & CStr(IIf(sEadr = Nothing, "NULL ", "? ")) & ", COND_2 = " & CStr(IIf(sBadr = Nothing, "NULL ", "? ")) & sWhere
        ' Parameters are added only for bounds that are not NULL, in COND_1 then COND_2 order, so
        ' they line up with the "?" marks built above.
        If sEadr <> Nothing Then lstCond.Add(sEadr)
        If sBadr <> Nothing Then lstCond.Add(sBadr)
        OleDbHelper.ExecuteNonQuery(obj_Shared.ConnectionString, CommandType.Text, sSQL, ZaprParams(lstCond.ToArray()))

        ' When both bounds are empty, both columns are set to NULL and the value cell is cleared.
        If sEadr = Nothing And sBadr = Nothing Then
            fgQ.TextMatrix(fgQ.Row, 6) = Nothing
        Else
            Select Case sRelation & sRelationEnd
                Case "[]"
                    fgQ.TextMatrix(fgQ.Row, 6) = ">= " & sEadr & " .И. <= " & sBadr

                Case "()"
                    fgQ.TextMatrix(fgQ.Row, 6) = "> " & sEadr & " .И. < " & sBadr

                Case "(]"
                    fgQ.TextMatrix(fgQ.Row, 6) = "> " & sEadr & " .И. <= " & sBadr

                Case "[)"
                    fgQ.TextMatrix(fgQ.Row, 6) = ">= " & sEadr & " .И. < " & sBadr

            End Select
        End If

        ' Closes the range panel once the data is saved.
        CloseDouble(True)

    End Sub

    ''' <summary>
    ''' Sets bold text in columns 2 to 4 of the current row. Afterwards fgQ.Col is left at 4, so
    ''' callers relying on the previous column must restore it.
    ''' </summary>
    Private Sub MakeBoldFont()

        For i = 2 To 4
            fgQ.Col = i
            fgQ.CellFontBold = True
            fgQ.CellFontWidth = 4
        Next i
    End Sub

    ''' <summary>
    ''' Starts an edit on the current grid cell. Hidden rows, which have zero height, are ignored,
    ''' and an open range panel is closed first.
    ''' </summary>
    Public Sub MSHFlexGridEdit(ByRef MSHFlexGrid As AxMSHierarchicalFlexGridLib.AxMSHFlexGrid, ByRef Edt As System.Windows.Forms.MaskedTextBox, ByRef KeyAscii As System.Windows.Forms.Keys)

        Dim sSQL As String

        If fgQ.RowHeight(fgQ.Row) = 0 Then Exit Sub

        If fmDouble.Visible Then
            CloseDouble(True)
        End If

        Try

            If fgQ.Col = 4 Then 'Знаки отношений
                ' A second activation while the sign combo is open just closes the combo.
                If cboEdit.Visible Then
                    cboEdit.Visible = False
                    fgQ.Focus()
                    Exit Sub
                End If

                If KeyAscii = Keys.Escape Or Not FillCombo() Then 'ESC - отменяем ввод
                    fgQ.Focus()
                    Exit Sub
                End If

                If txtEdit.Visible Then txtEdit.Visible = False

                ' Control keys and space open the combo showing the current sign, or "=" when the
                ' cell is empty. m_bInitInProgram is raised around this programmatic text change.
                If KeyAscii > 0 And KeyAscii <= Asc(" ") Then
                    m_bInitInProgram = True
                    cboEdit.Tag = fgQ.TextMatrix(MSHFlexGrid.Row, 4)
                    cboEdit.Text = IIf(Utils.IsEmptyString(cboEdit.Tag), "=", cboEdit.Tag)
                    m_bInitInProgram = False
                Else
                    Try
                        ' A printable key starts the combo with that character, and "[" expands to
                        ' "[]". Key codes that Chr rejects are ignored.
                        If Chr(KeyAscii) = "[" Then
                            cboEdit.Text = "[]"
                        Else
                            cboEdit.Text = Chr(KeyAscii)
                        End If
                    Catch
                    End Try
                End If

                ' Marks the edit as pending and records its cell for the commit routines.
                cboEdit.Visible = True
                editX.sCod = Nothing
                editX.bEditNotComplete = True
                editX.lCol = fgQ.Col
                editX.lRow = fgQ.Row
                cboEdit.Focus()
                ' The drop-down list opens once cboEdit has focus (Mono's SendKeys casts the X focus
                ' window to a form, so no Alt+Down is sent).
                cboEdit.DroppedDown = True

            ElseIf fgQ.Col = 2 Then 'Кнопка отношения
                ' A relation can be picked only when the batch count reported by BatchRowOper
                ' exceeds 1.
                If BatchRowOper(OPERTYPE_COUNT, 0, Nothing) > 1 Then
                    SelectRelation()
                    Exit Sub
                End If

            ElseIf fgQ.Col = 3 Then 'Флажок отрицания
                If KeyAscii = Keys.Enter Then
                    Call cmdNot_Click(cmdNot, New System.EventArgs())

                    Exit Sub
                End If
            ElseIf fgQ.Col = 5 Then
                If fgQ.TextMatrix(fgQ.Row, COL_CLASS) <> Nothing Then
                    ' When the classifier column equals column 8, the field is its own classifier
                    ' and this cell cannot be toggled.
                    If fgQ.TextMatrix(fgQ.Row, COL_CLASS) = fgQ.TextMatrix(fgQ.Row, 8) Then
                        MsgBox("В это поле можно вводить только расшифровку!", MsgBoxStyle.Information)
                        fgQ.Focus()
                        Exit Sub
                    Else 'код входного параметра задания
                        ' Toggles the "K" mark and stores it as FL_COD 1 or 0. The line's bounds
                        ' are then cleared with ZOneLineClear(True).
                        fgQ.Text = IIf(fgQ.Text = "K", Nothing, "K")
                        sSQL = "UPDATE ZAPRDATA SET FL_COD = " & CStr(IIf(fgQ.Text = "K", "1", "0")) & " WHERE (COD_GROUP = ?) AND (NUMZAP = 1) AND (CODINSP = ?) AND (BASE_ALIAS = ?) AND (NAME_FIELD = ?) AND (NPPZAPR = ?) "
                        OleDbHelper.ExecuteNonQuery(obj_Shared.ConnectionString, CommandType.Text, sSQL, ZaprParams())
                        Call ZOneLineClear(True)
                    End If
                Else
                    MsgBox("Это поле без классификатора!", MsgBoxStyle.Information)
                    fgQ.Focus()
                    Exit Sub
                End If

            ElseIf fgQ.Col = 6 Then 'Значение
                If cboEdit.Visible Then cboEdit.Visible = False

                ' Column widths are recalculated before the value editor is positioned over the
                ' cell.
                CheckColWidth()

                fgQ_EnterCell(fgQ, New System.EventArgs())
                EditExpr(KeyAscii, Edt)


            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Recalculates column widths in twips and sizes the value list view to match column 6.
    ''' </summary>
    Private Sub CheckColWidth()
        Dim lColWidth As Int32

        fgQ.ColWidth(0) = 0

        ' Hides column 0 and every column from 5 on. Column 5 is then given the scroll-bar width
        ' again.
        For i = 5 To fgQ.Cols - 1
            fgQ.ColWidth(i) = 0
        Next

        fgQ.ColWidth(5) = m_lWidthHScroll

        ' The negation and relation columns take up width only when lNotCounter or lRelCounter is
        ' nonzero.
        If lNotCounter = 0 Then
            fgQ.ColWidth(3) = 0
            fgQ.ColWidth(4) = WIDTH_SIGN
        Else
            fgQ.ColWidth(3) = WIDTH_NOT
            fgQ.ColWidth(4) = 915
        End If

        If lRelCounter = 0 Then
            fgQ.ColWidth(2) = 0
        Else
            fgQ.ColWidth(2) = WIDTH_REL
        End If

        ' Column 6 gets whatever grid width is left after columns 1 to 5, the scroll bar and a
        ' 100-twip margin.
        lColWidth = SP.PixelsToTwipsX(fgQ.Width) - (fgQ.ColWidth(1) + fgQ.ColWidth(2) + fgQ.ColWidth(3) + fgQ.ColWidth(4) + fgQ.ColWidth(5) + m_lWidthHScroll + 100)

        ' If the remaining width is under WIDTH_SIGN, columns 1 and 6 split the space between
        ' them. For example, a column 1 of 2000 with 400 left gives both columns 1200. The
        ' horizontal scroll position is then set to match.
        If lColWidth < CInt(WIDTH_SIGN) Then
            lColWidth = (fgQ.ColWidth(1) + lColWidth) / 2

            fgQ.ColWidth(1) = lColWidth
            fgQ.ColWidth(6) = lColWidth
            HScroll1.Value = fgQ.ColWidth(1) / (SP.PixelsToTwipsX(fgQ.Width) / (HScroll1.Maximum - HScroll1.LargeChange + 1))
        Else
            fgQ.ColWidth(6) = lColWidth
        End If

        ' List column 1 fills the value width left after list columns 0 and 3, with WIDTH_SIGN as
        ' its minimum.
        lColWidth = SP.TwipsToPixelsX(fgQ.ColWidth(6)) - lvwList.Columns.Item(0).Width - lvwList.Columns.Item(3).Width
        lvwList.Columns.Item(1).Width = CInt(IIf(lColWidth < SP.TwipsToPixelsX(WIDTH_SIGN), SP.TwipsToPixelsX(WIDTH_SIGN), lColWidth))
        ' Moves the list under the current cell, 8 twips left of the cell edge.
        lvwList.Left = SP.TwipsToPixelsX(SP.PixelsToTwipsX(fgQ.Left) + fgQ.CellLeft - 8)
        lvwList.Width = SP.TwipsToPixelsX(fgQ.CellWidth + m_lWidthHScroll + 100)
    End Sub

    'параметры запроса к ZAPRDATA: сначала значения SET, затем условия WHERE по текущей строке сетки
    Private Function ZaprParams(ByVal ParamArray aSetValues() As Object) As OleDbParameter()
        ' OleDb matches parameters by position, so the "@pN" names are labels only. For example,
        ' ZaprParams("[]") yields six parameters: "[]", the group, the user, column 8, column 9
        ' and the query number.
        Dim lstParams As New List(Of OleDbParameter)
        Dim lstValues As New List(Of Object)(aSetValues)

        ' These five values fill the WHERE placeholders in order: COD_GROUP, CODINSP, BASE_ALIAS,
        ' NAME_FIELD, NPPZAPR.
        lstValues.AddRange(New Object() {m_sGroupName, m_sUser, fgQ.TextMatrix(fgQ.Row, 8), fgQ.TextMatrix(fgQ.Row, 9), fgQ.TextMatrix(fgQ.Row, COL_NPP)})
        For Each oValue As Object In lstValues
            ' Nothing values are sent as empty strings. For a real NULL, the SQL text must contain
            ' NULL and the value must be left out.
            lstParams.Add(New OleDbParameter("@p" & lstParams.Count, If(oValue, String.Empty)))
        Next

        Return lstParams.ToArray()
    End Function

End Class
