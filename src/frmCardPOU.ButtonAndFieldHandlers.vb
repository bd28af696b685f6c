Imports System.Data.OleDb
Imports PelreTec.DalreTroService

Partial Friend Class frmCardPOU
    Inherits System.Windows.Forms.Form

#Region " Обработка кнопок "

    ''' <summary>
    ''' Процедуры, выполняющиеся перед выполнением операций обработки таблиц с отмеченными записями
    ''' </summary>
    ''' <returns>
    ''' true - если нет ошибки
    ''' false - если обнаружена ошибка 
    ''' </returns>
    Private Function CheckedBeforeMassOperation() As Boolean
        ' Exit Function leaves the default False, which callers treat as a failed check. Callers
        ' must make sure KARTPOU_Row exists first, as cmdDelete and cmdOrg do.
        If KARTPOU_Row.IsuidNull Then
            MsgBox("В строке не заполнен uid. Сохраниет форму заново.")
            Exit Function
        End If
        ' Only the POU3 group has extra required fields. Other groups pass once uid is set.
        Select Case m_sGroupName
            Case "POU3" 'СМИ
                If KARTPOU_Row.IsistochpolNull OrElse KARTPOU_Row.istochpol.Trim = vbNullString Then
                    MsgBox("Не заполнено поле Наименование СМИ полное", vbExclamation, "Обязательные поля")
                    ' The field's grandparent is taken as its tab page. That page is selected by
                    ' name, so the field is shown before it gets focus.
                    TabControl1.SelectedTab = TabControl1.TabPages(txtIstochPol.Parent.Parent.Name)
                    txtIstochPol.Focus()
                    Exit Function
                ElseIf KARTPOU_Row.Is_regionNull OrElse KARTPOU_Row._region.Trim = vbNullString Then
                    MsgBox("Не заполнено поле Расположение СМИ", vbExclamation, "Обязательные поля")
                    TabControl1.SelectedTab = TabControl1.TabPages(cmbRegion.Parent.Parent.Name)
                    cmbRegion.Focus()
                    Exit Function
                End If
        End Select
        Return True
    End Function

    ''' <summary>
    ''' Each branch asks for confirmation, marks the current row deleted and sends the changes to
    ''' the service. It then either accepts them, or rolls the row back and restores the position.
    ''' Afterwards the form closes if no card is left.
    ''' </summary>
    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Dim uchet_infoHeaderDT As WDS_TORTEDEX.uchet_infoDataTable = Nothing
        ' Passed to the service calls, and shown as the error text when they return Nothing.
        Dim strError As String = vbNullString

        If KARTPOU_Row Is Nothing Then
            MsgBox("Записей нет.")
            Exit Sub
        End If

        If Not CheckedBeforeMassOperation() Then Exit Sub

        Select Case m_sGroupName
            Case "POU3" 'СМИ
                If MsgBox("ВНИМАНИЕ! При удалении СМИ будут удалены все его ПРЕДПРИЯТИЯ и ВСЕ ВАКАНСИИ КАЖДОГО ПРЕДПРИЯТИЯ! " & vbNewLine & _
                           "Вы действительно желаете полностью удалить карточку СМИ ?", _
                           MsgBoxStyle.YesNo, "Удаление карточки") = MsgBoxResult.Yes Then
                    ' Receives the dataset the service returns. Nothing means the save failed.
                    Dim uchet_infoHeaderRow As WDS_TORTEDEX
                    Dim BsPos As Integer
                    Dim ex As Exception

                    uchet_infoHeaderRow = Nothing
                    ' Saved before Delete because the binding position shifts when the row goes.
                    ' It is restored after RejectChanges brings the row back.
                    BsPos = KARTPOUBindingSource.Position
                    ' Delete only marks the row. Nothing reaches the database until the service
                    ' call below.
                    KARTPOU_Row.Delete()

                    Try

                        ' GetChanges is Nothing when there is nothing to send. For example, a card
                        ' that was never saved is an Added row, and deleting it removes it
                        ' outright, so the code goes straight to AcceptChanges.
                        If Not DS_POU1.uchet_info.GetChanges Is Nothing Then
                            ' вызов метода на сервисе

                            If g_WEB_SERVICE = WEB_SERVICE.Yes Then
                                ' This branch sends the changes of the whole DS_POU1 dataset, not
                                ' only those of uchet_info.
                                uchet_infoHeaderRow = oService.uchet_infoHeaderUpdate(CType(DS_POU1.GetChanges, WDS_TORTEDEX), strError)
                            Else
                                uchet_infoHeaderRow = TestService.uchet_infoHeaderUpdate(CType(DS_POU1.GetChanges, WDS_TORTEDEX), strError)
                            End If

                            ' RejectChanges returns the deleted row to its unchanged state, so the
                            ' card reappears.
                            If uchet_infoHeaderRow Is Nothing Then ' Произошла неудачная вставка записи
                                ' Вернуть строку
                                DS_POU1.uchet_info.RejectChanges()

                                MsgBox(strError)

                                KARTPOUBindingSource.Position = BsPos
                                Exit Sub
                            End If

                        End If

                        ' AcceptChanges removes the deleted row for good, so a later save won't
                        ' send it again.
                        DS_POU1.uchet_info.AcceptChanges()

                        MsgBox("Удалено")
                    Catch ex
                        ' Any exception takes the same rollback path as a Nothing result.
                        DS_POU1.uchet_info.RejectChanges()
                        KARTPOUBindingSource.Position = BsPos
                        MsgBox(ex.Message)
                    End Try

                End If
            ' POU3_3 cards are enterprises created from a media card in cmdAddClick. They are
            ' deleted the same way as other enterprises.
            Case "POU", "POU1", "POU2", "POU3_3"  'Предприятие
                If MsgBox("ВНИМАНИЕ! При удалении предприятия будут удалены все его ВАКАНСИИ! " & vbNewLine & _
                            "Вы действительно желаете полностью удалить карточку ?", _
                            MsgBoxStyle.YesNo, "Удаление карточки") = MsgBoxResult.Yes Then
                    Dim BsPos As Integer
                    Dim ex As Exception

                    BsPos = KARTPOUBindingSource.Position
                    KARTPOU_Row.Delete()

                    Try
                        'Получаем все измененные строки даже не обязательно выбранные 
                        '  Изменения есть 
                        If DS_POU1.uchet_info.GetChanges IsNot Nothing Then
                            '   вызов метода на сервисе
                            If g_WEB_SERVICE = WEB_SERVICE.Yes Then
                                ' Only the uchet_info changes go to the service here, cast to the
                                ' typed table.
                                uchet_infoHeaderDT = oService.uchet_infoTableUpdate(CType(DS_POU1.uchet_info.GetChanges, WDS_TORTEDEX.uchet_infoDataTable), strError)
                            End If

                            If uchet_infoHeaderDT Is Nothing Then ' Произошла неудачная вставка записи
                                '       вернуть строку
                                DS_POU1.uchet_info.RejectChanges()

                                MsgBox(strError)

                                KARTPOUBindingSource.Position = BsPos
                                Exit Sub
                            End If
                        End If

                        '  применяем изменения
                        DS_POU1.uchet_info.AcceptChanges()

                        MsgBox("Удалено")
                    Catch ex
                        DS_POU1.uchet_info.RejectChanges()
                        KARTPOUBindingSource.Position = BsPos
                        MsgBox(ex.Message)
                    End Try
                End If
            Case Else
                MsgBox("Неожиданная ошибка. m_sGroupName = " & m_sGroupName)
        End Select

        ' Runs after every branch, including a declined confirmation.
        KARTPOUPositionChanged()

        ' With no current card left, the form closes. An emptied table instead gets a new blank
        ' card.
        If KARTPOU_Row Is Nothing Then
            Me.Close()
        Else
            If DS_POU1.uchet_info.Rows.Count = 0 Then
                cmdAddClick()
            End If
        End If
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        KARTPOUSave()
    End Sub

    ''' <summary>
    ''' Needs a saved card with a current row. The vacancy query is filtered per group, and the
    ''' result opens in frmCardVak_tab over this form.
    ''' </summary>
    Private Sub cmdVak_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVak.Click
        If Not IsKARTPOUSaved() Then
            MsgBox("Сначала необходимо сохранить карточку предприятия! ", MsgBoxStyle.Exclamation, "Открытие формы.")
            Exit Sub
        End If

        If KARTPOU_Row Is Nothing Then
            MsgBox("Отсутствует текущая запись")
            Exit Sub
        End If

        Dim kadrvacDT As WDS_TORTEDEX.kadrvacDataTable
        Dim frmCardVak_tab As frmCardVak_tab
        Dim computerStack As Stack

        ' Derived columns work as follows. stagspec counts months, so 30 gives stag_let 2 and
        ' stag_mes 6. FL_SEL is 1 on every row. The cloked join turns the last two characters of
        ' codprof into zeros, so '123456' matches COD '123400'. prod_hran is chosen from the days
        ' between date_add and date_end, tested in the order over 168, over 84, over 31, then at
        ' most 7, 14 or 21; anything else (22 to 31) gives '00000$911M', and 10 days gives
        ' '00000$912N'. The LEFT JOINs and ifnull keep vacancies whose references are missing.
        Dim strSQL As String = "SELECT kadrvac.idvacansy " &
