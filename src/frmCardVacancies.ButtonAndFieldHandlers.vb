' Event handlers for the vacancy card form. They move values between the form's controls, lookup
' dialogs and the current vacancy row KARTVAK_Row in the kadrvac table of DS_VAK1, and send
' deletions to a web service or to the local TestService. Lookup buttons open a picker dialog,
' prefill it with the row's current code, and on OK write the code and its name into both the row
' and the matching text box. Validating handlers cancel leaving a box that holds bad input, and
' combo boxes swallow typed characters, with Delete nulling their bound row field. The education
' combo picks which qualification box is shown, clears what cmdSpec filled when that layout
' switches, and the language grid and IsJAZLogicCheck manage the vacancy's language rows.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.Data.OleDb
Imports Microsoft.Office.Interop

Partial Friend Class frmCardVacancies
    Inherits System.Windows.Forms.Form

#Region "Программные"
    ''' <summary>
    ''' Deletes the current card and commits only the deletion. The row is marked deleted locally
    ''' first, then the pending changes are sent. Any failure reverts the table and puts the binding
    ''' position back where it was.
    ''' </summary>
    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Dim s_LastError As String = Nothing
        Dim rpi As DalreTroService.WDS_TORTEDEX.kadrvacDataTable = Nothing

        If KARTVAK_Row Is Nothing Then
            MsgBox("Записей нет.")
            Exit Sub
        End If

        If MsgBox("Вы действительно желаете удалить запись?", MsgBoxStyle.YesNo, "Удаление карточки") = MsgBoxResult.Yes Then
            ' The position is saved before Delete because deleting moves the binding source, and
            ' both failure branches restore this value.
            Dim intpos As Integer = KARTVAKBindingSource.Position
            KARTVAK_Row.Delete()
            Try
                ' If the table has no pending changes, the server call is skipped. This happens
                ' when the row was added and never saved, since Delete detaches an Added row. The
                ' changes are then simply accepted.
                If DS_VAK1.kadrvac.GetChanges IsNot Nothing Then
                    ' A Nothing result, from the web service or the local TestService, takes the
                    ' rollback branch below.
                    If obj_Shared.g_WEB_SERVICE = obj_Shared.WEB_SERVICE.Yes Then
                        rpi = obj_Shared.oService.KadrvacTableUpdate(DS_VAK1.kadrvac.GetChanges, s_LastError)
                    Else
                        ' The local path wraps the changes in a fresh dataset because
                        ' TestService.KadrvacUpdate works on a whole WDS_TORTEDEX. The kadrvac
                        ' table of that dataset becomes the result only when the call returns
                        ' something.
                        Dim oDS As New DalreTroService.WDS_TORTEDEX
                        oDS.Merge(DS_VAK1.kadrvac.GetChanges)
                        If TestService.KadrvacUpdate(oDS, s_LastError) IsNot Nothing Then rpi = oDS.kadrvac
                    End If
                    If rpi Is Nothing Then
                        ' RejectChanges reverts every unsaved change in kadrvac, not only this
                        ' deletion, so the deleted row comes back.
                        DS_VAK1.kadrvac.RejectChanges()
                        MsgBox(s_LastError)
                        KARTVAKBindingSource.Position = intpos
                        Exit Sub
                    End If
                End If
                ' Runs on success, and when there was nothing to send, so the deletion stops
                ' counting as pending.
                DS_VAK1.kadrvac.AcceptChanges()
            Catch Ex As Exception
                DS_VAK1.kadrvac.RejectChanges()
                MsgBox(Ex.Message)
                KARTVAKBindingSource.Position = intpos
                Exit Sub
            End Try
            KARTVAKPositionChanged()
            ' After repositioning, a missing current row closes the card. A row that is still
            ' present while the table is empty starts a new blank card through cmdAddClick with
            ' VAK_ANALOG.No.
            If KARTVAK_Row Is Nothing Then
                Me.Close()
                Exit Sub
            ElseIf DS_VAK1.kadrvac.Rows.Count = 0 Then
                cmdAddClick(Utils.VAK_ANALOG.No)
            End If
        End If

    End Sub

    Private Sub btnGetPou_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetPou.Click
        Dim f As New frmGetPou
        ' Passes the row's current enterprise code to the picker so it opens on it. A null NPP
        ' leaves the picker's default.
        If Not KARTVAK_Row.IsNPPNull Then
            f.PouCod = KARTVAK_Row.NPP
        End If
        f.ShowDialog()
        If f.DialogResult = Windows.Forms.DialogResult.OK Then
            ' The name and the code are both written to the row, and the name is also put into
            ' txtPou directly.
            KARTVAK_Row.pou_name = f.PouDeCod
            KARTVAK_Row.NPP = f.PouCod
            txtPou.Text = f.PouDeCod
            KARTPOUPositionChanged()
        End If
    End Sub

    Private Sub KARTPOUPositionChanged()
    End Sub

    ''' <summary>
    ''' Opens the profession picker with group selection off and stores the chosen code and a
    ''' composed display name.
    ''' </summary>
    Private Sub btnProf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProf.Click
        Dim frm_input As frmGetProf = Nothing

        frm_input = New frmGetProf(Utils.MAY_SELECT_GROUP_IN_CLASS.No)

        If Not KARTVAK_Row.IscodprofNull Then
            frm_input.ProfCod = KARTVAK_Row.codprof
        End If

        frm_input.ShowDialog()

        If frm_input.DialogResult = Windows.Forms.DialogResult.OK Then
            ' The display name is deDejat of the code with its last two characters replaced by
            ' "00", then " ->" and the picked name. For example, code "123456" gives
            ' deDejat("123400") & " ->" & name. The code must have at least two characters, or
            ' Mid$ gets a negative length.
            KARTVAK_Row.prof_name = Utils.deDejat(Mid$(frm_input.ProfCod, 1, Len(frm_input.ProfCod) - 2) & "00") & " ->" & frm_input.ProfDeCod
            KARTVAK_Row.codprof = frm_input.ProfCod
            txtProf.Text = Utils.deDejat(Mid$(frm_input.ProfCod, 1, Len(frm_input.ProfCod) - 2) & "00") & " ->" & frm_input.ProfDeCod
        End If
        frm_input.Dispose()
    End Sub
#End Region

#Region "Обработчики кнопок"
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        KARTVAKSave()
    End Sub
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        MsgBox("Пока не реализовано")
    End Sub

#End Region

#Region "Обработчики полей ввода"
    ' Closing the form under Mono validates every box, also on a card left without a row; the
    ' handlers below then leave the row alone.
    Private Sub txtStag_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtStag.Validating
        ' The old error mark is cleared first, so a box that is now valid loses its icon even when
        ' the method exits early.
        ErrorProvider1.SetError(txtStag, Nothing)
        If KARTVAK_Row Is Nothing Then Exit Sub

        ' An empty box is accepted. ClearErrors removes every error on the row, not only this
        ' field's.
        If txtStag.Text.Trim = Nothing Then
            KARTVAK_Row.ClearErrors()
        Else
            If Not IsNumeric(txtStag.Text) Then
                ' Cancelling keeps the focus in the box until a number is entered.
                e.Cancel = True
                ErrorProvider1.SetError(txtStag, "Поле должно быть числовым")
            End If
        End If

    End Sub

    Private Sub txtStagMes_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtStagMes.Validating
        ErrorProvider1.SetError(txtStagMes, Nothing)
        If KARTVAK_Row Is Nothing Then Exit Sub
        If txtStagMes.Text.Trim = Nothing Then
            KARTVAK_Row.ClearErrors()
        Else
            If Not IsNumeric(txtStagMes.Text) Then
                e.Cancel = True
                ErrorProvider1.SetError(txtStagMes, "Поле должно быть числовым")
            End If
        End If

    End Sub

    ''' <summary>
    ''' The vacancy count is required. Empty text shows a message, non-numeric text or a value of 0
    ''' or less sets an error, and all three cancel. For example, "0" gives Val 0 and is rejected,
    ''' while "3" passes.
    ''' </summary>
    Private Sub txtVsego_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtVsego.Validating
        ErrorProvider1.SetError(txtVsego, Nothing)
        If txtVsego.Text.Trim = Nothing Then
            e.Cancel = True
            MsgBox("Заполните количество вакансий")
        Else
            If Not IsNumeric(txtVsego.Text) Then
                e.Cancel = True
                ErrorProvider1.SetError(txtVsego, "Поле должно быть числовым")
            ElseIf Val(txtVsego.Text) <= 0 Then
                e.Cancel = True
                ErrorProvider1.SetError(txtVsego, "Поле должно быть больше 0")
            End If
        End If

    End Sub

    Private Sub txtMinZarp_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtMinZarp.Validating
        ErrorProvider1.SetError(txtMinZarp, Nothing)
        If KARTVAK_Row Is Nothing Then Exit Sub

        If txtMinZarp.Text.Trim = Nothing Then
            ' An emptied box nulls the stored lower pay bound, so a cleared value does not linger
            ' in the row.
            If Not KARTVAK_Row.IsoplatafromNull Then KARTVAK_Row.SetoplatafromNull()
            KARTVAK_Row.ClearErrors()
        Else
            If Not IsNumeric(txtMinZarp.Text) Then
                e.Cancel = True
                ErrorProvider1.SetError(txtMinZarp, "Поле должно быть числовым")
            End If
        End If

    End Sub

    Private Sub txtMaxZarp_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtMaxZarp.Validating
        ErrorProvider1.SetError(txtMaxZarp, Nothing)
        If KARTVAK_Row Is Nothing Then Exit Sub

        If txtMaxZarp.Text.Trim = Nothing Then
            ' Same as the lower bound: emptying the box nulls the upper pay bound oplatato.
            If Not KARTVAK_Row.IsoplatatoNull Then KARTVAK_Row.SetoplatatoNull()
            KARTVAK_Row.ClearErrors()
        Else
            If Not IsNumeric(txtMaxZarp.Text) Then
                e.Cancel = True
                ErrorProvider1.SetError(txtMaxZarp, "Поле должно быть числовым")
            End If
        End If
    End Sub
