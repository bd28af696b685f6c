' Handles the card form's buttons, record navigation and field events for modresreg cards: adding
' a card, deleting one through an update service, picking a specialty, and keeping qualification
' fields in step with the education code. Nearly every handler works on KARTKPU_Row and
' KARTKPUBindingSource over the DS_KPU dataset, and branches on m_sGroupName, which selects the
' kind of card being edited (SOISK to SOISK3_6). Adding a card and choosing a specialty both end
' the binding edit and, if that changes the row's NPP, rebind to the captured NPP. Deletion first
' checks required fields with CheckedBeforeMassOperation, then sends pending changes to
' obj_Shared.oService or TestService depending on g_WEB_SERVICE, rejecting local changes when that
' fails. Several combo boxes swallow keystrokes so their values come only from their lists.
Imports PelreTec.Utils
Imports System.ComponentModel
Imports ClassShared

Partial Class frmKPU
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds a new card at the end of the binding list, fills default fields, and for SOISK2_5 and
    ''' SOISK3_6 copies selected fields from the card that was current before the add. Also called
    ''' from cmdDelete_Click when the table is left empty.
    ''' </summary>
    Public Sub cmdAddClick()
        Dim iNPP As Integer
        Try
            ' The add is refused whenever the current card is not saved; the warning is shown only
            ' if DS_KPU actually holds pending changes, so an unsaved but unchanged card exits
            ' silently.
            If Not IsKARTKPUSaved() Then
                If DS_KPU.GetChanges Is Nothing = False Then
                    MsgBox("Сначала необходимо сохранить карточку! ", MsgBoxStyle.Exclamation, "Добавление записи.")
                End If
                Exit Sub
            End If
            ' Constraints are switched off before the new row is created, so a half-filled row
            ' does not raise constraint errors while its defaults are being set.
            DS_KPU.EnforceConstraints = False
            ' The current card is copied into a separate table before AddNew, because after the
            ' position moves KARTKPU_Row is the new row and the old values are needed for the copy
            ' cases below.
            Dim DS_KPUToRestore As New DalreTroService.WDS_TORTEDEX.modresregDataTable
            DS_KPUToRestore.ImportRow(KARTKPU_Row)

            ' AddNew returns the new item; IndexOf turns it into a position so the binding source
            ' makes it current and the assignments below land on it.
            KARTKPUBindingSource.Position = KARTKPUBindingSource.IndexOf(KARTKPUBindingSource.AddNew())
            KARTKPU_Row.DATEBEG = Date.Now
            KARTKPU_Row.uid = obj_Shared.DefaultSettings_UID
            KARTKPU_Row.LINE_VER = 0
            KARTKPU_Row.fl_show_sex_age = 0
            KARTKPU_Row.FL_VO = 0
            lblNameInfo.Text = Nothing

            ' PASSWD is set from the group name: SOISK1 gives 1, SOISK2 and SOISK2_5 give 2,
            ' SOISK3 and SOISK3_6 give 3; SOISK leaves it at the row's default.
            Select Case m_sGroupName
                Case "SOISK"
                Case "SOISK1"
                    KARTKPU_Row.PASSWD = 1
                Case "SOISK2"
                    KARTKPU_Row.PASSWD = 2
                Case "SOISK2_5"
                    KARTKPU_Row.PASSWD = 2
                    ' Item(0) is the single row imported above. Nullable columns are copied only
                    ' when the source is not null, since reading a null typed column throws;
                    ' namepol and GOROD are copied without that check.
                    Dim row As DalreTroService.WDS_TORTEDEX.modresregRow = DS_KPUToRestore.Item(0)
                    KARTKPU_Row.namepol = row.namepol
                    If row.IsnamekrNull = False Then KARTKPU_Row.namekr = row.namekr
                    If row.IsFAMNull = False Then KARTKPU_Row.FAM = row.FAM
                    If row.IsIMNull = False Then KARTKPU_Row.IM = row.IM
                    If row.IsOTNull = False Then KARTKPU_Row.OT = row.OT
                    If row.IsDATERGNull = False Then KARTKPU_Row.DATERG = row.DATERG
                    If row.IsPOLNull = False Then KARTKPU_Row.POL = row.POL
                    KARTKPU_Row.GOROD = row.GOROD
                    If row.IsADDRESSNull = False Then KARTKPU_Row.ADDRESS = row.ADDRESS
                    If row.IsicqNull = False Then KARTKPU_Row.icq = row.icq
                    If row.IsagentNull = False Then KARTKPU_Row.agent = row.agent
                    If row.IsskypeNull = False Then KARTKPU_Row.skype = row.skype
                    If row.IsadrwwwNull = False Then KARTKPU_Row.adrwww = row.adrwww
                    If row.IsTELNull = False Then KARTKPU_Row.TEL = row.TEL
                    If row.IsMOBILNull = False Then KARTKPU_Row.MOBIL = row.MOBIL
                    If row.IsFAXNull = False Then KARTKPU_Row.FAX = row.FAX
                    If row.IsdescriptNull = False Then KARTKPU_Row.descript = row.descript
                Case "SOISK3"
                    KARTKPU_Row.PASSWD = 3
                Case "SOISK3_6"
                    KARTKPU_Row.PASSWD = 3
                    ' SOISK3_6 copies only region, full and short name and description from the
                    ' previous card.
                    Dim row As DalreTroService.WDS_TORTEDEX.modresregRow = DS_KPUToRestore.Item(0)
                    KARTKPU_Row._REGION = row._REGION
                    KARTKPU_Row.namepol = row.namepol
                    If row.IsnamekrNull = False Then KARTKPU_Row.namekr = row.namekr
                    If row.IsdescriptNull = False Then KARTKPU_Row.descript = row.descript
                Case Else
                    MsgBox("Неожиданная ошибка. sGroupName = " & m_sGroupName)
            End Select

            ' If any card in the table is marked as selected (FL_SEL not zero), the new card is
            ' marked too with -1, so it joins the current selection.
            If DS_KPU.modresreg.Select("FL_SEL <> 0").Length <> 0 Then
                KARTKPU_Row.FL_SEL = -1
            End If
            ' NPP is captured before EndEdit; if committing the row changes its NPP, the binding
            ' is moved to the row whose NPP equals the captured value.
            If Not KARTKPU_Row Is Nothing Then
                iNPP = KARTKPU_Row.NPP
                KARTKPUBindingSource.EndEdit()
                If iNPP <> KARTKPU_Row.NPP Then _
                    Utils.SetBindToRow(KARTKPUBindingSource, "NPP = " & iNPP.ToString)
            End If
            ' The change flag is reset after the defaults are committed, so the freshly prefilled
            ' card does not count as a user edit.
            IsDS_KPUChanged = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    'Частные методы, выполнения которых можно просто запретить
    Private Sub BindingNavigatorMoveNextItem_Click( _
    ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    BindingNavigatorMoveNextItem.Click
        ' Each navigator move happens only when IsKARTKPUEndEdit with NavigatorMove allows leaving
        ' the current card; otherwise the position stays unchanged.
        If IsKARTKPUEndEdit(END_EDIT.NavigatorMove) = False Then Exit Sub
        KARTKPUBindingSource.MoveNext()
    End Sub
    Private Sub BindingNavigatorMoveLastItem_Click( _
   ByVal sender As Object, ByVal e As System.EventArgs) Handles _
   BindingNavigatorMoveLastItem.Click
        If IsKARTKPUEndEdit(END_EDIT.NavigatorMove) = False Then Exit Sub
        KARTKPUBindingSource.MoveLast()
    End Sub
    Private Sub BindingNavigatorMovePreviousItem_Click( _
    ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    BindingNavigatorMovePreviousItem.Click
        If IsKARTKPUEndEdit(END_EDIT.NavigatorMove) = False Then Exit Sub
        KARTKPUBindingSource.MovePrevious()
    End Sub
    Private Sub BindingNavigatorMoveFirstItem_Click( _
    ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    BindingNavigatorMoveFirstItem.Click
        If IsKARTKPUEndEdit(END_EDIT.NavigatorMove) = False Then Exit Sub
        KARTKPUBindingSource.MoveFirst()
    End Sub
    Private Sub cmdAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        cmdAddClick()
    End Sub
    Private Sub cmdClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Deletes the current card after confirmation and sends the deletion to the update service. On
    ''' a null result or an exception the local change is rejected and the old position restored.
    ''' </summary>
    Private Sub cmdDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Dim err As String = Nothing
        If KARTKPU_Row Is Nothing Then
            MsgBox("Записей нет.")
            Exit Sub
        End If
        ' Deletion requires the required fields checked for SOISK2 and SOISK3 and a filled uid.
        If Not CheckedBeforeMassOperation() Then
            Exit Sub
        End If
        Select Case m_sGroupName
            ' Agency and media cards (SOISK2, SOISK3) go through modresregHeaderUpdate with the
            ' changes of the whole dataset, since their dependent rows are removed with them.
            Case "SOISK2", "SOISK3"
                Dim modresregRowChanged As DalreTroService.WDS_TORTEDEX = Nothing
                If MsgBox("При удалении " _
                       & IIf(m_sGroupName = "SOISK2", "частного агентства", "СМИ") _
                       & " будут удалены все его РЕЗЮМЕ и все ЖЕЛАЕМЫЕ ПРОФЕССИИ КАЖДОГО РЕЗЮМЕ!" _
                       & vbCrLf & "Вы действительно желаете удалить запись?", _
                          MsgBoxStyle.YesNo, "Удаление карточки") = MsgBoxResult.Yes Then
                    Dim iPos As Integer = Me.KARTKPUBindingSource.Position
                    Me.KARTKPU_Row.Delete()
                    Try
                        ' GetChanges returns Nothing when nothing is pending, in which case no
                        ' service call is made and the table is simply accepted.
                        If Not Me.DS_KPU.GetChanges Is Nothing Then
                            If obj_Shared.g_WEB_SERVICE = obj_Shared.WEB_SERVICE.Yes Then
                                modresregRowChanged = obj_Shared.oService.modresregHeaderUpdate(Me.DS_KPU.GetChanges, err)
                            Else
                                modresregRowChanged = TestService.modresregHeaderUpdate(Me.DS_KPU.GetChanges, err)
                            End If
                            ' A Nothing result means the service refused the update; err carries
                            ' its message. RejectChanges restores the deleted row, and Exit Sub
                            ' also skips the position refresh below.
                            If modresregRowChanged Is Nothing Then
                                Me.DS_KPU.modresreg.RejectChanges()
                                MsgBox(err)
                                Me.KARTKPUBindingSource.Position = iPos
                                Exit Sub
                            End If
                        End If
                        Me.DS_KPU.modresreg.AcceptChanges()
                        MsgBox("Запись успешно удалена")
                    Catch ex As Exception
                        Me.DS_KPU.modresreg.RejectChanges()
                        Me.KARTKPUBindingSource.Position = iPos
                        MsgBox(ex.Message)
                    End Try
                End If
            ' Other groups send only the modresreg table's changes through modresregTableUpdate,
            ' with the same failure handling as above.
            Case "SOISK", "SOISK1", "SOISK2_5", "SOISK3_6"
                Dim modresregChTable As DalreTroService.WDS_TORTEDEX.modresregDataTable = Nothing
                If MsgBox("При удалении  резюме будут удалены и все его желаемые профессии!" _
                       & vbCrLf & "Вы действительно желаете удалить запись?", _
                          MsgBoxStyle.YesNo, "Удаление карточки") = MsgBoxResult.Yes Then
                    Dim iPos As Integer = Me.KARTKPUBindingSource.Position
                    Me.KARTKPU_Row.Delete()
                    Try
                        If Not Me.DS_KPU.modresreg.GetChanges Is Nothing Then
                            If obj_Shared.g_WEB_SERVICE = obj_Shared.WEB_SERVICE.Yes Then
                                modresregChTable = obj_Shared.oService.modresregTableUpdate(Me.DS_KPU.modresreg.GetChanges, err)
                            Else
                                modresregChTable = TestService.modresregTableUpdate(Me.DS_KPU.modresreg.GetChanges, err)
                            End If
                            If modresregChTable Is Nothing Then
                                Me.DS_KPU.modresreg.RejectChanges()
                                MsgBox(err)
                                Me.KARTKPUBindingSource.Position = iPos
                                Exit Sub
                            End If
                        End If
                        Me.DS_KPU.modresreg.AcceptChanges()
                        MsgBox("Запись успешно удалена")
                    Catch ex As Exception
                        Me.DS_KPU.modresreg.RejectChanges()
                        Me.KARTKPUBindingSource.Position = iPos
                        MsgBox(ex.Message)
                    End Try
                End If
            Case Else
                MsgBox("Неожиданная ошибка. m_sGroupName = " & m_sGroupName)
                Exit Select
        End Select
        ' After the attempt the position-dependent UI is refreshed; the form closes when no card
        ' remains current, and a new card is started when the table has no rows.
        KARTKPUPositionChanged()
        If KARTKPU_Row Is Nothing Then
            Me.Close()
        ElseIf Me.DS_KPU.modresreg.Rows.Count = 0 Then
            Me.cmdAddClick()
        End If
    End Sub

    Private Sub cmdSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        KARTKPUSave()
    End Sub

    Private Sub txtDateOfBirth_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDateOfBirth.Validating
        ' The previous error mark is cleared first, so a message from an earlier failed attempt
        ' does not remain once the text is valid.
        Me.ErrorProvider1.SetError(Me.txtDateOfBirth, Nothing)
        ' A text of exactly two characters after removing spaces counts as an empty date: DATERG
        ' is set to null instead of being validated (not on a card left without a row, which
        ' closing the form under Mono validates too).
        If Len(Replace(txtDateOfBirth.Text, " ", Nothing)) = 2 Then
            If KARTKPU_Row Is Nothing Then Exit Sub
            KARTKPU_Row.SetDATERGNull()
            KARTKPU_Row.ClearErrors()
        Else
            ' An invalid date cancels validation, keeping focus in the box until it is corrected
            ' or emptied.
            If IsValidDate(txtDateOfBirth.Text) = False Then
                e.Cancel = True
                Me.ErrorProvider1.SetError(txtDateOfBirth, "Неправильная дата")
            End If
        End If
    End Sub
    Private Sub cmbCODUROBR_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCODUROBR.Validated
        ' Closing the form under Mono validates this list also on a tab not shown, where both
        ' qualification boxes read as hidden; that is no switch of the group. Nor is a card left
        ' without a row.
        If Not cmbCODUROBR.Visible OrElse KARTKPU_Row Is Nothing Then Exit Sub
        ' iVisible is 1 when EDUCAT is one of the first two codes and the boxes are not yet in
        ' their state for that code (txtNAME_KVAL hidden or txtdeKVAL shown).
        Dim iVisible As Integer
        If KARTKPU_Row.IsEDUCATNull = False AndAlso _
            (KARTKPU_Row.EDUCAT = "00000$24В" _
            Or KARTKPU_Row.EDUCAT = "00000$24ПВ") _
            AndAlso (Not txtNAME_KVAL.Visible Or txtdeKVAL.Visible) Then
            iVisible = 1
        Else
            iVisible = 0
        End If
        Dim iInvisible As Integer
        ' iInvisible is 1 for the three other codes when the boxes are not yet in their state for
        ' them (txtdeKVAL hidden or txtNAME_KVAL shown). Codes in neither group leave both flags
        ' 0.
        If KARTKPU_Row.IsEDUCATNull = False AndAlso _
            (KARTKPU_Row.EDUCAT = "00000$24СО" _
            Or KARTKPU_Row.EDUCAT = "00000$24СП" _
            Or KARTKPU_Row.EDUCAT = "00000$24СС") _
            AndAlso (Not txtdeKVAL.Visible Or txtNAME_KVAL.Visible) Then
            iInvisible = 1
        Else
            iInvisible = 0
        End If
        ' Only on a real switch of group are the boxes swapped and the dependent values cleared.
        ' Example: EDUCAT 00000$24В with txtNAME_KVAL already shown and txtdeKVAL hidden gives 0
        ' and 0, so entered values are kept; with txtNAME_KVAL hidden it gives 1, shows
        ' txtNAME_KVAL and clears the fields.
        If iVisible Or iInvisible Then
            If KARTKPU_Row.IsEDUCATNull = False AndAlso (KARTKPU_Row.EDUCAT = "00000$24В" _
                Or KARTKPU_Row.EDUCAT = "00000$24ПВ") Then
                txtNAME_KVAL.Visible = True
                txtdeKVAL.Visible = False
            Else
                txtNAME_KVAL.Visible = False
                txtdeKVAL.Visible = True
            End If
            ' The null check before each Set...Null avoids touching columns that are already null.
            If KARTKPU_Row.IsCOD_KVALNull = False Then KARTKPU_Row.SetCOD_KVALNull()
            If KARTKPU_Row.IsNAME_KVALNull = False Then KARTKPU_Row.SetNAME_KVALNull()
            If KARTKPU_Row.IsdeSPECNull = False Then KARTKPU_Row.SetdeSPECNull()
            If KARTKPU_Row.IsNAME_SUBSPNull = False Then KARTKPU_Row.SetNAME_SUBSPNull()
            txtdeKVAL.Text = Nothing
            txtNAME_KVAL.Text = Nothing
            txtdeSPEC.Text = Nothing
            txtSUBSP.Text = Nothing
        End If
    End Sub

    'Allow the cmbSex to change only by movementof the arrows
    Private Sub cmbSex_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbSex.KeyDown
        ' Delete clears the sex value; typed characters are suppressed in cmbSex_KeyPress, so
        ' otherwise the list selection changes only through keys the combo handles itself.
        If e.KeyCode = Keys.Delete Then
            KARTKPU_Row.SetPOLNull()
        End If
    End Sub
    Private Sub cmbSex_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbSex.KeyPress
        e.Handled = True
    End Sub
    'cmbUroOb
    Private Sub cmbCODUROBR_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbCODUROBR.KeyDown
        ' Delete clears the education code and every qualification and specialty value that
        ' depends on it, in the row and in the text boxes; any other key is marked as handled.
        If e.KeyCode = Keys.Delete Then
            KARTKPU_Row.SetEDUCATNull()
            KARTKPU_Row.SetdeKVALNull()
            KARTKPU_Row.SetdeSPECNull()

            KARTKPU_Row.SetCOD_KVALNull()
            KARTKPU_Row.SetCOD_SPECNull()
            KARTKPU_Row.SetNAME_KVALNull()
            KARTKPU_Row.SetNAME_SUBSPNull()
            txtdeKVAL.Text = Nothing
            txtNAME_KVAL.Text = Nothing
            txtSUBSP.Text = Nothing
            txtdeSPEC.Text = Nothing
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub cmbCODUROBR_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbCODUROBR.KeyPress
        e.Handled = True
    End Sub
    ''' <summary>
    ''' City, region and autoregion boxes mark both KeyDown and KeyPress as handled, so no keyboard
    ''' input reaches them and values come only from their lists.
    ''' </summary>
    Private Sub cmbGorod_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbGorod.KeyDown
        e.Handled = True
    End Sub
    Private Sub cmbGorod_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbGorod.KeyPress
        e.Handled = True
    End Sub
    Private Sub cmbRegion_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbRegion.KeyDown
        e.Handled = True
    End Sub
    Private Sub cmbRegion_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbRegion.KeyPress
        e.Handled = True
    End Sub
    Private Sub cmbAutoRegion_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbAutoRegion.KeyDown
        e.Handled = True
    End Sub
    Private Sub cmbAutoRegion_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbAutoRegion.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Clears the error text that DataGridView_JAZ_DataError may have set, once the cell validates.
    ''' </summary>
    Private Sub DataGridView_JAZ_CellValidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gdJAZ.CellValidated
        Dim dataGridView1 As DataGridView = CType(sender, DataGridView)
        ' reset the cell error message to empty when the edited value is valid 
        dataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = Nothing
    End Sub
    Private Sub DataGridView_JAZ_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles gdJAZ.DataError
        ' An ArgumentException here is treated as a bound value with no matching display entry.
        ' The raw value is read from the underlying DataRowView by the column's DataPropertyName,
        ' and if it is not blank it is shown in the cell's error text and the exception is not
        ' rethrown.
        If TypeOf (e.Exception) Is ArgumentException Then
            Dim sValue As String = CType(JAZBindingSource.List(e.RowIndex), DataRowView) _
                   .Item(Me.gdJAZ.Columns(e.ColumnIndex).DataPropertyName).ToString.Trim

            ' Blank values and other exception types are left to the grid's default handling.
            If sValue <> Nothing Then
                Dim dataGridView1 As DataGridView = CType(sender, DataGridView)
                dataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = _
                      "отсутствует расшифровка " & sValue
                e.ThrowException = False
            End If
        End If
    End Sub

    Private Sub DataGridView_JAZ_UserAddedRow(ByVal sender As Object, ByVal e As System.EventArgs) Handles gdJAZ.CurrentCellChanged
        ' Entering the grid's new row adds a language row to the table (see AddRowOnNewRow).
        If Not AddRowOnNewRow(gdJAZ, DS_KPU.inyazres, JAZBindingSource) Then Exit Sub
        ' The new language row is linked to the card by the absolute NPP, e.g. NPP -5 gives CODRES
        ' 5. DATEIZ takes the same timestamp as DATEBEG.
        JAZ_Row.CODRES = Math.Abs(KARTKPU_Row.NPP)
        JAZ_Row.DATEBEG = Date.Now
        JAZ_Row.DATEIZ = JAZ_Row.DATEBEG
        JAZ_Row.uid = CType(obj_Shared.DefaultSettings_UID, UInteger)
    End Sub
    ''' <summary>
    ''' Turns an exception into a user message. For one specific HRESULT text it treats the save as
    ''' a conflicting change: it reloads the current card by NPP from the service, merges it,
    ''' accepts it so it is not pending, rebinds to that NPP and returns a message saying the record
    ''' was not saved.
    ''' </summary>
    Public Function CatchMessage(ByVal ex As System.Exception) As String
        If InStr(ex.Message, "HRESULT:0x81234567") Then
            Me.DS_KPU.modresreg.Merge(obj_Shared.oService.modresregFillbyNPP(KARTKPU_Row.NPP))
            Me.DS_KPU.modresreg.AcceptChanges()
            Utils.SetBindToRow(KARTKPUBindingSource, "NPP = " & KARTKPU_Row.NPP.ToString)
            Return "Запись была измененена другим пользователем." _
                & vbCrLf & "Запись не сохранена! Загружена новая версия строки"
        Else
            ' Any other exception is returned with its own message unchanged.
            Return (ex.Message)
        End If
    End Function

    ''' <summary>
    ''' Opens the specialty picker for the current card and writes the chosen qualification,
    ''' specialty and subspecialty back to the row and text boxes. Requires EDUCAT to be filled.
    ''' </summary>
    Private Sub cmdSpec_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSpec.Click
        Dim frmGetSpec As frmGetSpec
        Dim newSubSpec As String = Nothing
        Dim newKvalCod, newSpecCod As String
        Dim newKvalDeCod, newSpecDeCod As String
        newSpecDeCod = Nothing
        newKvalCod = Nothing
        newKvalDeCod = Nothing
        If KARTKPU_Row.IsEDUCATNull Then
            MsgBox("Перед выбором специальности заполните поле Образование")
            cmbCODUROBR.Focus()
            Exit Sub
        End If
        frmGetSpec = New frmGetSpec(Utils.MAY_SELECT_GROUP_IN_CLASS.No)
        ' The picker is restricted by education level: the two codes 00000$24В and 00000$24ПВ give
        ' Vys, every other code gives Sred.
        If KARTKPU_Row.IsEDUCATNull = False AndAlso (KARTKPU_Row.EDUCAT = "00000$24В" _
                Or KARTKPU_Row.EDUCAT = "00000$24ПВ") Then
            frmGetSpec.MustUrObr = Utils.enUR_OBRAZ.Vys
        Else
            frmGetSpec.MustUrObr = Utils.enUR_OBRAZ.Sred
        End If
        If KARTKPU_Row.IsEDUCATNull = False AndAlso (KARTKPU_Row.EDUCAT = "00000$24В" _
                Or KARTKPU_Row.EDUCAT = "00000$24ПВ") Then
            ' For those two codes the current COD_SPEC is preselected; for the others COD_KVAL is,
            ' and NAME_SUBSP is passed only if CL_SPEC has a row with that NAMESPEC_R, counted
            ' with a parameterized scalar query.
            If Not KARTKPU_Row.IsCOD_SPECNull Then _
                frmGetSpec.SpecCod = KARTKPU_Row.COD_SPEC
        Else
            If KARTKPU_Row.IsCOD_KVALNull = False Then
                frmGetSpec.SpecCod = KARTKPU_Row.COD_KVAL
                If KARTKPU_Row.IsNAME_SUBSPNull = False AndAlso _
                 CInt(Utils.NzStr(OleDbHelper.ExecuteScalar _
                (obj_Shared.ConnectionString, CommandType.Text, _
                 "Select COUNT(*) FROM CL_SPEC WHERE NAMESPEC_R=?", _
                 New System.Data.OleDb.OleDbParameter("@NAMESPEC_R", KARTKPU_Row.NAME_SUBSP)))) <> 0 Then _
                     frmGetSpec.SpecialDeCod = KARTKPU_Row.NAME_SUBSP
            End If
        End If

        If frmGetSpec.ShowDialog = Windows.Forms.DialogResult.OK Then
            newKvalCod = frmGetSpec.KvalCod
            newKvalDeCod = frmGetSpec.KvalDeCod
            newSpecCod = frmGetSpec.SpecCod
            newSpecDeCod = frmGetSpec.SpecDeCod
            newSubSpec = frmGetSpec.SpecialDeCod
            ' An empty returned code sets both the code and its description column to null;
            ' otherwise both are stored. The text boxes take the returned descriptions either way.
            If newSubSpec = Nothing Then
                KARTKPU_Row.SetNAME_SUBSPNull()
            Else
                KARTKPU_Row.NAME_SUBSP = newSubSpec
            End If
            txtdeKVAL.Text = newKvalDeCod
            If newKvalCod = Nothing Then
                KARTKPU_Row.SetCOD_KVALNull()
                KARTKPU_Row.SetdeKVALNull()
            Else
                KARTKPU_Row.COD_KVAL = newKvalCod
                KARTKPU_Row.deKVAL = newKvalDeCod
            End If
            txtdeSPEC.Text = newSpecDeCod
            If newSpecCod = Nothing Then
                KARTKPU_Row.SetCOD_SPECNull()
                KARTKPU_Row.SetdeSPECNull()
            Else
                KARTKPU_Row.COD_SPEC = newSpecCod
                KARTKPU_Row.deSPEC = newSpecDeCod
            End If
            ' Validate and EndEdit commit the changes with the same NPP rebinding as in
            ' cmdAddClick. The picker is disposed whether or not OK was chosen.
            Me.Validate()
            If Not KARTKPU_Row Is Nothing Then
                Dim iNPP As Integer = KARTKPU_Row.NPP
                KARTKPUBindingSource.EndEdit()
                If iNPP <> KARTKPU_Row.NPP Then _
                    Utils.SetBindToRow(KARTKPUBindingSource, "NPP = " & iNPP.ToString)
            End If
        End If
        frmGetSpec.Dispose()
    End Sub

    ''' <summary>
    ''' Flags every language row whose LANG occurs more than once, e.g. two rows with LANG EN both
    ''' get the error, then returns True only when inyazres has no row errors; otherwise it shows a
    ''' message and returns the Boolean default False.
    ''' </summary>
    Private Function IsJAZLogicCheck() As Boolean
        Dim sdrJAZ() As DalreTroService.WDS_TORTEDEX.inyazresRow
        Dim i As Integer
        Dim isChanged As Boolean
        Do
            sdrJAZ = DS_KPU.inyazres.Select("", "LANG")
            isChanged = False
            For i = 0 To sdrJAZ.Length - 1
                ' Errors are cleared before rechecking, so a row whose duplicate was removed loses
                ' its old mark.
                sdrJAZ(i).ClearErrors()
                If sdrJAZ(i).RowState <> DataRowState.Deleted AndAlso _
                    DS_KPU.inyazres.Select(" LANG = '" & sdrJAZ(i).LANG & "'").Length > 1 Then
                    sdrJAZ(i).RowError = "Повтор языка "
                End If
            Next i
        Loop While isChanged
        gdJAZ.Refresh()
        If DS_KPU.inyazres.HasErrors Then
            MsgBox("Повтор языка")
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Returns True when the card may take part in delete operations. A null uid always fails;
    ''' SOISK2 also needs namepol and GOROD, SOISK3 namepol and _REGION; other groups need only the
    ''' uid. Failures show a message and return the Boolean default False.
    ''' </summary>
    Private Function CheckedBeforeMassOperation() As Boolean
        If KARTKPU_Row.IsuidNull Then
            MsgBox("В строке не заполнен uid. Сохраниет форму заново.")
        Else
            Select Case m_sGroupName
                Case "SOISK2"
                    If KARTKPU_Row.IsnamepolNull Then
                        MsgBox("Не заполнено поле полное наименование частного агентства.", _
                               MsgBoxStyle.Exclamation, "Обязательные поля")
                        ' The tab is found by the name of the text box's grandparent control, so
                        ' txtNamePol must sit inside a container directly on a tab page for this
                        ' lookup to work.
                        Me.TabControl1.SelectedTab = Me.TabControl1.TabPages(txtNamePol.Parent.Parent.Name)
                        txtNamePol.Focus()
                    ElseIf KARTKPU_Row.IsGORODNull Then
                        MsgBox("Заполните поле регион")
                    Else
                        Return True
                    End If
                Case "SOISK3"
                    If KARTKPU_Row.IsnamepolNull Then
                        MsgBox("Не заполнено поле полное наименование СМИ.", _
                               MsgBoxStyle.Exclamation, "Обязательные поля")
                        Me.TabControl1.SelectedTab = Me.TabControl1.TabPages(txtNamePol.Parent.Parent.Name)
                        txtNamePol.Focus()
                    ElseIf KARTKPU_Row.Is_REGIONNull Then
                        MsgBox("Заполните поле расположение СМИ")
                    Else
                        Return True
                    End If
                Case Else
                    Return True
            End Select
        End If
    End Function

End Class