" ,kadrvac.uid " &
" ,kadrvac.unid " &
" ,kadrvac.codprof " &
" ,kadrvac.utprof " &
" , kadrvac.viddejt " &
" , kadrvac.graf " &
" , kadrvac.doljnost " &
" , kadrvac.placerab " &
" , kadrvac.zan " &
" , kadrvac.oplatafrom " &
" , kadrvac.oplatato " &
" , kadrvac.kolvak " &
" , kadrvac.obraz " &
" , kadrvac.stag " &
" , kadrvac.nac " &
" , kadrvac.pol " &
" , kadrvac.vozrastfrom " &
" , kadrvac.vozrastto " &
" , kadrvac.dolg_obyaz " &
" , kadrvac.dolg_znat " &
" , kadrvac.treb_kval " &
" , kadrvac.date_add " &
" , kadrvac.date_end " &
" , kadrvac.fl_bolashak " &
" , kadrvac.oldspec_gr " &
" , kadrvac.oldspec_pgr " &
" , kadrvac.oldspec_sp " &
" , kadrvac.COD_SPEC " &
" , kadrvac.COD_KVAL " &
" , kadrvac.NAME_KVAL " &
" , kadrvac.NAME_SUBSP " &
" , kadrvac.FL_VO " &
" , kadrvac.stagspec " &
" , kadrvac.notinquiry " &
" , kadrvac.urobr " &
" , kadrvac.NPP " &
" , kadrvac.LINE_VER " &
" , kadrvac.url " &
" , kadrvac.DATEIZ " &
" , kadrvac.show_count " &
" , uchet_info.namekr AS pou_name " &
" , concat(ifnull(cloked.NAME_KR_R,''), ' -->', ifnull(sprprf.NAME_KR_R,'')) AS prof_name " &
" , kadrvac.stagspec DIV 12 AS stag_let " &
" , kadrvac.stagspec MOD 12 AS stag_mes " &
" , 1 AS FL_SEL " &
" , concat(ifnull(KVAL.codspec,''), ' ', ifnull(KVAL.NAMEKVAL_R, ''), ' ', ifnull(kadrvac.NAME_KVAL, '')) AS deKVAL " &
" , concat(ifnull(SPEC.codspec,''), '  ', ifnull(SPEC.NAMESPEC_R,'')) AS deSPEC " &
" , (  " &
"CASE  " &
"WHEN datediff(kadrvac.date_end, `kadrvac`.`date_add`) > 168 THEN  " &
"'00000$916M'  " &
"ELSE  " &
"CASE  " &
"WHEN datediff(kadrvac.date_end, `kadrvac`.`date_add`) > 84 THEN  " &
"'00000$913M'  " &
"ELSE  " &
"CASE  " &
"WHEN datediff(kadrvac.date_end, `kadrvac`.`date_add`) > 31 THEN  " &
"'00000$912M'  " &
"ELSE  " &
"CASE  " &
"WHEN datediff(kadrvac.date_end, `kadrvac`.`date_add`) <= 7 THEN  " &
"'00000$911N'  " &
"ELSE  " &
"CASE  " &
"WHEN datediff(kadrvac.date_end, `kadrvac`.`date_add`) <= 14 THEN  " &
"'00000$912N'  " &
"ELSE  " &
"CASE  " &
"WHEN datediff(kadrvac.date_end, `kadrvac`.`date_add`) <= 21 THEN  " &
"'00000$913N'  " &
"ELSE  " &
"'00000$911M'  " &
"End  " &
"End  " &
"End  " &
"End  " &
"End  " &
"END) AS prod_hran " &
", uchet_info.gorod AS pou_gorod " &
", uchet_info.region AS pou_region  " &
"FROM  kadrvac   " &
"LEFT JOIN uchet_info ON kadrvac.NPP = uchet_info.NPP " &
"LEFT JOIN cl_spec AS SPEC  ON SPEC.CODSPEC = kadrvac.COD_SPEC  " &
"LEFT JOIN cl_spec AS KVAL ON KVAL.CODSPEC = kadrvac.COD_KVAL  " &
"LEFT JOIN sprprf ON kadrvac.codprof = sprprf.COD  " &
"LEFT JOIN sprprf AS cloked ON rpad(mid(kadrvac.codprof, 1, length(kadrvac.codprof) - 2), length(kadrvac.codprof), '0') = cloked.COD "

        ' Stays Nothing for an unknown group, and frmCardVak_tab is then opened with Nothing.
        kadrvacDT = Nothing
        Select Case m_sGroupName
            Case "POU", "POU1", "POU3_3" 'точка приема заявок, агентство занятости, Учреждение СМИ
                If g_WEB_SERVICE = WEB_SERVICE.Yes Then
                    ' The web service fills by NPP, while the local test path appends the same
                    ' filter to strSQL. NPP is numeric, so it goes in unquoted.
                    kadrvacDT = oService.kadrvacFillbyNPP(KARTPOU_Row.NPP)
                Else
                    kadrvacDT = TestService.kadrvacFillFree(strSQL & " WHERE kadrvac.NPP = " & KARTPOU_Row.NPP).kadrvac
                End If

            Case "POU2" 'Предприятие
                ' POU2 and POU3 filter by pou_type, uid, city and full name instead of NPP.
                ' Vacancies of every card sharing those values are therefore loaded. Text values
                ' pass through SqlText.
                strSQL &= " WHERE uchet_info.pou_type = '" & 2 & "' AND uchet_info.uid = '" & KARTPOU_Row.uid & "' AND uchet_info.GOROD = '" & SqlText(KARTPOU_Row.gorod) & "' AND uchet_info.namepol = '" & SqlText(KARTPOU_Row.namepol) & "'"
                If g_WEB_SERVICE = WEB_SERVICE.Yes Then
                    kadrvacDT = oService.kadrvacFillFree(strSQL).kadrvac
                Else
                    kadrvacDT = TestService.kadrvacFillFree(strSQL).kadrvac
                End If

            Case "POU3" 'СМИ
                strSQL &= " WHERE uchet_info.pou_type = '" & 3 & "' AND uchet_info.uid = '" & KARTPOU_Row.uid & "' AND uchet_info.GOROD = '" & SqlText(KARTPOU_Row.gorod) & "' AND uchet_info.namepol = '" & SqlText(KARTPOU_Row.namepol) & "'"
                If g_WEB_SERVICE = WEB_SERVICE.Yes Then
                    kadrvacDT = oService.kadrvacFillFree(strSQL).kadrvac
                Else
                    kadrvacDT = TestService.kadrvacFillFree(strSQL).kadrvac
                End If
            Case Else
                MsgBox("Неожиданная ошибка. m_sGroupName = " & m_sGroupName)
        End Select

        ' The new form shares this form's MDI parent and is placed over it after Show.
        ' computerStack, which holds this form, is handed to it as m_Stack.
        frmCardVak_tab = New frmCardVak_tab(kadrvacDT, m_sGroupName)
        computerStack = New Stack

        computerStack.Push(Me)
        frmCardVak_tab.m_Stack = computerStack
        frmCardVak_tab.MdiParent = Me.MdiParent
        frmCardVak_tab.Show()
        frmCardVak_tab.SetBounds(Me.Left, Me.Top, Me.Width, Me.Height)
    End Sub