#End Region

#Region "Обработчики комбобоксов"
    ''' <summary>
    ''' Delete clears the education level together with every field that depends on it:
    ''' qualification and specialty codes and names, and the subspecialty. Any other key is marked
    ''' handled.
    ''' </summary>
    Private Sub cmbCODUROBR_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbCODUROBR.KeyDown
        If e.KeyCode = Keys.Delete Then
            KARTVAK_Row.SeturobrNull()
            KARTVAK_Row.SetdeKVALNull()
            KARTVAK_Row.SetdeSPECNull()
            KARTVAK_Row.SetCOD_KVALNull()
            KARTVAK_Row.SetCOD_SPECNull()
            KARTVAK_Row.SetNAME_KVALNull()
            KARTVAK_Row.SetNAME_SUBSPNull()
            txtdeKVAL.Text = Nothing
            txtNAME_KVAL.Text = Nothing
            txtSUBSP.Text = Nothing
            txtdeSPEC.Text = Nothing
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub cmbCODUROBR_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbCODUROBR.KeyPress
        ' Character code 13 is Enter. Every other typed character is swallowed, so the list can
        ' only be changed by picking from it.
        If Asc(e.KeyChar) <> 13 Then e.Handled = True
    End Sub
    Private Sub cmbCODUROBR_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCODUROBR.Validated
        ' Closing the form under Mono validates this list also on a tab not shown, where both
        ' qualification boxes read as hidden, and on a card left without a row; that is no switch
        ' of the layout.
        If Not cmbCODUROBR.Visible OrElse KARTVAK_Row Is Nothing Then Exit Sub
        Dim isSpec As Integer
        Dim isProg As Integer

        ' isSpec is 1 only when the level is one of the two codes checked here and the layout is
        ' not already in that mode, meaning txtNAME_KVAL is hidden or txtdeKVAL is shown.
        If Not KARTVAK_Row.IsurobrNull AndAlso (KARTVAK_Row.urobr = "00000$24В" Or KARTVAK_Row.urobr = "00000$24ПВ") AndAlso (Not txtNAME_KVAL.Visible Or txtdeKVAL.Visible) Then
            isSpec = 1
        Else
            isSpec = 0
        End If

        ' isProg works the same way for the three codes listed here and the opposite layout, with
        ' txtdeKVAL hidden or txtNAME_KVAL shown.
        If Not KARTVAK_Row.IsurobrNull AndAlso (KARTVAK_Row.urobr = "00000$24СО" Or KARTVAK_Row.urobr = "00000$24СП" Or KARTVAK_Row.urobr = "00000$24СС") AndAlso (Not txtdeKVAL.Visible Or txtNAME_KVAL.Visible) Then
            isProg = 1
        Else
            isProg = 0
        End If

        ' The integers are converted to Boolean, so either flag being nonzero means a layout
        ' switch. For example, level "00000$24В" with txtdeKVAL showing gives isSpec 1:
        ' txtNAME_KVAL is shown and the dependent fields are cleared. Validating the same level
        ' again gives 0, and nothing is cleared.
        If (isSpec Or isProg) Then
            If Not KARTVAK_Row.IsurobrNull AndAlso (KARTVAK_Row.urobr = "00000$24В" Or KARTVAK_Row.urobr = "00000$24ПВ") Then
                txtNAME_KVAL.Visible = True
                txtdeKVAL.Visible = False
            Else
                txtNAME_KVAL.Visible = False
                txtdeKVAL.Visible = True
            End If
            ' Values picked for the previous layout do not fit the new one, so the qualification,
            ' specialty and subspecialty are all dropped.
            If Not KARTVAK_Row.IsCOD_KVALNull Then KARTVAK_Row.SetCOD_KVALNull()
            If Not KARTVAK_Row.IsNAME_KVALNull Then KARTVAK_Row.SetNAME_KVALNull()
            If Not KARTVAK_Row.IsdeSPECNull Then KARTVAK_Row.SetdeSPECNull()
            If Not KARTVAK_Row.IsNAME_SUBSPNull Then KARTVAK_Row.SetNAME_SUBSPNull()
            txtdeKVAL.Text = Nothing
            txtNAME_KVAL.Text = Nothing
            txtdeSPEC.Text = Nothing
            txtSUBSP.Text = Nothing
        End If
    End Sub
    Private Sub cmbCODUROBR_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbCODUROBR.Validating
    End Sub
    Private Sub cmbPostojan_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbPostojan.KeyDown
        If e.KeyCode = Keys.Delete Then
            ' Delete nulls the bound field. Other keys are left to the KeyPress handler below.
            KARTVAK_Row.SetzanNull()
        End If
    End Sub
    Private Sub cmbPostojan_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbPostojan.KeyPress
        If Asc(e.KeyChar) <> 13 Then e.Handled = True
    End Sub
    Private Sub cmbPostojan_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbPostojan.Validating
        ' Empty text nulls zan. This also covers a selection cleared other than by the Delete key.
        If cmbPostojan.Text.Trim = Nothing AndAlso KARTVAK_Row IsNot Nothing Then
            If Not KARTVAK_Row.IszanNull Then KARTVAK_Row.SetzanNull()
        End If
    End Sub
    Private Sub cmbGraf_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbGraf.KeyDown
        If e.KeyCode = Keys.Delete Then
            KARTVAK_Row.SetgrafNull()
        End If
    End Sub
    Private Sub cmbGraf_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbGraf.KeyPress
        If Asc(e.KeyChar) <> 13 Then e.Handled = True
    End Sub
    Private Sub cmbGraf_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbGraf.Validating
        ' Same rule for the work schedule field graf.
        If cmbGraf.Text.Trim = Nothing AndAlso KARTVAK_Row IsNot Nothing Then
            If Not KARTVAK_Row.IsgrafNull Then KARTVAK_Row.SetgrafNull()
        End If
    End Sub
#End Region

#Region "Обработчики JAZ"
    Private Sub DataGridView_JAZ_CellValidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gdJAZ.CellValidated
        With CType(sender, DataGridView)
            ' Runs once the cell passes validation and removes any message set by the DataError
            ' handler below.
            .Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = Nothing
        End With

    End Sub

    Private Sub DataGridView_JAZ_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles gdJAZ.DataError
        '  Check and customize error message displayed to the user for specific
        '  kinds of data errors.
        Dim fldText As String
        If ((TypeOf e.Exception Is ArgumentException)) Then
            ' For an ArgumentException, the raw bound value is read straight from the DataRowView,
            ' using the column's DataPropertyName, because the cell could not display it.
            fldText = CType(JAZBindingSource.List(e.RowIndex), DataRowView)(gdJAZ.Columns(e.ColumnIndex).DataPropertyName).ToString.Trim
            ' A non-empty value is shown as the cell's error text and the exception is suppressed.
            ' An empty value leaves the grid's default error handling in place.
            If fldText <> Nothing Then
                With CType(sender, DataGridView)
                    .Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "отсутствует расшифровка " & fldText
                    e.ThrowException = False
                End With
            End If
        End If

    End Sub

    Private Sub DataGridView_JAZ_UserAddedRow(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gdJAZ.CurrentCellChanged
        ' Entering the grid's new row adds a language row to the table (see AddRowOnNewRow).
        If Not AddRowOnNewRow(gdJAZ, DS_VAK1.inyaz, JAZBindingSource) Then Exit Sub
        'с этим идентификатором мы работаем и тип у них должен быить
        JAZ_Row.CODVAC = Math.Abs(KARTVAK_Row.idvacansy)
        ' DATEIZ copies DATEBEG rather than reading the clock again, so both hold the identical
        ' timestamp. The line above stores the absolute vacancy id, so an id of -5 gives CODVAC 5.
        JAZ_Row.DATEBEG = Date.Now
        JAZ_Row.DATEIZ = JAZ_Row.DATEBEG
    End Sub

#End Region

    Private Sub cmdAnalog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAnalog.Click
        ' An analog card needs an enterprise, so cmdAddClick with VAK_ANALOG.Yes runs only when
        ' NPP is set.
        If KARTVAK_Row.IsNPPNull Then
            MsgBox("Выберите предприятие.")
            Exit Sub
        End If
        cmdAddClick(Utils.VAK_ANALOG.Yes)

    End Sub

    Private Sub cmdOpenProekt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpenProekt.Click

    End Sub

    ''' <summary>
    ''' Turns an exception into the text shown to the user. When the message contains the HRESULT
    ''' text checked here, the vacancy is reloaded from the service before the message is returned.
    ''' Any other exception returns its own message.
    ''' </summary>
    Public Function CatchMessage(ByVal ex As System.Exception) As String
        If InStr(ex.Message, "HRESULT:0x81234567") <> 0 Then
            ' Merging and then accepting makes the reloaded values the row's original version, so
            ' the next save starts from the server copy. SetBindToRow then moves the binding back
            ' to that vacancy by idvacansy.
            DS_VAK1.kadrvac.Merge(obj_Shared.oService.kadrvacFillbyidvacansy(KARTVAK_Row.idvacansy))
            DS_VAK1.kadrvac.AcceptChanges()
            Utils.SetBindToRow(KARTVAKBindingSource, "idvacansy = " & KARTVAK_Row.idvacansy)
            Return "Запись была измененена другим пользователем." & vbCrLf _
                & "Запись не сохранена! Загружена новая версия строки"
        End If
        Return ex.Message
    End Function
