' Handles in-place editing of search conditions in the fgQ grid. Key handlers for the masked and
' combo editors commit through OneLineSQL and OneLineSQLCb and then hand focus back to the grid or
' move it one row up or down. FillCombo and MakeColumns prepare the operator combo and the columns
' of the hint list. lvwList mouse and key handlers copy a picked value into txtEdit or into the
' two-bound frame. OpenDouble loads a stored range into fmDouble's txtMore and txtLess, and the
' txtLess handlers validate those bounds. Column 7 of the current fgQ row holds the field type
' letter that most branches test.
Imports System.Data.OleDb
Partial Public Class frmSearch
    Inherits System.Windows.Forms.Form

    'Two new signs  ("# Empty", "not empty"), i use two simbols "=" and "#" because in masked control it is impossible to
    'enter symbol "=" (it is reserved symbol)

    'UPGRADE_NOTE: Declaration of 'm_sGroupName' was changed from Private to Public. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'

    Public Sub EditKeyCode(ByRef MSHFlexGrid As AxMSHierarchicalFlexGridLib.AxMSHFlexGrid, ByRef Edt As MaskedTextBox, ByRef KeyCode As System.Windows.Forms.Keys, ByRef Shift As Short)
        ' Only used by the separator branch: the field's definition row, looked up so its
        ' FIELD_DEC decimal count can be read.
        Dim adoRS As DataRow

        Select Case KeyCode
            ' Keys.OemPeriod, Keys.Decimal and 188 (Keys.Oemcomma) all count as a decimal
            ' separator key, so both "." and "," trigger realignment whatever the keyboard layout.
            Case System.Windows.Forms.Keys.OemPeriod, System.Windows.Forms.Keys.Decimal, 188 '190, 110, 188 - ",", "."
                ''transform "." to current separator from system or regional options
                If adoPrimaryRS.Tables(0).Rows.Count > 0 Then
                    ' The key is the base alias in column 8 concatenated with the field name in
                    ' column 9, plus the constant 1; both parts must match the table's primary key
                    ' for Find to return a row.
                    adoRS = adoPrimaryRS.Tables(0).Rows.Find(New Object() {CStr(fgQ.get_TextMatrix(fgQ.Row, 8) & fgQ.get_TextMatrix(fgQ.Row, 9)), 1})
                    If adoRS Is Nothing Then
                        MsgBox("Неожиданная ошибка.Сохраните заново список полей.")
                    Else
                        ' A null FIELD_DEC counts as 0, so integer fields keep their text
                        ' unchanged and only fields with decimals are realigned to the mask's
                        ' separator.
                        If CInt(IIf(IsDBNull(adoRS("FIELD_DEC")), 0, adoRS("FIELD_DEC"))) > 0 Then MaskEdBoxToDot(Edt)
                    End If
                End If
            Case System.Windows.Forms.Keys.Escape
                ' Escape ignores OneLineSQL's result and always returns focus to the grid.
                OneLineSQL(Edt, KeyCode)
                MSHFlexGrid.Focus()
            Case System.Windows.Forms.Keys.Enter
                ' A False result means the value was rejected, so the editor keeps focus and
                ' nothing is hidden or moved.
                If Not OneLineSQL(Edt, KeyCode) Then
                    Edt.Focus()
                    Exit Sub
                Else
                    'UPGRADE_WARNING: Couldn't resolve default property of object fgQ.Col. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                    If fgQ.Col = 6 Then ListViewHide(Edt, False)
                    ' For column 6, ListViewHide is called with False so it does not pull focus
                    ' back into the editor that is being hidden here.
                    Edt.Visible = False
                    MSHFlexGrid.Focus()
                End If
            Case System.Windows.Forms.Keys.Up
                If Not OneLineSQL(Edt, KeyCode) Then
                    Edt.Focus()
                    Exit Sub
                Else
                    'UPGRADE_WARNING: Couldn't resolve default property of object fgQ.Col. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                    If fgQ.Col = 6 Then ListViewHide(Edt, False)
                    Edt.Visible = False
                    MSHFlexGrid.Focus()
                    ' DoEvents lets the pending hide and focus change be processed before the row
                    ' index is changed.
                    System.Windows.Forms.Application.DoEvents()
                    'UPGRADE_WARNING: Couldn't resolve default property of object MSHFlexGrid.Row. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                    'UPGRADE_WARNING: Couldn't resolve default property of object MSHFlexGrid.FixedRows. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                    If MSHFlexGrid.Row > MSHFlexGrid.FixedRows Then
                        'UPGRADE_WARNING: Couldn't resolve default property of object MSHFlexGrid.Row. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                        MSHFlexGrid.Row = MSHFlexGrid.Row - 1
                        ' LeaveCell and EnterCell are called directly so the per-cell handling
                        ' runs for the new row; with FixedRows = 1, Row 1 stays put and Row 3
                        ' becomes Row 2.
                        Me.fgQ_LeaveCell(fgQ, New System.EventArgs())
                        Me.fgQ_EnterCell(fgQ, New System.EventArgs())
                    End If
                End If
            Case System.Windows.Forms.Keys.Down
                ' Shift arrives in the VB6 bit layout (Shift = 1, Ctrl = 2, Alt = 4), so Alt+Down
                ' opens the value list through cmdTempCombo instead of moving down a row.
                If CBool(Shift And VB6_ShiftConstants.AltMask) Then
                    cmdTempCombo_Click(cmdTempCombo, New System.EventArgs())
                Else
                    If Not OneLineSQL(Edt, KeyCode) Then
                        Edt.Focus()
                        Exit Sub
                    Else
                        'UPGRADE_WARNING: Couldn't resolve default property of object fgQ.Col. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                        If fgQ.Col = 6 Then ListViewHide(Edt, False)
                        Edt.Visible = False
                        MSHFlexGrid.Focus()
                        System.Windows.Forms.Application.DoEvents()
                        'UPGRADE_WARNING: Couldn't resolve default property of object MSHFlexGrid.Row. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                        'UPGRADE_WARNING: Couldn't resolve default property of object MSHFlexGrid.Rows. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                        If MSHFlexGrid.Row < MSHFlexGrid.Rows - 1 Then
                            'UPGRADE_WARNING: Couldn't resolve default property of object MSHFlexGrid.Row. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                            MSHFlexGrid.Row = MSHFlexGrid.Row + 1
                            ' Moves down only while a row remains below: with Rows = 5 the last
                            ' index is 4, so Row 4 stays and Row 3 becomes 4.
                            Me.fgQ_LeaveCell(fgQ, New System.EventArgs())
                            Me.fgQ_EnterCell(fgQ, New System.EventArgs())
                        End If
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Combo box counterpart of EditKeyCode; it handles only Escape and Enter, and Enter commits
    ''' through OneLineSQLCb before the combo is hidden.
    ''' </summary>
    Public Sub EditKeyCodeCb(ByRef MSHFlexGrid As AxMSHierarchicalFlexGridLib.AxMSHFlexGrid, ByRef Edt As System.Windows.Forms.ComboBox, ByRef KeyCode As System.Windows.Forms.Keys, ByRef Shift As Short)
        Select Case KeyCode
            Case System.Windows.Forms.Keys.Escape
                OneLineSQLCb(Edt, KeyCode)
                MSHFlexGrid.Focus()
            Case System.Windows.Forms.Keys.Enter
                If Not OneLineSQLCb(Edt, KeyCode) Then
                    Edt.Focus()
                    Exit Sub
                Else
                    'UPGRADE_WARNING: Couldn't resolve default property of object fgQ.Col. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                    If fgQ.Col = 6 Then ListViewHideCb(Edt, False)
                    Edt.Visible = False
                    MSHFlexGrid.Focus()
                End If
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Shifts the typed digits so their decimal separator sits where the mask has its separator.
    ''' With an 8-character mask whose separator is at position 6 and text "12" plus separator
    ''' (spaces removed, separator at 3), the text is written from position 6 - 3 + 1 = 4, giving "
    ''' 12" followed by the separator and two spaces.
    ''' </summary>
    Private Sub MaskEdBoxToDot(ByRef MaskEdBox1 As MaskedTextBox) ''transform "." to current separator from system or regional options
        Dim nSystemDec As Integer
        Dim nSourceDec As Integer
        Dim sDec As String
        Dim sSwap As String
        Dim sEx As String
        sDec = Utils.NumberDecimalSeparator
        nSystemDec = InStr(1, MaskEdBox1.Mask, sDec)
        ' Empty mask positions appear as spaces in Text, so they are removed before the separator
        ' position is measured.
        sSwap = Replace(MaskEdBox1.Text, " ", Nothing)
        nSourceDec = InStr(1, sSwap, sDec)
        sEx = Space(Len(MaskEdBox1.Mask))
        Mid(sEx, nSystemDec - nSourceDec + 1) = sSwap
        MaskEdBox1.Text = sEx
        ' InStr is 1-based while SelectionStart is 0-based, so using the separator's 1-based
        ' position puts the caret just after the separator, ready for the fractional digits.
        MaskEdBox1.SelectionStart = nSystemDec
    End Sub

    ''' <summary>
    ''' Fills cboEdit with the comparison operators allowed for the current row's field type and
    ''' lays the combo over the current cell; returns False for an unknown type, after showing a
    ''' message.
    ''' </summary>
    Public Function FillCombo() As Boolean
        Dim sList(1)() As String
        Dim lRow As Integer

        cboEdit.Items.Clear()
        ' Заполним значения принадлежности
        If fgQ.get_TextMatrix(fgQ.Row, 7) = "C" Then
            ' Character fields of class CL_INSP get only equality and inequality; other character
            ' fields get the full set, including the "[]" range and the empty and not-empty signs.
            If fgQ.get_TextMatrix(fgQ.Row, COL_CLASS) = "CL_INSP" Then
                sList(0) = New String() {"=", "<>"}
                sList(1) = New String() {"=", "<>"}
            Else
                sList(0) = New String() {"=", "<>", "<=", ">=", "<", ">", "[]", EMPTY_SIGN, NOT_EMPTY_SIGN}
                sList(1) = New String() {"=", "<>", "<=", ">=", "<", ">", "[]", EMPTY_SIGN, NOT_EMPTY_SIGN}
            End If
        ElseIf fgQ.get_TextMatrix(fgQ.Row, 7) = "M" Then
            sList(0) = New String() {"=", "<>", EMPTY_SIGN, NOT_EMPTY_SIGN}
            sList(1) = New String() {"=", "<>", EMPTY_SIGN, NOT_EMPTY_SIGN}

        ElseIf InStr(1, "D_N_$_T", fgQ.get_TextMatrix(fgQ.Row, 7)) > 0 Then
            sList(0) = New String() {"=", "<>", "<=", ">=", "<", ">", "[]", EMPTY_SIGN, NOT_EMPTY_SIGN}
            sList(1) = New String() {"=", "<>", "<=", ">=", "<", ">", "[]", EMPTY_SIGN, NOT_EMPTY_SIGN}
        ElseIf fgQ.get_TextMatrix(fgQ.Row, 7) = "L" Then
            sList(0) = New String() {"=", "<>"}
            sList(1) = New String() {"=", "<>"}
        Else
            MsgBox("Неизвестный тип поля " & fgQ.get_TextMatrix(fgQ.Row, 7), MsgBoxStyle.OkOnly, "Неожиданная ошибка")
            FillCombo = False
            Exit Function
        End If
        ' Only sList(1) is added; each branch fills it with the same operators as sList(0).
        For lRow = 0 To UBound(sList(1))
            cboEdit.Items.Add(sList(1)(lRow))
        Next
        'place here
        cboEdit.SetBounds(SP.TwipsToPixelsX(SP.PixelsToTwipsX(fgQ.Left) + CInt(fgQ.CellLeft) - 8), SP.TwipsToPixelsY(SP.PixelsToTwipsY(fgQ.Top) + CInt(fgQ.CellTop) - 8), SP.TwipsToPixelsX(CInt(fgQ.CellWidth)), 0, BoundsSpecified.X Or BoundsSpecified.Y Or BoundsSpecified.Width)
        FillCombo = True
    End Function

    ''' <summary>
    ''' Rebuilds the hint list columns for tab index lTab, with widths given in twips and converted
    ''' to pixels; zero-width columns stay hidden. Any lTab other than 0 to 2 leaves lvwList with no
    ''' columns.
    ''' </summary>
    Private Sub MakeColumns(ByRef lTab As Integer)

        ''this procedure  makes columns in listview(2 columns) just for showing hint for edit
        ''21.11.2000

        lvwList.Columns.Clear()
        If lTab = 0 Then       'Значения
            lvwList.Columns.Add("", "Код", CInt(SP.TwipsToPixelsX(1245)))
            lvwList.Columns.Add("", "Значение", CInt(SP.TwipsToPixelsX(0)))
            lvwList.Columns.Add("", "COD", CInt(SP.TwipsToPixelsX(0)))
            lvwList.Columns.Add("", "В/C", CInt(SP.TwipsToPixelsX(1245)))
        ElseIf lTab = 1 Then            'установка полей
            lvwList.Columns.Add("", "     Таблица", CInt(SP.TwipsToPixelsX(3000)))
            lvwList.Columns.Add("", "Наименование поля", CInt(SP.TwipsToPixelsX(0)))
        ElseIf lTab = 2 Then         'ввод значений
            lvwList.Columns.Add("", "N", CInt(SP.TwipsToPixelsX(300)))
            ' The name column takes the list width less the 300 twips of the number column;
            ' lvwFields similarly leaves 330 twips spare beside its visible column.
            lvwList.Columns.Add("", "Наименование поля", CInt(SP.TwipsToPixelsX(CDbl(SP.PixelsToTwipsX(lvwList.Width)) - 300)))
            lvwFields.Columns.Clear()
            lvwFields.Columns.Add("", "Код", CInt(SP.TwipsToPixelsX(0)))
            lvwFields.Columns.Add("", "     Таблица", CInt(SP.TwipsToPixelsX(0)))
            lvwFields.Columns.Add("", "Наименование поля", CInt(SP.TwipsToPixelsX(CDbl(SP.PixelsToTwipsX(lvwFields.Width)) - 330)))
        End If
    End Sub

    Private Sub lvwList_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lvwList.MouseUp

        ' Dividing by &H100000 maps MouseButtons.Left, Right and Middle to the VB6 values 1, 2 and
        ' 4; the division by &H10000 below maps Shift, Ctrl and Alt to 1, 2 and 4 in the same way.
        Dim Button As Short = CShort(eventArgs.Button \ &H100000)
        Dim Shift As Short = CShort(System.Windows.Forms.Control.ModifierKeys \ &H10000)
        Dim X As Single = eventArgs.X
        Dim Y As Single = eventArgs.Y
        Select Case SSTab1.SelectedIndex
            Case 0 'Значения

                ' While the two-bound frame is open, a clicked value goes to whichever bound
                ' InputInFrame targets; otherwise it is copied into txtEdit.
                If fmDouble.Visible Then
                    ''fill and close
                    Dim oLWI As ListViewItem = lvwList.GetItemAt(CInt(X), CInt(Y))
                    ' Clicking empty space returns Nothing from GetItemAt, so the click is
                    ' ignored.
                    If Not oLWI Is Nothing Then InputInFrame((oLWI.Text))
                Else
                    txtEdit.Enabled = True
                    txtEdit.Visible = True
                    Dim oLWI As ListViewItem = lvwList.GetItemAt(CInt(X), CInt(Y))
                    If Not oLWI Is Nothing Then
                        FromViewToEdit((oLWI), txtEdit)
                        ListViewHide(txtEdit, True)
                        ' For logical fields, picking a value commits it at once by handing Enter
                        ' to the editor (Mono's SendKeys casts the X focus window to a form).
                        If fgQ.get_TextMatrix(fgQ.Row, 7) = "L" Then
                            'logic change and escape from list
                            txtEdit_KeyDown(txtEdit, New KeyEventArgs(Keys.Enter))
                        End If
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Re-enables the editor, hides the hint list and clears its tooltip; focus goes back to the
    ''' editor unless the caller passes False because it is moving focus elsewhere.
    ''' </summary>
    Private Sub ListViewHide(ByRef txtX As MaskedTextBox, Optional ByRef bFocusOnTextBox As Boolean = True)
        txtX.Enabled = True
        lvwList.Visible = False
        ToolTip1.SetToolTip(lvwList, Nothing)
        If bFocusOnTextBox Then txtX.Focus()
    End Sub

    ''' <summary>
    ''' Same as ListViewHide but for a ComboBox editor.
    ''' </summary>
    Private Sub ListViewHideCb(ByRef txtX As System.Windows.Forms.ComboBox, Optional ByRef bFocusOnTextBox As Boolean = True)
        txtX.Enabled = True
        lvwList.Visible = False
        ToolTip1.SetToolTip(lvwList, Nothing)
        If bFocusOnTextBox Then txtX.Focus()
    End Sub

    Private Sub lvwList_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles lvwList.KeyPress

        ' Keys.Escape and Keys.Enter equal the ASCII codes 27 and 13, so they can be compared with
        ' the typed character directly.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        Select Case SSTab1.SelectedIndex
            Case 0 'Значения

                Select Case KeyAscii
                    Case System.Windows.Forms.Keys.Escape
                        If fmDouble.Visible Then
                            ' Tells the two bounds apart by position: if cmdTempCombo is level
                            ' with txtMore (frame top plus txtMore top, in twips), focus returns
                            ' to txtMore, otherwise to txtLess.
                            If SP.PixelsToTwipsY(cmdTempCombo.Top) = SP.PixelsToTwipsY(fmDouble.Top) + SP.PixelsToTwipsY(txtMore.Top) Then
                                ListViewHide(txtMore, True)
                            Else
                                ListViewHide(txtLess, True)
                            End If
                        Else
                            ListViewHide(txtEdit, True)
                        End If
                    Case System.Windows.Forms.Keys.Enter
                        ' Enter with no focused item does nothing.
                        If lvwList.FocusedItem Is Nothing Then Exit Select
                        If fmDouble.Visible Then
                            InputInFrame((lvwList.FocusedItem.Text))
                        Else
                            FromViewToEdit((lvwList.FocusedItem), txtEdit)
                            ListViewHide(txtEdit, True)
                            If fgQ.get_TextMatrix(fgQ.Row, 7) = "L" Then
                                'logic change and escape from list
                                txtEdit_KeyDown(txtEdit, New KeyEventArgs(Keys.Enter))
                            End If
                        End If
                End Select
        End Select
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Linearly scans oDataView for the first row whose sNameField text equals sCodValue. The match
    ''' index is also used as the lvwList item index, so the list is assumed to follow the view's
    ''' order. The result is True on a match even when the index is beyond the list's items and
    ''' nothing can be selected.
    ''' </summary>
    Private Function DoFind(ByRef sCodValue As String, ByRef sNameField As String, ByRef oDataView As DataView) As Boolean
        'UPGRADE_WARNING: Couldn't resolve default property of object oDataView.Count. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        Dim nCount As Integer = oDataView.Count
        Dim bFind As Boolean
        Dim lIndex As Integer
        For lIndex = 0 To nCount - 1
            'UPGRADE_WARNING: Couldn't resolve default property of object oDataView().Item(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
            If oDataView.Item(lIndex).Item(sNameField).ToString = sCodValue Then
                bFind = True
                Exit For
            End If
        Next lIndex
        If bFind Then
            If lIndex < lvwList.Items.Count Then
                lvwList.Items(lIndex).EnsureVisible()
                lvwList.Items(lIndex).Selected = True
                lvwList.Items(lIndex).Focused = True
            End If
            DoFind = True
        Else
            DoFind = False
        End If
    End Function

    ''' <summary>
    ''' Selects columns 0 to 3 and sorts the grid rows ascending, using those columns as the sort
    ''' key from left to right.
    ''' </summary>
    Public Sub DoSort()

        fgQ.Col = 0
        fgQ.ColSel = 3
        fgQ.Sort = CShort(MSHierarchicalFlexGridLib.SortSettings.flexSortGenericAscending)

    End Sub

    ''' <summary>
    ''' Opens the two-bound frame for the current row. It reads the stored range of the user's first
    ''' query, fills the operators and both bounds, and positions fmDouble so txtMore lines up with
    ''' the grid cell. The grid tabs stay disabled while the frame is shown.
    ''' </summary>
    Private Sub OpenDouble()
        Dim adoRs As DataSet = Nothing

        Dim sSQL As String = ""
        Dim nHeightFree As Integer

        sSQL = "SELECT ZNAKZAPROS, COND_1, COND_2 FROM ZAPRDATA WHERE (COD_GROUP = ?) AND (NUMZAP = 1) AND (CODINSP = ?) AND (BASE_ALIAS = ?) AND (NAME_FIELD = ?) AND (NPPZAPR = ?) "
        Utils.CloseRS(adoRs)
        ' OLE DB binds "?" placeholders by position, so the parameters must stay in the same order
        ' as in the WHERE clause; their names are not used for matching. Null group and user names
        ' are sent as empty strings.
        adoRs = OleDbHelper.ExecuteDataset(obj_Shared.ConnectionString, CommandType.Text, sSQL, New OleDbParameter() { _
            New OleDbParameter("COD_GROUP", CObj(If(m_sGroupName, ""))), _
            New OleDbParameter("CODINSP", CObj(If(m_sUser, ""))), _
            New OleDbParameter("BASE_ALIAS", CObj(fgQ.get_TextMatrix(fgQ.Row, 8))), _
            New OleDbParameter("NAME_FIELD", CObj(fgQ.get_TextMatrix(fgQ.Row, 9))), _
            New OleDbParameter("NPPZAPR", CObj(CInt(Val(fgQ.get_TextMatrix(fgQ.Row, COL_NPP)))))})
        ' A leading "[" marks an inclusive lower bound and a trailing "]" an inclusive upper
        ' bound; for example "[]" gives ">=" and "<=", while a value without brackets gives ">"
        ' and "<".
        If Strings.Left(adoRs.Tables(0).Rows.Item(0)("ZNAKZAPROS").ToString, 1) = "[" Then
            cmbMore.Text = ">="
        Else
            cmbMore.Text = ">"
        End If
        If Strings.Right(adoRs.Tables(0).Rows.Item(0)("ZNAKZAPROS").ToString, 1) = "]" Then
            cmbLess.Text = "<="
        Else
            cmbLess.Text = "<"
        End If

        ' COND_1 is the lower bound (txtMore) and COND_2 the upper bound (txtLess).
        PrepareEdit(txtMore, adoRs.Tables(0).Rows.Item(0)("COND_1").ToString)
        PrepareEdit(txtLess, adoRs.Tables(0).Rows.Item(0)("COND_2").ToString)

        fmDouble.Text = fgQ.get_TextMatrix(fgQ.Row, 1)
        ' Both bound boxes stretch from the cell's left edge to the grid's right edge, less the
        ' scroll bar width.
        txtLess.Width = SP.TwipsToPixelsX(SP.PixelsToTwipsX(fgQ.Width) - CInt(fgQ.CellLeft) - m_lWidthHScroll)
        txtMore.Width = SP.TwipsToPixelsX(SP.PixelsToTwipsX(fgQ.Width) - CInt(fgQ.CellLeft) - m_lWidthHScroll)

        'Расположим поле ввода по строке
        'заданное расположение
        nHeightFree = CInt(SP.PixelsToTwipsY(fgQ.Top) + fgQ.CellTop - SP.PixelsToTwipsY(txtMore.Top))
        'если не влезет вверху, то попробуем прижать к верху сетки
        If nHeightFree < SP.PixelsToTwipsY(fgQ.Top) Then
            fmDouble.Top = fgQ.Top
            'Если не влезет внизу, то попробуем прижать к низу сетке
        ElseIf nHeightFree + SP.PixelsToTwipsY(fmDouble.Height) > SP.PixelsToTwipsY(fgQ.Top) + SP.PixelsToTwipsY(fgQ.Height) Then
            fmDouble.Top = SP.TwipsToPixelsY(SP.PixelsToTwipsY(fgQ.Top) + SP.PixelsToTwipsY(fgQ.Height) - SP.PixelsToTwipsY(fmDouble.Height))
        Else
            fmDouble.Top = SP.TwipsToPixelsY(nHeightFree)
        End If
        ' The 8-twip offset matches the one FillCombo uses, so txtMore's left edge lines up with
        ' the cell as the combo does.
        fmDouble.Left = SP.TwipsToPixelsX(SP.PixelsToTwipsX(fgQ.Left) + CInt(fgQ.CellLeft) - 8 - SP.PixelsToTwipsX(txtMore.Left))
        fmDouble.Width = SP.TwipsToPixelsX(SP.PixelsToTwipsX(txtMore.Left) + SP.PixelsToTwipsX(txtMore.Width) + m_lWidthHScroll)
        ' Both buttons sit 8 twips above the frame's bottom edge, with cmdFmSave's height used for
        ' both.
        cmdFmHide.Top = SP.TwipsToPixelsY(SP.PixelsToTwipsY(fmDouble.Height) - SP.PixelsToTwipsY(cmdFmSave.Height) - 8)
        cmdFmSave.Top = SP.TwipsToPixelsY(SP.PixelsToTwipsY(fmDouble.Height) - SP.PixelsToTwipsY(cmdFmSave.Height) - 8)
        fmDouble.Visible = True
        SSTab1.Enabled = False
        txtMore.Focus()
        ' PrepareEdit has put the caret at the start of the lower bound; no Ctrl+Home is sent.
        Utils.CloseRS(adoRs)
    End Sub

    Private Sub cmbLess_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cmbLess.KeyPress

        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        ' Escape typed in either operator combo closes the frame through CloseDouble(True);
        ' cmbMore below does the same.
        If KeyAscii = System.Windows.Forms.Keys.Escape Then CloseDouble(True)

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub cmbMore_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cmbMore.KeyPress

        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = System.Windows.Forms.Keys.Escape Then CloseDouble(True)

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txtEdit_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEdit.Leave

        ' The edit is committed only when focus leaves for a control outside the editing set.
        ' Moving to cmdAddLine, cmdTempCombo, txtEdit itself or the value list on tab 0 keeps the
        ' edit open, so opening the list does not end the edit.
        If Not (Me.ActiveControl.Name = "cmdAddLine" Or Me.ActiveControl.Name = "txtEdit" Or (Me.ActiveControl.Name = "lvwList" And SSTab1.SelectedIndex = 0) Or Me.ActiveControl.Name = "cmdTempCombo") Then
            CompleteEdit(txtEdit)
        End If
    End Sub

    Private Sub txtLess_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLess.Enter

        ' Each range box calls MoveButton when it gains focus; lvwList_KeyPress later picks the
        ' box to refocus from cmdTempCombo's vertical position.
        MoveButton(txtLess)
    End Sub

    Private Sub txtLess_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtLess.KeyDown

        Dim KeyCode As Short = eventArgs.KeyCode
        ' KeyData \ &H10000 turns the Shift, Ctrl and Alt flags into VB6 masks 1, 2 and 4;
        ' Alt+Down gives 4, so the AltMask test below succeeds.
        Dim Shift As Short = CShort(eventArgs.KeyData \ &H10000)
        Dim adoRS As DataRow
        Dim sCB As String

        Select Case eventArgs.KeyCode
            ' Same separator realignment as EditKeyCode, applied to the upper bound.
            Case System.Windows.Forms.Keys.OemPeriod, System.Windows.Forms.Keys.Decimal, 188 '190, 110, 188 - ",", "."
                ''transform "." to current separator from system or regional options
                If adoPrimaryRS.Tables(0).Rows.Count > 0 Then
                    adoRS = adoPrimaryRS.Tables(0).Rows.Find(New Object() {CStr(fgQ.get_TextMatrix(fgQ.Row, 8) & fgQ.get_TextMatrix(fgQ.Row, 9)), 1})
                    If adoRS Is Nothing Then
                        MsgBox("Неожиданная ошибка.Сохраните заново список полей.")
                    Else
                        If CInt(IIf(IsDBNull(adoRS("FIELD_DEC")), 0, adoRS("FIELD_DEC"))) > 0 Then MaskEdBoxToDot(txtLess)
                    End If
                End If
            Case System.Windows.Forms.Keys.Escape
                CloseDouble(True)
            Case System.Windows.Forms.Keys.Down
                If CBool(Shift And VB6_ShiftConstants.AltMask) Then
                    cmdTempCombo_Click(cmdTempCombo, New System.EventArgs())
                End If
            ' Enter validates dates and times before moving focus to the save button; an invalid
            ' value keeps focus in txtLess.
            Case System.Windows.Forms.Keys.Enter
                sCB = txtLess.Text
                If fgQ.get_TextMatrix(fgQ.Row, 7) = "D" Then
                    If Not Utils.IsValidDate(sCB, "D") Then
                        MsgBox("Ошибочная дата !")
                        txtLess.Focus()
                        Exit Sub
                    End If
                ElseIf fgQ.get_TextMatrix(fgQ.Row, 7) = "T" Then
                    If Not Utils.IsValidDate(sCB, "T") Then
                        MsgBox("Ошибочное время !")
                        txtLess.Focus()
                        Exit Sub
                    Else
                        ' Times are kept to their first five characters.
                        sCB = Mid(sCB, 1, 5)
                    End If
                End If
                txtLess.Text = sCB
                cmdFmSave.Focus()
        End Select
    End Sub

    ''' <summary>
    ''' Repeats the Enter checks when focus leaves txtLess; a box still showing only the empty date
    ''' or time mask skips validation, and an invalid value sets e.Cancel so focus stays in the box.
    ''' </summary>
    Private Sub txtLess_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtLess.Validating
        Dim Cancel As Boolean = e.Cancel
        Dim sCb As String

        If fgQ.get_TextMatrix(fgQ.Row, 7) = "D" Then
            If Trim(obj_Shared.EMPTY_DATEMASK) = Trim(txtLess.Text) Then Exit Sub
            sCb = txtLess.Text
            If Not Utils.IsValidDate(sCb, "D") Then
                MsgBox("Ошибочная дата !")
                txtLess.Focus()
                Cancel = True
            Else
                txtLess.Text = sCb
            End If
        ElseIf fgQ.get_TextMatrix(fgQ.Row, 7) = "T" Then
            If Trim(obj_Shared.EMPTY_TIMEMASK) = Trim(txtLess.Text) Then Exit Sub
            sCb = txtLess.Text
            If Not Utils.IsValidDate(sCb, "T") Then
                MsgBox("Ошибочная дата !")
                txtLess.Focus()
                Cancel = True
            Else
                txtLess.Text = Mid(sCb, 1, 5)
            End If
        End If
        e.Cancel = Cancel
    End Sub

    Private Sub txtMore_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMore.Enter
        ' Same focus hook as txtLess_Enter, applied to the lower bound.
        MoveButton(txtMore)
    End Sub

End Class