#End Region

    ''' <summary>
    ''' Экранирует текстовое значение для подстановки в строковый литерал SQL
    ''' </summary>
    Private Shared Function SqlText(ByVal sValue As String) As String
        ' Backslashes are doubled because MySQL reads them as escapes in string literals, and
        ' quotes are doubled so they stay inside the literal. For example, a'b\c becomes a''b\\c.
        Return Replace(Replace(sValue, "\", "\\"), "'", "''")
    End Function

    ''' <summary>
    ''' When the binding source is chained to another BindingSource, its position is copied to that
    ''' source so both show the same row. A position of -1 (empty list) is left alone.
    ''' </summary>
    Private Sub KARTPOUSyncBS()
        Dim BindFormPosition As Integer

        BindFormPosition = KARTPOUBindingSource.Position
        If (TypeOf KARTPOUBindingSource.DataSource Is BindingSource) And (BindFormPosition >= 0) Then
            CType(KARTPOUBindingSource.DataSource, BindingSource).Position = BindFormPosition
        End If
    End Sub

    Private Sub BindingNavigatorMoveNextItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveNextItem.Click
        ' The move happens only if the pending-edit check passes. Otherwise the user stays on the
        ' current card.
        If Not IsKARTPOUEndEdit(END_EDIT.NavigatorMove) Then Exit Sub
        KARTPOUBindingSource.MoveNext()
    End Sub

    Private Sub BindingNavigatorMoveLastItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveLastItem.Click
        If Not IsKARTPOUEndEdit(END_EDIT.NavigatorMove) Then Exit Sub
        KARTPOUBindingSource.MoveLast()
    End Sub

    Private Sub BindingNavigatorMovePreviousItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMovePreviousItem.Click
        If Not IsKARTPOUEndEdit(END_EDIT.NavigatorMove) Then Exit Sub
        KARTPOUBindingSource.MovePrevious()
    End Sub

    Private Sub BindingNavigatorMoveFirstItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveFirstItem.Click
        If Not IsKARTPOUEndEdit(END_EDIT.NavigatorMove) Then Exit Sub
        KARTPOUBindingSource.MoveFirst()
    End Sub

    ''' <summary>
    ''' Adds a blank card with defaults for the current group. For POU3_3, the new card inherits its
    ''' media fields from the card shown before it.
    ''' </summary>
    Public Sub cmdAddClick()
        Dim tblKARTPOU As WDS_TORTEDEX.uchet_infoDataTable
        Dim drKARTPOU As WDS_TORTEDEX.uchet_infoRow
        Dim NPP As Integer

        Try

            If Not IsKARTPOUSaved() Then
                MsgBox("Сначала необходимо сохранить карточку предприятия! ", MsgBoxStyle.Exclamation, "Добавление записи.")
                Exit Sub
            End If

            ' The current row is copied first because KARTPOU_Row follows the binding position,
            ' and after AddNew it is the new row. The copy keeps the previous card's values for
            ' POU3_3.
            tblKARTPOU = New WDS_TORTEDEX.uchet_infoDataTable
            tblKARTPOU.ImportRow(KARTPOU_Row)

            ' AddNew returns the new item, and its index becomes the position, which makes it the
            ' current card.
            KARTPOUBindingSource.Position = KARTPOUBindingSource.IndexOf(KARTPOUBindingSource.AddNew())
            KARTPOU_Row.datebeg = Date.Now()
            KARTPOU_Row.uid = obj_Shared.DefaultSettings_UID
            KARTPOU_Row.LINE_VER = 0
            KARTPOU_Row.fl_visible = 0
            KARTPOU_Row.fairgrounds = 0

            lblNameInfo.Text = vbNullString


            Select Case m_sGroupName
                ' POU leaves pou_type unset.
                Case "POU"
                Case "POU1"
                    KARTPOU_Row.pou_type = 1
                Case "POU2"
                    KARTPOU_Row.pou_type = 2
                Case "POU3"
                    KARTPOU_Row.pou_type = 3
                Case "POU3_3"
                    KARTPOU_Row.pou_type = 3
                    drKARTPOU = tblKARTPOU.Item(0)
                    KARTPOU_Row.istochpol = drKARTPOU.istochpol
                    ' istochkr is copied only when set, while istochpol and region are copied as
                    ' they are.
                    If Not drKARTPOU.IsistochkrNull Then
                        KARTPOU_Row.istochkr = drKARTPOU.istochkr
                    End If
                    KARTPOU_Row._region = drKARTPOU._region
                Case Else
                    MsgBox("Неожиданная ошибка. m_sGroupName = " & m_sGroupName)
            End Select

            ' Length is used as a truth value. If any row has FL_SEL set, the new card is selected
            ' too, with -1 (the Visual Basic True).
            If DS_POU1.uchet_info.Select("FL_SEL <> 0").Length Then
                KARTPOU_Row.FL_SEL = -1
            End If

            ' NPP is captured before EndEdit. If committing the new row moves the binding to a row
            ' with a different NPP, SetBindToRow puts it back on the new card.
            If KARTPOU_Row IsNot Nothing Then
                NPP = KARTPOU_Row.NPP
                KARTPOUBindingSource.EndEdit()
                If NPP <> KARTPOU_Row.NPP Then SetBindToRow(KARTPOUBindingSource, "NPP = " & NPP)
            End If

            ' Cleared after the defaults are filled in, so the defaults alone don't leave the flag
            ' set.
            IsDS_POUChanged = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        Call cmdAddClick()
    End Sub

    Private Sub cmbGorod_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbGorod.KeyDown
        ' Every key is marked handled, so the list's own key handling doesn't act on it.
        e.Handled = True
    End Sub

    Private Sub cmbAutoRegion_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbAutoRegion.KeyDown
        e.Handled = True
    End Sub

    Private Sub cmbRegion_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbRegion.KeyDown
        e.Handled = True
    End Sub

    ''' <summary>
    ''' An empty box clears outnum. Otherwise the text must be a whole number from 1 to
    ''' Integer.MaxValue. OrElse checks the range before CInt runs, so '3000000000' is rejected
    ''' without an overflow. '2.5' fails because CInt gives 2.
    ''' </summary>
    Private Sub txtVsego_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtVsego.Validating
        ' The old error is cleared first, so a corrected value removes the mark.
        ErrorProvider1.SetError(txtVsego, vbNullString)
        ' Closing the form under Mono validates this box also on a card left without a row.
        If KARTPOU_Row Is Nothing Then Exit Sub
        If txtVsego.Text.Trim = vbNullString Then
            If Not KARTPOU_Row.IsoutnumNull Then
                KARTPOU_Row.SetoutnumNull()
            End If
            KARTPOU_Row.ClearErrors()
        Else
            If Not IsNumeric(txtVsego.Text) Then
                e.Cancel = True
                ErrorProvider1.SetError(txtVsego, "Поле должно быть числовым")
            Else
                If CDbl(txtVsego.Text) <= 0 OrElse CDbl(txtVsego.Text) > Integer.MaxValue OrElse CDbl(txtVsego.Text) <> CInt(txtVsego.Text) Then
                    e.Cancel = True
                    ErrorProvider1.SetError(txtVsego, "Поле должно быть целым и больше 0")
                End If
            End If
        End If
    End Sub

    Private Sub cmbType_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbType.Validating
    End Sub

    ''' <summary>
    ''' Only an empty RNN is handled, by setting rnn to null. Any other text passes unchecked.
    ''' </summary>
    Private Sub txtRNN_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtRNN.Validating
        ErrorProvider1.SetError(txtRNN, vbNullString)
        If txtRNN.Text.Trim = vbNullString AndAlso KARTPOU_Row IsNot Nothing Then
            If Not KARTPOU_Row.IsrnnNull Then
                KARTPOU_Row.SetrnnNull()
            End If
            KARTPOU_Row.ClearErrors()
        End If
    End Sub

    ''' <summary>
    ''' Возвращает сообщения об ошибках сохранения
    ''' </summary>
    ''' <returns>String</returns>
    Public Function CatchMessage(ByVal ex As Exception) As String
        ' A message holding this HRESULT text is treated as a change by another user. The row is
        ' reloaded by NPP, merged and accepted, and the binding returns to it.
        If InStr(ex.Message, "HRESULT:0x81234567") Then
            DS_POU1.uchet_info.Merge(obj_Shared.oService.uchet_infoFillByNPP(KARTPOU_Row.NPP))
            ' AcceptChanges covers the whole uchet_info table, so any other unsaved edits in it
            ' are accepted too and won't be sent.
            DS_POU1.uchet_info.AcceptChanges()
            SetBindToRow(KARTPOUBindingSource, "NPP = " & KARTPOU_Row.NPP)
            CatchMessage = "Запись была измененена другим пользователем." & vbNewLine & _
                           "Запись не сохранена! Загружена новая версия строки"
        Else
            CatchMessage = ex.Message
        End If
    End Function

    Private Sub cmbGorod_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGorod.Validated
        ' Closing the form under Mono validates this list also on a card left without a row.
        If KARTPOU_Row Is Nothing Then Exit Sub
        If Not KARTPOU_Row.IsgorodNull Then
            ' The first two characters of gorod are the key looked up in clcz, so gorod '0512'
            ' queries coduoz '05'. The OleDb ? placeholder takes its parameter by position.
            lblObl.Text = CStr(OleDbHelper.ExecuteScalar(ConnectionString, CommandType.Text, "SELECT NAME_KR_R FROM clcz WHERE coduoz=?", New OleDbParameter("@coduoz", Mid(KARTPOU_Row.gorod, 1, 2))))
        Else
            lblObl.Text = ""
        End If
    End Sub

    Private Sub KARTPOUBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles KARTPOUBindingSource.PositionChanged
        KARTPOUPositionChanged()
    End Sub

    Private Sub cmbVIDDEJT_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbVIDDEJT.KeyDown
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Lists the pou_type 3 cards that share this card's uid, region and full media name, shown in
    ''' frmOrg_view in POU3_3 mode. FL_SEL starts at 0, and ifnull gives defaults to null flags, uid
    ''' and texts.
    ''' </summary>
    Private Sub cmdOrg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOrg.Click
        If Not IsKARTPOUSaved() Then
            MsgBox("Сначала необходимо сохранить карточку предприятия! ", MsgBoxStyle.Exclamation, "Открытие формы.")
            Exit Sub
        End If

        If KARTPOU_Row Is Nothing Then
            MsgBox("Отсутствует текущая запись")
            Exit Sub
        End If
        If Not CheckedBeforeMassOperation() Then Exit Sub
        Dim strSQL As String = "SELECT uchet_info.NPP , uchet_info.region , ifnull(uchet_info.uid, 0) as  uid , ifnull(uchet_info.namepol,'') as namepol ," &
