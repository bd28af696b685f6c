' Runs a search-setup form with three tabs: the condition grid fgQ (tab 0), a checklist of
' searchable fields (tab 1) and a sort picker with five slots (tab 2). Grid edits and tab loads
' read and write the ZAPRDATA and SORTDATA rows, filtered by m_sGroupName, m_sUser and set number
' 1, through OleDbHelper with positional "?" parameters. Tab switches go through
' SSTabIndexChanged, which first cancels any pending cell edit (editX.bEditNotComplete) and uses
' b_DontProcess to skip the re-entrant switch back to tab 0. Each tab load refills the shared
' adoPrimaryRS and then calls frmFlxPou_Resize to lay out the controls that tab shows.
Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Partial Public Class frmSearch
    Inherits System.Windows.Forms.Form
        ''' <summary>
        ''' Clears every check box in lvwList and returns focus to the list.
        ''' </summary>
        Private Sub cmdUnCheckAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUnCheckAll.Click
            Dim objListItems As ListViewItem

            For Each objListItems In lvwList.Items
                objListItems.Checked = False
            Next

            lvwList.Focus()

        End Sub

        ''' <summary>
        ''' Moves the focused lvwList entry one place up by swapping the Name key and the
        ''' second-column text with the entry above. Each entry's own Text and check state stay
        ''' where they are. Selection and focus follow the moved entry. On the top entry (index 0)
        ''' nothing changes.
        ''' </summary>
        Private Sub cmdUp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUp.Click
            Dim sCod, sCod_old, sName As String

            lvwList.Focus()

            With lvwList
                Dim index As Integer
                index = .FocusedItem.Index

                If index > 0 Then
                    sCod = .Items(index - 1).Name
                    sCod_old = .Items(index).Name
                    sName = .Items(index - 1).SubItems(1).Text

                    ' Both entries get distinct temporary names before the final swap, so at no
                    ' moment do the two entries carry the same Name.
                    .Items(index - 1).Name = "TEMP1"
                    .Items(index).Name = "TEMP2"

                    .Items(index - 1).Name = sCod_old
                    .Items(index).Name = sCod

                    .Items(index - 1).SubItems(1).Text = .Items(index).SubItems(1).Text
                    .Items(index).SubItems(1).Text = sName

                    .Items(index - 1).Selected = True
                    .Items(index - 1).Focused = True
                    .Items(index).Selected = False

                    .Refresh()
                End If

            End With
        End Sub

        ''' <summary>
        ''' Clears all conditions of set 1 for this group and user, both in ZAPRDATA and in the
        ''' grid.
        ''' </summary>
        Private Sub cmdZDelAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdZDelAll.Click
            Dim SQL As String
            Dim WHERE As String
            Dim lRow As Integer

            ' OleDb binds "?" by position, so the parameters below must follow the order
            ' COD_GROUP, then CODINSP. A null group or user is sent as an empty string.
            WHERE = "(COD_GROUP = ?) AND (NUMZAP = 1) AND (CODINSP = ?)"
            SQL = "UPDATE ZAPRDATA SET COND_1 = NULL , COND_2 = NULL, COND_G = NULL WHERE" & WHERE
            OleDbHelper.ExecuteNonQuery(obj_Shared.ConnectionString, CommandType.Text, SQL, _
                New OleDbParameter("@COD_GROUP", If(m_sGroupName, "")), _
                New OleDbParameter("@CODINSP", If(m_sUser, "")))
            ' Turns the '=E' and '#E' sign values back into a plain '=' for the same rows that
            ' were just cleared.
            SQL = "Update ZAPRDATA SET ZNAKZAPROS = '=' WHERE ((ZNAKZAPROS = '=E') OR (ZNAKZAPROS = '#E')) AND " & WHERE
            OleDbHelper.ExecuteNonQuery(obj_Shared.ConnectionString, CommandType.Text, SQL, _
                New OleDbParameter("@COD_GROUP", If(m_sGroupName, "")), _
                New OleDbParameter("@CODINSP", If(m_sUser, "")))

            ' Mirrors the database reset in the grid. It clears column 6 and replaces EMPTY_SIGN
            ' or NOT_EMPTY_SIGN in column 4 with "=". Row 0 is never touched.
            For lRow = 1 To fgQ.Rows - 1
                fgQ.set_TextMatrix(lRow, 6, Nothing)
                If fgQ.get_TextMatrix(lRow, 4) = EMPTY_SIGN Or fgQ.get_TextMatrix(lRow, 4) = NOT_EMPTY_SIGN Then
                    fgQ.set_TextMatrix(lRow, 4, "=")
                End If

            Next

            fgQ.Focus()

        End Sub

        ''' <summary>
        ''' Delegates to ZOneLineClear with True to clear only the current condition line.
        ''' </summary>
        Private Sub cmdZDelOne_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdZDelOne.Click
            ZOneLineClear(True)
        End Sub

    ''' <summary>
    ''' Applies sOperType to the block of adjacent grid rows whose columns 8 and 9 match the current
    ''' row. It first walks up to the block's first row, then down to its last row. OPERTYPE_COUNT
    ''' returns the block's row count. OPERTYPE_REPL writes sValue into column lCol of every row in
    ''' the block and returns 0. OPERTYPE_MAX returns the largest COL_NPP value in the block, or 0
    ''' if none is positive. The current row and redraw are restored afterwards.
    ''' </summary>
    Private Function BatchRowOper(ByRef sOperType As String,
                           Optional ByRef lCol As Integer = 0, _
                           Optional ByRef sValue As String = Nothing) As Integer


        Dim lBottomRow As Integer
        Dim lSaveRow As Integer

        fgQ.Redraw = False
        lSaveRow = fgQ.Row
        Dim sSearchKey As String
        ' The block key is the text of columns 8 and 9 joined together.
        sSearchKey = fgQ.get_TextMatrix(fgQ.Row, 8) & fgQ.get_TextMatrix(fgQ.Row, 9)

        ' Walks upward while the key matches and stops at row 1, so row 0 is never scanned.
        Do While sSearchKey = fgQ.get_TextMatrix(fgQ.Row, 8) & fgQ.get_TextMatrix(fgQ.Row, 9)
            If fgQ.Row = 1 Then Exit Do
            fgQ.Row = fgQ.Row - 1
        Loop

        ' The upward walk overshoots by one row unless it stopped at row 1 with the key still
        ' matching. Example: if rows 3 to 5 share the key and the focus is on row 4, the walk
        ' stops on row 2 and this step brings it back to row 3.
        If sSearchKey <> fgQ.get_TextMatrix(fgQ.Row, 8) & fgQ.get_TextMatrix(fgQ.Row, 9) Then
            fgQ.Row = fgQ.Row + 1
        End If

        lBottomRow = 0

        ' Continuing that example, rows 3, 4 and 5 are processed, and row 6 ends the loop; COUNT
        ' would return 3. The loop also ends on the last grid row.
        Do While sSearchKey = fgQ.get_TextMatrix(fgQ.Row, 8) & fgQ.get_TextMatrix(fgQ.Row, 9)
            Select Case sOperType
                Case OPERTYPE_COUNT
                    lBottomRow = lBottomRow + 1
                Case OPERTYPE_REPL
                    fgQ.set_TextMatrix(fgQ.Row, lCol, sValue)
                Case OPERTYPE_MAX
                    ' COL_NPP must hold text that CInt can convert on every row of the block.
                    If CInt(fgQ.get_TextMatrix(fgQ.Row, COL_NPP)) > lBottomRow Then
                        lBottomRow = CInt(fgQ.get_TextMatrix(fgQ.Row, COL_NPP))
                    End If
            End Select

            If fgQ.Row = fgQ.Rows - 1 Then Exit Do
            fgQ.Row = fgQ.Row + 1
        Loop

        ' Restores the row saved before the scan, so callers see no cursor movement.
        fgQ.Row = lSaveRow
        fgQ.Redraw = True

        Return lBottomRow

    End Function

    ''' <summary>
    ''' When the form loses activation with a cell edit still open, it closes the fmDouble panel
    ''' without saving (False) if that panel is shown. Otherwise it passes the edit to OneLineSQL as
    ''' if Escape had been pressed.
    ''' </summary>
    Private Sub frmFlxPou_Deactivate(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Deactivate

        If editX.bEditNotComplete Then
            If fmDouble.Visible Then
                CloseDouble(False)
            Else
                Call OneLineSQL(txtEdit, System.Windows.Forms.Keys.Escape)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Form-level hot keys. F2 saves the layout on tab 1 or the sort order on tab 2. F3 adds a new
    ''' condition. F7 runs the search.
    ''' </summary>
    Private Sub frmFlxPou_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As System.Windows.Forms.Keys = eventArgs.KeyCode
        Select Case KeyCode
            Case System.Windows.Forms.Keys.F2
                ' KeyCode is a local copy of eventArgs.KeyCode, so this assignment does not change
                ' the event arguments.
                KeyCode = 0
                Select Case SSTab1.SelectedIndex
                    Case 0

                    Case 1
                        Call cmdSaveShem_Click(cmdSaveShem, New System.EventArgs())
                    Case 2
                        Call cmdSaveSort_Click(cmdSaveSort, New System.EventArgs())
                End Select

            Case System.Windows.Forms.Keys.F3
                KeyCode = 0
                ' F3 acts only while cmdAddNew is visible. The fmDouble panel is hidden and any
                ' pending edit is committed before a new line is added.
                If cmdAddNew.Visible Then


                    If fmDouble.Visible Then
                        cmdFmHide_Click(cmdFmHide, New System.EventArgs())
                    End If

                    'Нужно что бы EditX его выгрузил
                    fgQ.Focus()

                    If editX.bEditNotComplete Then
                        txtEdit_Leave(txtEdit, New System.EventArgs())
                    End If
                    Call cmdAddNew_Click(cmdAddNew, New System.EventArgs())
                End If

            Case System.Windows.Forms.Keys.F7
                KeyCode = 0
                ' F7 saves an open fmDouble panel rather than hiding it. The pending cell value
                ' then goes through txtEdit_Leave before cmdFind runs.
                If fmDouble.Visible Then
                    cmdFmSave_Click(cmdFmSave, New System.EventArgs())
                End If

                'Нужно что бы EditX его выгрузил
                fgQ.Focus()

                If editX.bEditNotComplete Then
                    txtEdit_Leave(txtEdit, New System.EventArgs())
                End If

                Call cmdFind_Click(cmdFind, New System.EventArgs())
        End Select
    End Sub

    ''' <summary>
    ''' Lays out the controls of the current tab from the form size, working in twips through SP's
    ''' conversions. It does nothing during initialization or when the form is 475 twips high or
    ''' less.
    ''' </summary>
    Private Sub frmFlxPou_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Resize

        If m_bIsInitializing Then Exit Sub

        If SP.PixelsToTwipsY(Me.Height) - 475 > 0 Then
            SSTab1.Width = SP.TwipsToPixelsX(SP.PixelsToTwipsX(Me.Width) - 200)
            SSTab1.Height = SP.TwipsToPixelsY(SP.PixelsToTwipsY(Me.Height) - 475)

            ' Keeps a non-maximized form at least 9000 twips wide.
            If ((Not (Me.WindowState = System.Windows.Forms.FormWindowState.Maximized))) And (SP.PixelsToTwipsX(Me.Width) < 9000) Then Me.Width = SP.TwipsToPixelsX(9000)

            Dim lNewFgColWidth As Integer

            Select Case SSTab1.SelectedIndex
                Case 0
                    fgQ.Width = SP.TwipsToPixelsX(SP.PixelsToTwipsX(SSTab1.Width) - 200)
                    'need for lblhint, lvwList
                    fgQ.Height = SP.TwipsToPixelsY(SP.PixelsToTwipsY(SSTab1.Height) - 1380)

                    ' Column 6 receives whatever grid width is left after columns 1 to 5, the
                    ' vertical scroll bar width and a 100-twip margin. Example: an 8000-twip grid
                    ' with columns 1 to 5 totalling 5000 and a 300-twip scroll bar leaves 2600 for
                    ' column 6.
                    lNewFgColWidth = SP.PixelsToTwipsX(fgQ.Width) - (fgQ.get_ColWidth(1) + fgQ.get_ColWidth(2) + fgQ.get_ColWidth(3) + fgQ.get_ColWidth(4) + fgQ.get_ColWidth(5) + m_lWidthHScroll + 100)
                    If lNewFgColWidth < WIDTH_SIGN Then
                        ' When the leftover is below WIDTH_SIGN, column 1 and its leftover are
                        ' shared equally with column 6, keeping their sum unchanged. Example:
                        ' column 1 at 3000 and a leftover of 1000 give 2000 to each.
                        lNewFgColWidth = (fgQ.get_ColWidth(1) + lNewFgColWidth) / 2
                        fgQ.set_ColWidth(1, 0, lNewFgColWidth)
                        fgQ.set_ColWidth(6, 0, lNewFgColWidth)
                    Else
                        fgQ.set_ColWidth(6, 0, lNewFgColWidth)
                    End If

                    Picture1.Width = SP.TwipsToPixelsX(SP.PixelsToTwipsX(SSTab1.Width) - 200)
                    chkFilter.Left = SP.TwipsToPixelsX(SP.PixelsToTwipsX(fgQ.Width) - SP.PixelsToTwipsX(chkFilter.Width) + 60)
                    lblTop.Width = SP.TwipsToPixelsX(SP.PixelsToTwipsX(fgQ.Width) - SP.PixelsToTwipsX(chkFilter.Width) - SP.PixelsToTwipsX(HScroll1.Width) - 200)

                    picSort.Left = SP.TwipsToPixelsX(SP.PixelsToTwipsX(SSTab1.Width) * 9 / 12 - SP.PixelsToTwipsX(picSort.Width) / 2)
                    picNoSort.Left = picSort.Left
                    lvwList.Width = SP.TwipsToPixelsX(SP.PixelsToTwipsX(fgQ.Width) - fgQ.CellLeft)

                    txtEdit.Width = SP.TwipsToPixelsX(fgQ.get_ColWidth(6))

                    ' update scroll bars
                    HScroll1.Value = fgQ.get_ColWidth(1) / (SP.PixelsToTwipsX(fgQ.Width) / (HScroll1.Maximum - HScroll1.LargeChange + 1))
                    fgQ_EnterCell(fgQ, New System.EventArgs())
                Case 1
                    ' On the checklist tab, lvwList fills the tab below a fixed 840-twip top. Its
                    ' second column takes the width left after the scroll bar and 3000 twips.
                    lvwList.SetBounds(SP.TwipsToPixelsX(120), SP.TwipsToPixelsY(840), SP.TwipsToPixelsX(SP.PixelsToTwipsX(SSTab1.Width) - 200), SP.TwipsToPixelsY(SP.PixelsToTwipsY(SSTab1.Height) - 1380))
                    lvwList.Columns(1).Width = SP.TwipsToPixelsX(SP.PixelsToTwipsX(lvwList.Width) - m_lWidthHScroll - 3000)
                    Picture2.Width = SP.TwipsToPixelsX(SP.PixelsToTwipsX(SSTab1.Width) - 200)
                Case 2
                    ' On the sort tab, lvwFields and lvwList get fixed positions side by side, and
                    ' only lvwFields grows with the tab height.
                    lvwFields.SetBounds(SP.TwipsToPixelsX(120), SP.TwipsToPixelsY(1080), SP.TwipsToPixelsX(3855), SP.TwipsToPixelsY(SP.PixelsToTwipsY(SSTab1.Height) - 1600))
                    lvwList.SetBounds(SP.TwipsToPixelsX(4800), SP.TwipsToPixelsY(1600), SP.TwipsToPixelsX(3855), SP.TwipsToPixelsY(2205))
            End Select
        End If

    End Sub


    ''' <summary>
    ''' Releases the recordsets and saves settings when the form closes. adoTmpKeyRS is only
    ''' dropped, not closed, when bDontCloseTempDbRS is set.
    ''' </summary>
    Private Sub frmFlxPou_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Closed

        If bDontCloseTempDbRS = True Then
            adoTmpKeyRS = Nothing
        Else
            CloseRS(adoTmpKeyRS)
        End If
        CloseRS(adoPrimaryRS)
        adoDecodeRS = Nothing


        lvwList.Items.Clear()
        lvwFields.Items.Clear()

        ' Saves the combined width of columns 1 and 2 under "NameWidth".
        RegSetting("NameWidth", Nothing) = CStr(fgQ.get_ColWidth(1) + fgQ.get_ColWidth(2))

        ' Stores whether chkFilter was checked in bFilterOn.
        bFilterOn = (chkFilter.CheckState <> 0)


    End Sub

    ''' <summary>
    ''' Moves the boundary between grid columns 1 and 6 to match the scroll value. lTwipOnCol is the
    ''' grid width in twips per scroll unit. Example: a 9000-twip grid with Maximum - LargeChange +
    ''' 1 = 90 gives 100 twips per unit. Then a value of 25 with column 1 at 2000 asks for a step of
    ''' +500.
    ''' </summary>
    Private Sub HScroll1_Change(ByVal newScrollValue As Integer)
        Dim lTwipOnCol As Integer
        Dim lStepX As Integer


        lTwipOnCol = SP.PixelsToTwipsX(fgQ.Width) / (HScroll1.Maximum - HScroll1.LargeChange + 1)
        lStepX = lTwipOnCol * newScrollValue - fgQ.get_ColWidth(1)

        ' * - индикатор прокрутки - twips 1 - схлопывание столбца 2-Увеличение столбца
        If lStepX > 0 Then
            ' схлопывание столбца
            If fgQ.get_ColWidth(6) < lTwipOnCol * 5 Then
                HScroll1.Value = CInt(fgQ.get_ColWidth(1) / lTwipOnCol)
                Exit Sub
            End If
        Else
            ' Увеличение столбца
            If fgQ.get_ColWidth(1) < lTwipOnCol * 5 Then
                HScroll1.Value = CInt(fgQ.get_ColWidth(1) / lTwipOnCol)
                Exit Sub
            End If
        End If

        ' Closes the current cell through fgQ_LeaveCell before the widths change.
        fgQ_LeaveCell(fgQ, New System.EventArgs())


        ' Column 1 gains exactly what column 6 loses, so the total grid width is preserved.
        fgQ.set_ColWidth(1, 0, fgQ.get_ColWidth(1) + lStepX)
        fgQ.set_ColWidth(6, 0, fgQ.get_ColWidth(6) - lStepX)

    End Sub

    Private Sub lvwFields_DblClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

        AddSortByKeyPress()

    End Sub

    ''' <summary>
    ''' Shows the focused field's second and third columns in lblField, joined by ". ". On tab 2
    ''' these are RUS_KR and NAME_POLN.
    ''' </summary>
    Private Sub lvwFields_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvwFields.SelectedIndexChanged
        If lvwFields.FocusedItem Is Nothing Then Exit Sub
        With lvwFields.FocusedItem
            lblField.Text = .SubItems(1).Text & ". " & .SubItems(2).Text
        End With
    End Sub

    Private Sub lvwFields_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lvwFields.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)

        ' The Keys values for Enter and Space equal their character codes (13 and 32), so they can
        ' be compared with KeyAscii.
        If KeyAscii = System.Windows.Forms.Keys.Enter Or KeyAscii = System.Windows.Forms.Keys.Space Then
            AddSortByKeyPress()
        End If
    End Sub

    ''' <summary>
    ''' Code 27 is Escape. It closes the fmRel popup without changing anything and re-enables the
    ''' tabs.
    ''' </summary>
    Private Sub optAnd_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles optAnd.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 27 Then
            SSTab1.Enabled = True
            fmRel.Visible = False
            fgQ.Refresh()
            fgQ.Focus()

        End If

        If KeyAscii = 0 Then eventArgs.Handled = True


    End Sub

    ''' <summary>
    ''' CheckedChanged also fires on the option button being cleared, so only the newly checked one
    ''' acts. Nothing is written while m_bIsInitializing or m_bInitInProgram is set.
    ''' </summary>
    Private Sub optAnd_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optAnd.CheckedChanged
        If m_bIsInitializing Then Exit Sub

        If optAnd.Checked AndAlso Not m_bInitInProgram Then
            ReplRelValue(AND_SIGN)
        End If
    End Sub

    Private Sub optOr_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optOr.CheckedChanged
        If m_bIsInitializing Then Exit Sub

        If optOr.Checked AndAlso Not m_bInitInProgram Then
            ReplRelValue(OR_SIGN)
        End If
    End Sub

    ''' <summary>
    ''' Stores the AND/OR link for the current grid row's field, identified by columns 8 and 9, in
    ''' ZAPRDATA's REL_TYPE: 0 for OR_SIGN, 1 for anything else. It then writes the same sign into
    ''' column 2 of every grid row in that field's block via BatchRowOper, so the database and the
    ''' grid agree. Finally it closes fmRel and re-enables the tabs.
    ''' </summary>
    Private Sub ReplRelValue(ByRef sRelSign As String)
        Dim sSQL As String
        Dim sCriteria As String


        sCriteria = _
                    "WHERE (COD_GROUP = ?) " & _
                    "AND (NUMZAP = 1) " & _
                    "AND (CODINSP = ?) " & _
                    "AND (BASE_ALIAS = ?) " & _
                    "AND (NAME_FIELD = ?)"
        sSQL = _
                    "UPDATE ZAPRDATA SET REL_TYPE =" & _
                    IIf(sRelSign = OR_SIGN, " 0 ", " 1 ") & sCriteria

        ' The parameter order must match the four "?" placeholders: group, user, base alias, field
        ' name.
        OleDbHelper.ExecuteNonQuery(obj_Shared.ConnectionString, CommandType.Text, sSQL, _
            New OleDbParameter("@COD_GROUP", If(m_sGroupName, "")), _
            New OleDbParameter("@CODINSP", If(m_sUser, "")), _
            New OleDbParameter("@BASE_ALIAS", If(fgQ.get_TextMatrix(fgQ.Row, 8), "")), _
            New OleDbParameter("@NAME_FIELD", If(fgQ.get_TextMatrix(fgQ.Row, 9), "")))

        SSTab1.Enabled = True
        BatchRowOper(OPERTYPE_REPL, 2, sRelSign)

        fmRel.Visible = False
        fgQ.Refresh()
        fgQ.Focus()

    End Sub


    Private Sub optOr_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles optOr.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 27 Then
            SSTab1.Enabled = True
            fmRel.Visible = False
            fgQ.Refresh()
            fgQ.Focus()

        End If

        If KeyAscii = 0 Then eventArgs.Handled = True


    End Sub
    
   
    ''' <summary>
    ''' Both sort indicators open the sort tab (index 2).
    ''' </summary>
    Private Sub picNoSort_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles picNoSort.Click
        SSTab1.SelectedIndex = 2
    End Sub
    
    Private Sub picSort_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles picSort.Click
        SSTab1.SelectedIndex = 2
    End Sub
    
    ''' <summary>
    ''' Passes the tab that was active before this change, then records the new one for the next
    ''' call.
    ''' </summary>
    Private Sub SSTab1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSTab1.SelectedIndexChanged
        SSTabIndexChanged(c_PreviousTab)

        c_PreviousTab = SSTab1.SelectedIndex
    End Sub

    ''' <summary>
    ''' Loads the newly selected tab from the database and hides the controls of the other tabs. The
    ''' grid is visible only on tab 0.
    ''' </summary>
    Private Sub SSTabIndexChanged(ByVal PreviousTab As Integer)

        Dim rs1 As OleDbDataReader = Nothing
        Dim iSelectList As Integer
        Dim strSelect As String
        Dim objListItem As ListViewItem
        Dim objRowRS As DataRow
        Dim strVal As String
        Dim hArrOrder() As DataColumn

        If m_bIsInitializing Then Exit Sub


        If SSTab1.SelectedIndex = 0 Then
            fgQ.Visible = True
        ElseIf SSTab1.SelectedIndex = 1 Then
            fgQ.Visible = False
        ElseIf SSTab1.SelectedIndex = 2 Then
            fgQ.Visible = False
        End If

        ' Set below when the switch is cancelled. The forced return to tab 0 raises this event
        ' again, and the flag makes that nested call stop after setting grid visibility.
        If b_DontProcess Then
            b_DontProcess = False
            Exit Sub
        End If

        ' A tab cannot be left while a cell edit is open. The edit is cancelled as with Escape and
        ' the tab is forced back to 0.
        If editX.bEditNotComplete Then
            Call OneLineSQL(txtEdit, System.Windows.Forms.Keys.Escape)
            b_DontProcess = True
            SSTab1.SelectedIndex = 0
            Exit Sub
        End If

        If PreviousTab = 2 Then
            lvwFields.Items.Clear()
        End If

        lvwList.Visible = False
        lvwFields.Visible = False
        cmdTempCombo.Visible = False
        txtEdit.Visible = False

        lvwList.CheckBoxes = False
        lvwList.GridLines = False
        lvwList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None

        SetTabStop()

        If SSTab1.SelectedIndex = 0 Then
            RefreshTabFind()

        ElseIf SSTab1.SelectedIndex = 1 Then

            ' The checklist offers only searchable fields (MAY_POISK <> 0) of the group. Each
            ' field is keyed by COD, which is its DBLINK_COD and NAME_FIELD joined together.
            strSelect = "SELECT DB_FIELD.DBLINK_COD + DB_FIELD.NAME_FIELD AS COD, " & _
                "DB_FIELD.DBLINK_COD,DB_FIELD.BASE_ALIAS, " & _
                "DB_FIELD.NAME_FIELD, DB_FIELD.NAME_POLN, DB_FIELD.MAY_POISK, " & _
                "DB_LINK.COD_GROUP, DB_LINK.ORDERNUM, DB_LIST.RUS_KR,DB_FIELD.CL_NAME " & _
                "FROM (DB_FIELD INNER JOIN DB_LINK ON DB_FIELD.DBLINK_COD = DB_LINK.LINK_BASE) " & _
                "INNER JOIN DB_LIST ON DB_FIELD.DBLINK_COD = DB_LIST.BASE_ALIAS " & _
                "WHERE (DB_LINK.COD_GROUP = ?) AND (DB_FIELD.MAY_POISK <> 0) " & _
                "ORDER BY DB_LINK.ORDERNUM,DB_FIELD.NAME_POLN "
            CloseRS(adoPrimaryRS)

            adoPrimaryRS = OleDbHelper.ExecuteDataset(obj_Shared.ConnectionString, CommandType.Text, strSelect, _
                New OleDbParameter("@COD_GROUP", If(m_sGroupName, "")))
            ' Makes COD the table's primary key. A DataTable rejects a key over duplicate values,
            ' so COD must be unique in this result.
            ReDim hArrOrder(0)
            hArrOrder(0) = adoPrimaryRS.Tables(0).Columns.Item("COD")
            adoPrimaryRS.Tables(0).PrimaryKey = hArrOrder

            lvwList.Items.Clear()
            lvwList.CheckBoxes = True
            lvwList.GridLines = True
            lvwList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable

            MakeColumns(1)

            For Each objRowRS In adoPrimaryRS.Tables(0).Rows
                ' The COD value becomes the item's Name key, which the check pass below looks up.
                ' RUS_KR is shown as the text and NAME_POLN in the second column.
                objListItem = Me.lvwList.Items.Add(Convert.ToString(objRowRS.Item("COD")), objRowRS.Item("RUS_KR").ToString, "")
                objListItem.SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, objRowRS.Item("NAME_POLN").ToString))
            Next

            strSelect = "SELECT ZAPRDATA.*,(ZAPRDATA.BASE_ALIAS + ZAPRDATA.NAME_FIELD)" & _
                " AS COD, DB_FIELD.NAME_POLN," & _
                " DB_FIELD.DBLINK_COD, DB_FIELD.FIELD_TYPE," & _
                " DB_FIELD.CL_NAME, DB_FIELD.CL_PREFIX" & _
                " FROM ZAPRDATA INNER JOIN DB_FIELD" & _
                " ON ZAPRDATA.BASE_ALIAS = DB_FIELD.DBLINK_COD" & _
                " AND ZAPRDATA.NAME_FIELD = DB_FIELD.NAME_FIELD" & _
                " WHERE (ZAPRDATA.CODINSP = ?) " & _
                "AND (NUMZAP = 1) " & _
                " AND (ZAPRDATA.COD_GROUP = ?) "

            CloseRS(rs1)

            rs1 = OleDbHelper.ExecuteReader(obj_Shared.ConnectionString, CommandType.Text, strSelect, _
                New OleDbParameter("@CODINSP", If(m_sUser, "")), _
                New OleDbParameter("@COD_GROUP", If(m_sGroupName, "")))
            ' With no saved conditions every field starts checked. Otherwise only fields that have
            ' a ZAPRDATA row and exist in the list are checked.
            If rs1.Read() = False Then
                For Each objListItem In Me.lvwList.Items
                    objListItem.Checked = True
                Next
            Else
                Do
                    strVal = rs1("COD").ToString
                    If IsItemList(strVal, lvwList) Then lvwList.Items(rs1("COD").ToString).Checked = True
                Loop While rs1.Read()
            End If

            CloseRS(rs1)



            lvwList.Visible = True
            lvwList.Focus()

        ElseIf SSTab1.SelectedIndex = 2 Then
            fgQ.Enabled = False
            ' The sort tab offers sortable fields (MAY_SORT <> 0) of the group's main link only:
            ' ORDERNUM = 0 and a link type other than '1:N' or none.
            strSelect = "SELECT DB_FIELD.DBLINK_COD + DB_FIELD.NAME_FIELD AS COD, " & _
                       "DB_FIELD.DBLINK_COD, DB_FIELD.BASE_ALIAS, DB_FIELD.NAME_FIELD, DB_FIELD.NAME_POLN, DB_FIELD.MAY_POISK, " & _
                       "DB_LINK.COD_GROUP, DB_LINK.ORDERNUM, DB_LIST.RUS_KR " & _
                       "FROM (DB_FIELD INNER JOIN DB_LINK ON DB_FIELD.DBLINK_COD = DB_LINK.LINK_BASE) " & _
                            "INNER JOIN DB_LIST ON DB_FIELD.DBLINK_COD = DB_LIST.BASE_ALIAS " & _
                       "WHERE (DB_LINK.COD_GROUP = ?) AND (DB_FIELD.MAY_SORT <> 0) AND ((DB_LINK.LINK_TYPE <> '1:N') OR (DB_LINK.LINK_TYPE IS NULL)) AND (DB_LINK.ORDERNUM = 0)" & _
                       "ORDER BY DB_LINK.ORDERNUM,DB_FIELD.NAME_POLN "
            CloseRS(adoPrimaryRS)

            adoPrimaryRS = OleDbHelper.ExecuteDataset(obj_Shared.ConnectionString, CommandType.Text, strSelect, _
                New OleDbParameter("@COD_GROUP", If(m_sGroupName, "")))
            ReDim hArrOrder(0)
            hArrOrder(0) = adoPrimaryRS.Tables(0).Columns.Item("COD")
            adoPrimaryRS.Tables(0).PrimaryKey = hArrOrder

            lvwList.Items.Clear()

            lvwList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
            lvwList.Visible = True

            lvwFields.Items.Clear()
            MakeColumns(2)
            For Each objRowRS In adoPrimaryRS.Tables(0).Rows
                objListItem = Me.lvwFields.Items.Add(Convert.ToString(objRowRS.Item("COD")), objRowRS.Item("NAME_FIELD").ToString, "")
                objListItem.SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, objRowRS.Item("RUS_KR").ToString))
                objListItem.SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, objRowRS.Item("NAME_POLN").ToString))

            Next

            strSelect = "SELECT (SORTDATA.BASE_ALIAS + SORTDATA.NAME_FIELD) AS COD , SORTDATA.COD_GROUP, SORTDATA.NUMSORT," & _
                "SORTDATA.CODINSP, SORTDATA.NPPSORT, SORTDATA.NAME_FIELD, SORTDATA.BASE_ALIAS, SORTDATA.SORT_LEVEL ," & _
                " DB_FIELD.NAME_POLN FROM SORTDATA LEFT OUTER JOIN DB_FIELD" & _
                " ON SORTDATA.BASE_ALIAS = DB_FIELD.DBLINK_COD" & _
                " AND SORTDATA.NAME_FIELD = DB_FIELD.NAME_FIELD" & _
                " WHERE (SORTDATA.COD_GROUP = ?) " & _
                "AND (SORTDATA.NUMSORT = 1) " & _
                "AND (SORTDATA.CODINSP = ?) " & _
                "ORDER BY SORTDATA.NPPSORT"
            CloseRS(rs1)
            rs1 = OleDbHelper.ExecuteReader(obj_Shared.ConnectionString, CommandType.Text, strSelect, _
                New OleDbParameter("@COD_GROUP", If(m_sGroupName, "")), _
                New OleDbParameter("@CODINSP", If(m_sUser, "")))

            ' lvwList always ends with exactly five slots, labelled "1." to "5.". Saved sort
            ' fields fill the slots in NPPSORT order. The rest are empty placeholders keyed by
            ' their zero-based slot number. Example: two saved fields give slots "1." and "2.",
            ' then placeholders keyed "2", "3" and "4".
            iSelectList = 0
            Do While (rs1.Read() And (iSelectList <= 4))
                objListItem = Me.lvwList.Items.Add(rs1.Item("COD").ToString, (iSelectList + 1).ToString & ".", "")
                objListItem.SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, rs1.Item("NAME_POLN").ToString))
                iSelectList = iSelectList + 1
            Loop

            Do While (iSelectList <= 4)
                objListItem = Me.lvwList.Items.Add(CStr(iSelectList), iSelectList + 1 & ".", "")
                objListItem.SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, Nothing))
                iSelectList = iSelectList + 1
            Loop

            CloseRS(rs1)


            lvwFields.Visible = True
            lvwFields.Focus()


            picSort.Visible = False
            picNoSort.Visible = False

        End If

        ' Lays out the controls that this tab has just shown.
        frmFlxPou_Resize(Me, New System.EventArgs())


    End Sub


    Private Sub txtEdit_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEdit.Enter
        ' The caret is already at the start of the text (PrepareEdit), or after a character typed onto
        ' the grid; no Ctrl+Home is sent, since Mono's SendKeys casts the X focus window to a form.
    End Sub

    ''' <summary>
    ''' KeyData holds the modifier flags above the low 16 bits, so dividing by &amp;H10000 gives 1
    ''' for Shift, 2 for Control and 4 for Alt, added together. Example: Ctrl+Shift+A is
    ''' &amp;H30041, which gives 3.
    ''' </summary>
    Public Sub txtEdit_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtEdit.KeyDown
        Dim KeyCode As Short = CType(eventArgs.KeyCode, Short)
        Dim Shift As Short = CType(eventArgs.KeyData \ &H10000, Short)
        EditKeyCode(fgQ, txtEdit, KeyCode, Shift)
    End Sub
End Class