#Region "Спецы*** "

    Private Sub cmdSpec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSpec.Click
        Dim s_LastSpec As String = Nothing
        Dim s_LastKval As String = Nothing
        Dim s_LastSpecDeCod As String = Nothing
        Dim s_LastKvalDeCod As String = Nothing
        Dim s_LastSpecialDeCod As String = Nothing
        Dim f As frmGetSpec = Nothing

        ' The picker needs an education level to choose between higher and secondary specialties,
        ' so the focus is sent to the level combo instead.
        If KARTVAK_Row.IsurobrNull Then
            MsgBox("Перед выбором специальности заполните поле Образование")
            cmbCODUROBR.Focus()
            Exit Sub
        End If

        f = New frmGetSpec(Utils.MAY_SELECT_GROUP_IN_CLASS.No)

        'устанавливаем уровень образования
        If Not KARTVAK_Row.IsurobrNull AndAlso (KARTVAK_Row.urobr = "00000$24В" Or KARTVAK_Row.urobr = "00000$24ПВ") Then
            ' The two codes checked here make the picker require level Vys. Every other level,
            ' including any unknown code, gets Sred.
            f.MustUrObr = Utils.enUR_OBRAZ.Vys
        Else
            f.MustUrObr = Utils.enUR_OBRAZ.Sred
        End If

        If Not KARTVAK_Row.IsurobrNull AndAlso (KARTVAK_Row.urobr = "00000$24В" Or KARTVAK_Row.urobr = "00000$24ПВ") Then
            ' For those two codes the picker is prefilled from COD_SPEC. Otherwise it is prefilled
            ' from COD_KVAL.
            If Not KARTVAK_Row.IsCOD_SPECNull Then f.SpecCod = KARTVAK_Row.COD_SPEC
        Else
            If Not KARTVAK_Row.IsCOD_KVALNull Then
                f.SpecCod = KARTVAK_Row.COD_KVAL
                ' The subspecialty name is passed only when CL_SPEC has at least one row whose
                ' NAMESPEC_R equals it. The COUNT(*) query is parameterised with NAME_SUBSP.
                If Not KARTVAK_Row.IsNAME_SUBSPNull AndAlso CInt(Utils.NzStr(OleDbHelper.ExecuteScalar(obj_Shared.ConnectionString, CommandType.Text, "Select COUNT(*) FROM CL_SPEC WHERE NAMESPEC_R=?", New OleDbParameter("@NAMESPEC_R", KARTVAK_Row.NAME_SUBSP)))) <> 0 Then
                    f.SpecialDeCod = KARTVAK_Row.NAME_SUBSP
                End If
            End If
        End If
        If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
            s_LastKval = f.KvalCod
            s_LastKvalDeCod = f.KvalDeCod
            s_LastSpec = f.SpecCod
            s_LastSpecDeCod = f.SpecDeCod
            s_LastSpecialDeCod = f.SpecialDeCod


            ' In VB a String equals Nothing when it is empty too. So both an empty and a missing
            ' result from the picker null the field instead of storing "".
            If s_LastSpecialDeCod = Nothing Then
                KARTVAK_Row.SetNAME_SUBSPNull()
            Else
                KARTVAK_Row.NAME_SUBSP = s_LastSpecialDeCod
            End If
            txtdeKVAL.Text = s_LastKvalDeCod
            ' The code and its name are set or nulled together, keyed on the code alone, so the
            ' row never keeps a name without its code.
            If s_LastKval = Nothing Then
                KARTVAK_Row.SetCOD_KVALNull()
                KARTVAK_Row.SetdeKVALNull()
            Else
                KARTVAK_Row.COD_KVAL = s_LastKval
                KARTVAK_Row.deKVAL = s_LastKvalDeCod
            End If

            txtdeSPEC.Text = s_LastSpecDeCod
            If s_LastSpec = Nothing Then
                KARTVAK_Row.SetCOD_SPECNull()
                KARTVAK_Row.SetdeSPECNull()
            Else
                KARTVAK_Row.COD_SPEC = s_LastSpec
                KARTVAK_Row.deSPEC = s_LastSpecDeCod
            End If

            ' Validate commits the focused control first. That can end with no current row, which
            ' is checked just below.
            Me.Validate()
            If KARTVAK_Row Is Nothing Then Exit Sub
            ' The id is kept because EndEdit can move the binding source's position when a sort or
            ' filter applies. If the current row is then a different vacancy, the card is rebound
            ' to the edited one by id.
            Dim intID As Integer = KARTVAK_Row.idvacansy
            KARTVAKBindingSource.EndEdit()
            If intID <> KARTVAK_Row.idvacansy Then
                Utils.SetBindToRow(KARTVAKBindingSource, "idvacansy = " & intID)
            End If

        End If
        f.Dispose()
    End Sub