" uchet_info.namekr , uchet_info.viddejt , ifnull(uchet_info.gorod,'') as gorod ," &
" uchet_info.address , uchet_info.fax , uchet_info.familyk , uchet_info.namek ," &
" uchet_info.otchk , uchet_info.phonek , uchet_info.mobilk , uchet_info.emailk ," &
" uchet_info.rnn , uchet_info.outnum , uchet_info.adrwww , uchet_info.descript ," &
" uchet_info.dateiz , uchet_info.datebeg , uchet_info.pou_type , ifnull(uchet_info.fairgrounds, FALSE) AS fairgrounds ," &
" uchet_info.icq , uchet_info.agent , uchet_info.skype , ifnull(uchet_info.fl_visible, FALSE) AS fl_visible ," &
" uchet_info.LINE_VER , uchet_info.url , uchet_info.avatar , 0 AS FL_SEL ," &
" uchet_info.istochnpp , uchet_info.istochpol , uchet_info.istochkr " &
" FROM  uchet_info   WHERE uchet_info.pou_type = '" & 3 & "' AND uchet_info.uid = '" & KARTPOU_Row.uid &
"' AND uchet_info.region = '" & SqlText(If(KARTPOU_Row.Is_regionNull, vbNullString, KARTPOU_Row._region)) & "' AND uchet_info.istochpol = '" & SqlText(If(KARTPOU_Row.IsistochpolNull, vbNullString, KARTPOU_Row.istochpol)) & "'"
        Dim uchet_infoDT As WDS_TORTEDEX = Nothing
        If g_WEB_SERVICE = WEB_SERVICE.Yes Then uchet_infoDT = oService.uchet_infoFillFree(strSQL) Else uchet_infoDT = TestService.uchet_infoFillFree(strSQL)
        Dim frmOrg_view As frmOrg_view = New frmOrg_view(uchet_infoDT.uchet_info, "POU3_3")
        ' Shows group-specific columns. These names must match the columns of the frmOrg_view
        ' grid.
        Select Case Me.m_sGroupName
            Case "POU3"
                frmOrg_view.dgvPOU.Columns("istochpol").Visible = True
            Case "POU2"
                frmOrg_view.dgvPOU.Columns("REGION").Visible = True
            Case "POU"
                frmOrg_view.dgvPOU.Columns("cmbTypePOU").Visible = True
                frmOrg_view.dgvPOU.Columns("REGION").Visible = True
        End Select
        frmOrg_view.MdiParent = Me.MdiParent
        ' Bounds are set both before and after Show, at the top left of the MDI client.
        frmOrg_view.SetBounds(0, 0, Me.Width, Me.Height)
        frmOrg_view.Show()
        frmOrg_view.SetBounds(0, 0, Me.Width, Me.Height)
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Dim patternTab As String

        patternTab = TabControl1.SelectedTab.Name

        Select Case patternTab
            Case "TabPage2" 'Архив вакансий
                ' Archive vacancies for the current NPP are fetched through obj_Shared.oService,
                ' only when TabPage2 is shown and archiv_vac is still empty.
                If DS_POU1.archiv_vac.Rows.Count = 0 Then
                    DS_POU1.archiv_vac.Merge(obj_Shared.oService.archiv_vacFillbyNPP(KARTPOU_Row.NPP))
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Also handles TabControl1.Validating, so leaving the tab control re-checks the date box.
    ''' ValidateDateTime normalizes the text before IsValidDate checks it. An empty mask sets
    ''' datebeg to null.
    ''' </summary>
    Private Sub txtDATEBEG_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TabControl1.Validating, txtDATEBEG.Validating
        ErrorProvider1.SetError(txtDATEBEG, vbNullString)
        If Not IsMaskedTextEmpty(txtDATEBEG) Then
            txtDATEBEG.Text = ValidateDateTime(txtDATEBEG.Text)
            If Not IsValidDate(txtDATEBEG.Text) Then
                e.Cancel = True
                ErrorProvider1.SetError(txtDATEBEG, "Неправильная дата")
            End If
        ElseIf Not KARTPOU_Row Is Nothing Then
            KARTPOU_Row.SetdatebegNull()
            KARTPOU_Row.ClearErrors()
        End If
    End Sub

    Private Sub cmbAutoRegion_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbAutoRegion.KeyPress
        e.Handled = True
    End Sub
End Class
