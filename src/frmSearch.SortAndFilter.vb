' Builds the sort and filter parts of a card-index search and drives the fgQ condition grid on the
' search form. Sort settings come from SORTDATA joined to DB_LINK for the current group
' (m_sGroupName) and user (m_sUser); one routine records each linked base alias in a collection
' and marks its join, and another turns the same rows into an ORDER BY clause. Grid rows form
' groups of consecutive rows sharing a key made from columns 8 and 9, and the filter hides every
' group that holds no condition. m_sGroupName also picks the base table, the form caption and the
' insert statement used when results are added to the temporary table.
Option Strict Off
Option Explicit On

Partial Public Class frmSearch
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Builds an INSERT ... SELECT that copies rows from SEC_TMP into m_sTempTab when they match
    ''' sTable on both code fields. Rows whose C_O_D already exists in m_sTempTab are skipped. For
    ''' example, ("kadrvac", "idvacansy", "uid") joins on SEC_TMP.idvacansy = kadrvac.idvacansy AND
    ''' SEC_TMP.uid = kadrvac.uid.
    ''' </summary>
    Private Function ContinueFind2(ByRef sTable As String, ByRef sCodField1 As String, ByRef sCodField2 As String) As String
        Dim strJoin As String
        Dim strFields As String
        strFields = " ," & sTable & "." & sCodField1 & "  +  " & sTable & "." & sCodField2 & " AS C_O_D "
        strJoin = "INSERT INTO " & m_sTempTab & " SELECT " & SEC_TMP & ".* FROM " & SEC_TMP & " INNER JOIN " & sTable & " ON " & SEC_TMP & "." & sCodField1 & " = " & sTable & "." & sCodField1 & " AND " & SEC_TMP & "." & sCodField2 & " = " & sTable & "." & sCodField2 & " WHERE (NOT EXISTS (SELECT * FROM " & m_sTempTab & " WHERE " & m_sTempTab & ".C_O_D = " & SEC_TMP & ".C_O_D ))"
        ContinueFind2 = strJoin
    End Function
    ''' <summary>
    ''' While the backing field is 0, each Get reads the "NameWidth" registry setting, defaulting to
    ''' WIDTH_NAME. The value read is not stored, so setting 0 sends later reads back to the
    ''' registry. CInt fails if the stored text is not numeric.
    ''' </summary>
    Private Property lNameWidth() As Integer
        Get
            Dim lRetValue As Integer
            If lvarNameWidth = 0 Then
                lRetValue = CInt(RegSetting("NameWidth", CStr(WIDTH_NAME)))
            Else
                lRetValue = lvarNameWidth
            End If
            lNameWidth = lRetValue
        End Get
        Set(ByVal Value As Integer)
            lvarNameWidth = Value
        End Set
    End Property
    ''' <summary>
    ''' Collects every linked base that the user's sort fields need. The caller's reader is closed
    ''' and replaced, and the collection is created when it is Nothing.
    ''' </summary>
    Private Sub CheckOrderWithoutSelect(ByRef adoRS As OleDb.OleDbDataReader, ByRef oCol As VbCollection)
        CloseRS(adoRS)
        ' OleDb binds the ? placeholders by position, not by name, so the group parameter must
        ' come before the user parameter. Appending "" turns a Nothing value into an empty string.
        adoRS = OleDbHelper.ExecuteReader(obj_Shared.ConnectionString, CommandType.Text, SortSQL(), New OleDb.OleDbParameter("@COD_GROUP", m_sGroupName & ""), New OleDb.OleDbParameter("@CODINSP", m_sUser & ""))
        If oCol Is Nothing Then oCol = New VbCollection
        Do While adoRS.Read
            ' The alias code is the key, so only the first row for each alias adds an entry.
            ' LINK_EXPR is padded with spaces so it can be concatenated straight into SQL.
            If oCol.Contains(CStr(adoRS("DBLINK_COD"))) = False Then
                'если в коллекции нет информации об алиасах - добавляем
                'на будущее: ключом является элемент коллекции, его-то потом можно найти
                oCol.Add(New LinkExpr(False, " " & adoRS("LINK_EXPR").ToString & " "), adoRS("DBLINK_COD").ToString)
            End If
            ' Runs for every row, including repeated aliases; JoinFlagUP itself makes sure the
            ' flag is set only once.
            JoinFlagUP(oCol, adoRS)
        Loop
    End Sub
    ''' <summary>
    ''' Returns the user's first sort set (NUMSORT = 1) for the group, with each sort field paired
    ''' with the link that joins its base. NPPSORT keeps the columns in the order the user chose.
    ''' </summary>
    Private Function SortSQL() As String
        SortSQL = "SELECT SORTDATA.NAME_FIELD, DB_LINK.BASE_ALIAS AS MASTERBASE, DB_LINK.LINK_BASE AS DBLINK_COD, DB_LINK.LINK_EXPR FROM SORTDATA INNER JOIN DB_LINK ON SORTDATA.BASE_ALIAS = DB_LINK.LINK_BASE AND SORTDATA.COD_GROUP = DB_LINK.COD_GROUP WHERE (SORTDATA.COD_GROUP = ?) AND (SORTDATA.NUMSORT = 1) AND (SORTDATA.CODINSP = ?) ORDER BY SORTDATA.NPPSORT"
    End Function
    'установить Join в Collection
    Private Sub JoinFlagUP(ByRef oCol As VbCollection, ByRef adoRS As OleDb.OleDbDataReader)
        Dim oLink As LinkExpr
        ' Writing the item back under the same key keeps the flag change even when LinkExpr is a
        ' value type, because reading it from the collection then gives a copy.
        oLink = oCol(CStr(adoRS("DBLINK_COD")))
        'убедимся, что Join не вставлен ранее: только на первом вхождении
        If oLink.bJoinExist = False Then
            oLink.bJoinExist = True
            oCol(CStr(adoRS("DBLINK_COD"))) = oLink
        End If
    End Sub
    ''' <summary>
    ''' Builds sOrderBy as a comma list of alias.field from the sort rows and returns sExpr
    ''' unchanged. For example, rows (A, NAME) and (B, DATE) give " ORDER BY A.NAME,B.DATE"; with no
    ''' rows, sOrderBy becomes vbNullString.
    ''' </summary>
    Private Function CheckSortInfo(ByRef sExpr As String, ByRef adoRS As OleDb.OleDbDataReader, ByRef sOrderBy As String, ByRef sAdd As String) As String
        CloseRS(adoRS)
        adoRS = OleDbHelper.ExecuteReader(obj_Shared.ConnectionString, CommandType.Text, SortSQL(), New OleDb.OleDbParameter("@COD_GROUP", m_sGroupName & ""), New OleDb.OleDbParameter("@CODINSP", m_sUser & ""))

        Dim iCount As Integer
        Dim sOrderPart As String = Nothing
        Dim sAddPart As String = Nothing

        iCount = 1
        Do While adoRS.Read
            ' Checks only the select list, which is the text up to " FROM ", using a
            ' case-insensitive comparison. If " FROM " is absent, Mid returns an empty string, so
            ' every field counts as missing.
            If InStr(1, Mid(sExpr, 1, InStr(1, sExpr, " FROM ", CompareMethod.Text)), "." & CStr(adoRS("NAME_FIELD")), CompareMethod.Text) = 0 Then
                'добавляем поля nameField в Select expression
                sAddPart = sAddPart & CStr(adoRS("DBLINK_COD")) & "." & CStr(adoRS("NAME_FIELD"))
                sAddPart = sAddPart & ","
            End If
            'составные части Select expression
            sOrderPart = sOrderPart & CStr(adoRS("DBLINK_COD")) & "." & CStr(adoRS("NAME_FIELD"))
            sOrderPart = sOrderPart & ","
            'приращение
            iCount = iCount + 1
        Loop
        'финальная доводка частей Select expression
        If Len(sOrderPart) > 0 Then
            ' Drops the trailing comma left by the loop.
            sOrderPart = Mid(sOrderPart, 1, Len(sOrderPart) - 1)

            'Select expression
            sOrderBy = " ORDER BY " & sOrderPart
        Else
            sOrderBy = vbNullString
        End If
        CheckSortInfo = sExpr
    End Function


    ''' <summary>
    ''' Controls tagged "+" lose their tab stop while the control or its parent has a negative Left.
    ''' Otherwise their tab stop is switched on. For Each over Me.Controls visits direct children
    ''' only.
    ''' </summary>
    Private Function SetTabStop() As Boolean
        Dim oControl As Control
        Dim bRetValue As Boolean
        bRetValue = False

        For Each oControl In Me.Controls
            If CStr(oControl.Tag) = "+" Then
                If ((PixelsToTwipsX(oControl.Parent.Left) < 0) Or (PixelsToTwipsX(oControl.Left) < 0)) Then
                    oControl.TabStop = False
                Else
                    If oControl.TabStop = False Then
                        oControl.TabStop = True
                    End If
                End If
            End If
        Next oControl
        SetTabStop = bRetValue
    End Function
    ''' <summary>
    ''' With bHide True, rows are handled group by group: a group is hidden (height 0) unless
    ''' IsExistExpr finds a condition in it. With bHide False, every data row gets lRowHeight back.
    ''' Row 0 is the header, so scanning starts at row 1.
    ''' </summary>
    Private Sub FilterExpr(ByRef bHide As Boolean)
        Dim iCount As Integer
        Dim sTempExpression As String
        ' Cleared so that IsExistExpr records the first row of the first kept group.
        lFirstVisibleRow = 0
        fgQ.Redraw = False
        fgQ.Row = 1
        iCount = 1
        If bHide Then
            Do While iCount < fgQ.Rows
                fgQ.Row = iCount
                sTempExpression = fgQ.get_TextMatrix(fgQ.Row, 8) & fgQ.get_TextMatrix(fgQ.Row, 9)
                If IsExistExpr(sTempExpression) = False Then
                    ' Hides every row of the current group until the key changes or the last row
                    ' is passed.
                    Do Until sTempExpression <> (fgQ.get_TextMatrix(fgQ.Row, 8) & fgQ.get_TextMatrix(fgQ.Row, 9))
                        fgQ.set_RowHeight(fgQ.Row, 0)
                        iCount = iCount + 1
                        If iCount = fgQ.Rows Then Exit Do
                        fgQ.Row = iCount
                    Loop
                Else
                    ' Steps over the remaining rows of a kept group so the outer loop resumes at
                    ' the next group.
                    Do
                        iCount = iCount + 1
                    Loop While iCount < fgQ.Rows AndAlso sTempExpression = (fgQ.get_TextMatrix(iCount, 8) & fgQ.get_TextMatrix(iCount, 9))
                End If
            Loop
        Else
            While iCount < fgQ.Rows
                fgQ.Row = iCount
                fgQ.set_RowHeight(fgQ.Row, lRowHeight)
                iCount = iCount + 1
            End While
            fgQ.Row = 1
        End If
        ' The value column is made current before re-entering the cell, so fgQ_EnterCell can
        ' decide about the combo button for that column.
        fgQ.Col = 6
        If bHide = True Then
            If lFirstVisibleRow <> 0 Then
                fgQ.Row = lFirstVisibleRow
                ' LeaveCell hides the editors and EnterCell repositions the button on the first
                ' visible row. EnterCell ignores rows of zero height, which is why a visible row
                ' is chosen here.
                fgQ_LeaveCell(fgQ, New System.EventArgs())
                fgQ_EnterCell(fgQ, New System.EventArgs())
            Else
                ' Every group is hidden, so no cell can show the button.
                cmdTempCombo.Visible = False
            End If
        Else
            fgQ_LeaveCell(fgQ, New System.EventArgs())
            fgQ_EnterCell(fgQ, New System.EventArgs())
            fgQ.Row = 1
        End If
        fgQ.Redraw = True
        fgQ.Refresh()
    End Sub
    'существуют ли строки, ранее раскрытые
    Private Function IsExistExpr(ByRef sLineKey As String) As Boolean
        Dim iCountX As Integer

        IsExistExpr = False
        iCountX = fgQ.Row
        Dim iCountFirst As Integer
        iCountFirst = fgQ.Row
        Do While sLineKey = (fgQ.get_TextMatrix(fgQ.Row, 8) & fgQ.get_TextMatrix(fgQ.Row, 9))
            If IsEmptyString(fgQ.get_TextMatrix(fgQ.Row, 6)) = False _
            Or fgQ.get_TextMatrix(fgQ.Row, 4) = EMPTY_SIGN _
            Or fgQ.get_TextMatrix(fgQ.Row, 4) = NOT_EMPTY_SIGN Then
                If lFirstVisibleRow = 0 Then lFirstVisibleRow = fgQ.Row
                IsExistExpr = True
                Exit Do
            End If
            iCountFirst = iCountFirst + 1
            If iCountFirst = fgQ.Rows Then Exit Do

            fgQ.Row = iCountFirst
        Loop
        fgQ.Row = iCountX
    End Function

    Private Sub chkFilter_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFilter.CheckStateChanged
        ' CBool of CheckState gives False for Unchecked and True for Checked or Indeterminate.
        FilterExpr(CBool(chkFilter.CheckState))
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from scratch while it is hidden and redraw is off.
    ''' </summary>
    Private Sub RefreshTabFind()
        Dim iCount As Integer
        fgQ.Visible = False
        fgQ.Redraw = False
        fgQ.Enabled = True
        MakeColumns(0)
        CloseRS(adoPrimaryRS)
        ' Removing row 2 Rows-2 times leaves the header and row 1. For example, with 5 rows the
        ' loop runs 3 times.
        For iCount = 0 To fgQ.Rows - 3
            fgQ.RemoveItem(2)
        Next iCount
        'стираем 2ю строку, обновляем
        For iCount = 0 To fgQ.Cols - 1
            fgQ.set_TextMatrix(1, iCount, vbNullString)
        Next iCount
        FillGrid()

        ' If the box was checked, this change fires CheckStateChanged, which runs
        ' FilterExpr(False) and restores row heights.
        chkFilter.CheckState = System.Windows.Forms.CheckState.Unchecked
        LightOnOff()
        CheckColWidth()

        fgQ_LeaveCell(fgQ, New System.EventArgs())
        fgQ_EnterCell(fgQ, New System.EventArgs())

        fgQ.Redraw = True
        fgQ.Visible = True
        If fgQ.Visible = True Then fgQ.Focus()
    End Sub

    Private Sub HScroll1_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles HScroll1.Scroll
        ' Reacts only when a scroll ends, so HScroll1_Change runs once per drag instead of for
        ' every intermediate position.
        If eventArgs.Type = System.Windows.Forms.ScrollEventType.EndScroll Then HScroll1_Change(eventArgs.NewValue)
    End Sub

    Private Sub fgQ_ClickEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles fgQ.ClickEvent
        MSHFlexGridEdit(fgQ, txtEdit, System.Windows.Forms.Keys.Space)
    End Sub

    ''' <summary>
    ''' Rows of zero height are hidden by the filter and are ignored.
    ''' </summary>
    Private Sub fgQ_EnterCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles fgQ.EnterCell
        If fgQ.get_RowHeight(fgQ.Row) = 0 Then Exit Sub
        Dim iCount As Integer
        iCount = fgQ.Row
        lblTop.Text = fgQ.get_TextMatrix(iCount, 1) & " "

        ' The drop-down button appears only in value column 6, and only for rows whose type column
        ' 7 is "L" or that have a class in COL_CLASS.
        If fgQ.Col = 6 AndAlso (fgQ.get_TextMatrix(iCount, 7) = "L" Or fgQ.get_TextMatrix(iCount, COL_CLASS) <> vbNullString) Then
            ' Cell coordinates are in twips. The button, one scroll bar wide, is placed at the
            ' right edge of the cell, and the result is converted to pixels for SetBounds.
            cmdTempCombo.SetBounds(CInt(TwipsToPixelsX(PixelsToTwipsX(fgQ.Left) + fgQ.CellLeft + fgQ.CellWidth - m_lWidthHScroll - 8)), CInt(TwipsToPixelsY(PixelsToTwipsY(fgQ.Top) + fgQ.CellTop - 8)), CInt(TwipsToPixelsX(m_lWidthHScroll)), CInt(TwipsToPixelsY(fgQ.CellHeight)))
            cmdTempCombo.Visible = True
        End If
    End Sub

    Private Sub fgQ_KeyDownEvent(ByVal sender As Object, ByVal e As AxMSHierarchicalFlexGridLib.DMSHFlexGridEvents_KeyDownEvent) Handles fgQ.KeyDownEvent
        'relations
        If lRelCounter > 0 And fgQ.Col = 2 Then
            Select Case e.keyCode
                Case System.Windows.Forms.Keys.Up
                    fgQ.Redraw = False
                    While m_sLineKey = fgQ.get_TextMatrix(fgQ.Row, 8) & fgQ.get_TextMatrix(fgQ.Row, 9)
                        If fgQ.Row = 1 Then Exit While
                        fgQ.Row = fgQ.Row - 1
                    End While
                    m_sLineKey = fgQ.get_TextMatrix(fgQ.Row, 8) & fgQ.get_TextMatrix(fgQ.Row, 9)
                    fgQ.Redraw = True
                Case System.Windows.Forms.Keys.Down
                    fgQ.Redraw = False
                    While m_sLineKey = fgQ.get_TextMatrix(fgQ.Row, 8) & fgQ.get_TextMatrix(fgQ.Row, 9)
                        If fgQ.Row = fgQ.Rows - 1 Then Exit While
                        fgQ.Row = fgQ.Row + 1
                    End While
                    m_sLineKey = fgQ.get_TextMatrix(fgQ.Row, 8) & fgQ.get_TextMatrix(fgQ.Row, 9)
                    fgQ.Redraw = True
            End Select
            Exit Sub
        End If
        If cmdTempCombo.Visible = True Then
            If e.keyCode = System.Windows.Forms.Keys.Down Then
                ' Alt+Down on a "[]" row opens the double editor, unless it is already visible. On
                ' any other row it acts like a click on the button.
                If (e.shift And VB6_ShiftConstants.AltMask) <> 0 Then
                    If fgQ.get_TextMatrix(fgQ.Row, 4) = "[]" And fmDouble.Visible = False Then
                        System.Windows.Forms.SendKeys.Send("%{DOWN}")
                        OpenDouble()
                    Else
                        cmdTempCombo_Click(cmdTempCombo, New System.EventArgs())
                    End If
                End If
            End If
        Else
            If fgQ.Col = 4 Then
                If e.keyCode = System.Windows.Forms.Keys.Down Then
                    If (e.shift And VB6_ShiftConstants.AltMask) <> 0 Then
                        ' Without the button, Alt+Down in column 4 starts the editor as if Enter
                        ' were pressed.
                        MSHFlexGridEdit(fgQ, txtEdit, System.Windows.Forms.Keys.Enter)
                    End If
                End If
            End If

        End If

    End Sub

    Private Sub fgQ_KeyPressEvent(ByVal sender As Object, ByVal e As AxMSHierarchicalFlexGridLib.DMSHFlexGridEvents_KeyPressEvent) Handles fgQ.KeyPressEvent
        ' The character code is passed as a Keys value so that typing starts the editor with that
        ' key.
        MSHFlexGridEdit(fgQ, txtEdit, CType(e.keyAscii, System.Windows.Forms.Keys))
    End Sub

    Private Sub fgQ_LeaveCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles fgQ.LeaveCell
        ' Hides every in-cell editor so that none stays over the cell being left.
        cmdTempCombo.Visible = False
        txtEdit.Visible = False
        lvwList.Visible = False
        cboEdit.Visible = False
        fmRel.Visible = False
    End Sub

    Private Sub fgQ_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles fgQ.Scroll
        ' The button is tied to a cell position that scrolling invalidates. An unfinished edit is
        ' cancelled with Escape.
        cmdTempCombo.Visible = False
        If editX.bEditNotComplete Then
            OneLineSQL(txtEdit, System.Windows.Forms.Keys.Escape)
            fgQ.Focus()
        End If
    End Sub

    Private Sub frmSearch_HelpRequested(ByVal sender As System.Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Help.ShowHelp(Me, "mirs.chm", HelpNavigator.KeywordIndex, "Поиск по картотеке")
    End Sub

    Private Sub frmFlxPou_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ' Stored in twips, because fgQ_EnterCell does its arithmetic in twips.
        m_lWidthHScroll = CInt((SystemInformation.VerticalScrollBarWidth * TwipsPerPixelX))
        ' Pushed here and popped in FormClosed, so m_Stack tracks the open search forms.
        m_Stack.Push(Me)
        ' Truncated to 13 characters and used as the CODINSP parameter of the sort query.
        m_sUser = Strings.Left(System.Environment.UserName, 13)
        Dim strExpression As String
        LightOnOff()
        lblTop.Text = fgQ.get_TextMatrix(1, 1)
        Me.Width = frmMain.ClientRectangle.Width - 4
        Call RefreshTabFind()
        Dim iCnt As Integer
        m_sLineKey = fgQ.get_TextMatrix(fgQ.Row, 8) & fgQ.get_TextMatrix(fgQ.Row, 9)
        ' The header height taken after the refresh is the height FilterExpr gives back to rows it
        ' unhides.
        lRowHeight = fgQ.get_RowHeight(0)
        Cursor.Current = System.Windows.Forms.Cursors.Default
        iCnt = 0
        strExpression = CStr(IIf((iCnt > 1), CStr(iCnt), Nothing))
        SpecificExpr1(strExpression)
        ' Checked only after RefreshTabFind has unchecked the box, so the change event applies the
        ' filter to the freshly filled grid.
        If bFilterOn = True Then chkFilter.CheckState = System.Windows.Forms.CheckState.Checked
        SetTabStop()
        cmdTempCombo.BringToFront()
    End Sub

    Private Sub frmSearch_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        m_Stack.Pop()
        ' Finishes any pending edit in txtEdit as the form closes.
        CompleteEdit(txtEdit)
    End Sub
    ''' <summary>
    ''' Puts "SELECT DISTINCT table.* FROM table" in front of the criteria text passed in. For
    ''' example, "VAK" with " WHERE x" gives "SELECT DISTINCT kadrvac.* FROM kadrvac  WHERE x". When
    ''' m_bAdd is set, it also fills strAdd with the insert statement. An unknown group shows a
    ''' message and changes neither argument, and the function returns False.
    ''' </summary>
    Private Function SpecificExpr(ByRef sSqlExpression As String, ByRef strAdd As String) As Boolean
        Dim bRetValue As Boolean
        bRetValue = False
        Select Case m_sGroupName
            Case "POU", "POU1", "POU2", "POU3"
                sSqlExpression = "SELECT DISTINCT uchet_info.* FROM uchet_info " & sSqlExpression
                If m_bAdd = True Then


                    strAdd = ContinueFind2("uchet_info", "NPP", "uid")
                Else
                    strAdd = vbNullString
                End If
            Case "VAK"
                sSqlExpression = "SELECT DISTINCT kadrvac.* FROM kadrvac " & sSqlExpression
                If m_bAdd = True Then


                    strAdd = ContinueFind2("kadrvac", "idvacansy", "uid")
                Else
                    strAdd = vbNullString
                End If
            Case "SOISK", "SOISK1", "SOISK2", "SOISK3"
                sSqlExpression = "SELECT DISTINCT modresreg.* FROM modresreg " & sSqlExpression
                If m_bAdd = True Then


                    strAdd = ContinueFind2("modresreg", "NPP", "uid")
                Else
                    strAdd = vbNullString
                End If
            Case "RES"
                sSqlExpression = "SELECT DISTINCT resume.* FROM resume " & sSqlExpression
                If m_bAdd = True Then

                    strAdd = ContinueFind1("NPP", "uid")
                Else
                    strAdd = vbNullString
                End If
            Case Else
                MsgBox("Ошибка select")
        End Select
        SpecificExpr = bRetValue
    End Function
    ''' <summary>
    ''' Sets the caption for the group and shows the add-new button for every known group except
    ''' "RES".
    ''' </summary>
    Private Sub SpecificExpr1(ByRef strCopyNumber As String)
        Select Case m_sGroupName
            Case "POU"
                Text = "Поиск: Картотека Предприятий: Все предприятия"
                cmdAddNew.Visible = True
            Case "POU1"
                Text = "Поиск: Картотека Предприятий: Прямые работодатели"
                cmdAddNew.Visible = True
            Case "POU2"
                Text = "Поиск: Картотека Предприятий: Частные агентства занятости"
                cmdAddNew.Visible = True
            Case "POU3"
                Text = "Поиск: Картотека Предприятий: Средства массовой информации"
                cmdAddNew.Visible = True
            Case "VAK"
                Text = "Поиск: Картотека вакансий"
                cmdAddNew.Visible = True
            Case "SOISK"
                Text = "Поиск: Картотека резюме: Все резюме"
                cmdAddNew.Visible = True
            Case "SOISK1"
                Text = "Поиск: Картотека резюме: Прямые соискатели"
                cmdAddNew.Visible = True
            Case "SOISK2"
                Text = "Поиск: Картотека резюме: Частные агентства занятости"
                cmdAddNew.Visible = True
            Case "SOISK3"
                Text = "Поиск: Картотека резюме: Средства массовой информации"
                cmdAddNew.Visible = True
            Case "RES"
                Text = "Поиск: Картотека Желаемых профессий"
                cmdAddNew.Visible = False
            Case Else
                MsgBox("Ошибка select")
        End Select
    End Sub
End Class