#End Region


    Private Sub btnDolg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDolg.Click
        Dim frm_input As frmGetDolg = Nothing

        frm_input = New frmGetDolg(Utils.MAY_SELECT_GROUP_IN_CLASS.No)

        ' Prefills the position picker with the current code. On OK the code goes to the row and
        ' is selected in cmbDolgnost.
        If Not KARTVAK_Row.IsdoljnostNull Then
            frm_input.ProfCod = KARTVAK_Row.doljnost
        End If

        frm_input.ShowDialog()

        If frm_input.DialogResult = Windows.Forms.DialogResult.OK Then
            KARTVAK_Row.doljnost = frm_input.ProfCod
            cmbDolgnost.SelectedValue = frm_input.ProfCod
        End If

    End Sub

    ''' <summary>
    ''' Returns True when no two language rows of the vacancy share a LANG. Otherwise it marks every
    ''' repeated row, shows a message and returns False, the function's default.
    ''' </summary>
    Private Function IsJAZLogicCheck() As Boolean
        Dim rowsKV() As DalreTroService.WDS_TORTEDEX.inyazRow
        Dim i As Integer
        Dim err_trening As Boolean
Start:
        ' Takes every row of inyaz, sorted by LANG, without a filter.
        rowsKV = CType(DS_VAK1.inyaz.Select("", "LANG"), DalreTroService.WDS_TORTEDEX.inyazRow())

        err_trening = False
        For i = 0 To rowsKV.Length - 1
            With rowsKV(i)
                ' Errors from the previous run are cleared first, so a language that is no longer
                ' repeated stops being flagged.
                .ClearErrors()
                If .RowState = DataRowState.Deleted Then Continue For
                ' Counts the rows with the same LANG using a filter expression. For example, two
                ' rows with 'EN' both get "Повтор языка", while a single 'DE' row stays clean.
                If CType(DS_VAK1.inyaz.Select(" LANG = '" & .LANG & "'"), DalreTroService.WDS_TORTEDEX.inyazRow()).Length > 1 Then
                    .RowError = "Повтор языка "
                End If
            End With
        Next
        If err_trening Then GoTo Start
        ' Refresh redraws the grid so the new row error icons appear.
        gdJAZ.Refresh()

        ' HasErrors sees any row error in inyaz, including errors set elsewhere, not only the ones
        ' set by this loop.
        If DS_VAK1.inyaz.HasErrors Then
            MsgBox("Повтор языка")
        Else
            Return True
        End If

    End Function


#Region "Обработчики комбобоксов"

    Private Sub cmbPeriod_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbPeriod.KeyDown
        If e.KeyCode = Keys.Delete Then
            ' Delete nulls prod_hran. Typed characters are swallowed by the KeyPress handler
            ' below.
            KARTVAK_Row.Setprod_hranNull()
        End If
    End Sub
    Private Sub cmbPeriod_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbPeriod.KeyPress
        If Asc(e.KeyChar) <> 13 Then e.Handled = True
    End Sub
    Private Sub cmbDolgnost_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbDolgnost.KeyDown
        If e.KeyCode = Keys.Delete Then
            KARTVAK_Row.SetdoljnostNull()
        End If
    End Sub
    Private Sub cmbDolgnost_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbDolgnost.KeyPress
        If Asc(e.KeyChar) <> 13 Then e.Handled = True
    End Sub
    Private Sub cmbPROFUR_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbPROFUR.KeyDown
        If e.KeyCode = Keys.Delete Then
            ' Delete on cmbPROFUR nulls the stag field of the row.
            KARTVAK_Row.SetstagNull()
        End If
    End Sub
    Private Sub cmbPROFUR_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbPROFUR.KeyPress
        If Asc(e.KeyChar) <> 13 Then e.Handled = True
    End Sub
    Private Sub cmbAutoRegion_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbAutoRegion.KeyDown
        ' Both region combos swallow every key, Enter and Delete included, so they can be changed
        ' only with the mouse.
        e.Handled = True
    End Sub
    Private Sub cmbAutoRegion_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbAutoRegion.KeyPress
        e.Handled = True
    End Sub
    Private Sub cmbRegion_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbRegion.KeyDown
        e.Handled = True
    End Sub
    Private Sub cmbRegion_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbRegion.KeyPress
        e.Handled = True

    End Sub

    Private Sub _Label37_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

#End Region

#Region "Обработчики полей ввода"
    Private Sub txtDATEBEG_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDATEBEG.Validating
        ErrorProvider1.SetError(txtDATEBEG, Nothing)

        ' An empty mask nulls date_add and clears every error on the row.
        If Utils.IsMaskedTextEmpty(txtDATEBEG) Then
            KARTVAK_Row.Setdate_addNull()
            KARTVAK_Row.ClearErrors()
        Else
            ' The normalised text is written back into the box before the check, so the user sees
            ' the form that was validated.
            txtDATEBEG.Text = Utils.ValidateDateTime(txtDATEBEG.Text)
            If Not Utils.IsValidDate(txtDATEBEG.Text) Then
                e.Cancel = True
                ErrorProvider1.SetError(txtDATEBEG, "Неправильная дата")
            End If
        End If


    End Sub

#End Region

    ''' <summary>
    ''' Delete clears the specialty, qualification and subspecialty fields and their boxes, the same
    ''' set as on the education combo. The education level itself is kept.
    ''' </summary>
    Private Sub txtdeSPEC_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdeSPEC.KeyDown
        If e.KeyCode = Keys.Delete Then
            KARTVAK_Row.SetdeSPECNull()
            KARTVAK_Row.SetCOD_SPECNull()
            KARTVAK_Row.SetdeKVALNull()
            KARTVAK_Row.SetCOD_KVALNull()
            KARTVAK_Row.SetNAME_KVALNull()
            KARTVAK_Row.SetNAME_SUBSPNull()
            txtdeKVAL.Text = Nothing
            txtNAME_KVAL.Text = Nothing
            txtSUBSP.Text = Nothing
            txtdeSPEC.Text = Nothing
        End If

    End Sub

    ''' <summary>
    ''' The same clearing as for txtdeSPEC, so deleting from either box empties both layouts'
    ''' fields.
    ''' </summary>
    Private Sub txtdeKVAL_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdeKVAL.KeyDown
        If e.KeyCode = Keys.Delete Then
            KARTVAK_Row.SetdeKVALNull()
            KARTVAK_Row.SetCOD_KVALNull()
            KARTVAK_Row.SetdeSPECNull()
            KARTVAK_Row.SetCOD_SPECNull()
            KARTVAK_Row.SetNAME_KVALNull()
            KARTVAK_Row.SetNAME_SUBSPNull()
            txtdeKVAL.Text = Nothing
            txtNAME_KVAL.Text = Nothing
            txtSUBSP.Text = Nothing
            txtdeSPEC.Text = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Returns True for any form and group name, so every tab counts as visible.
    ''' </summary>
    Private Function VakTabVisible(ByVal f As frmCardVacancies, ByVal sGroupName As String) As Boolean
        Return True
    End Function
End Class
