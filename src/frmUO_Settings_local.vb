''' <summary>
''' Edits the settings of one local office, kept as $90-prefixed rows of CL_TOTAL with one row per
''' field, keyed by the office code, the prefix and a short field name. Loading the form or picking
''' an office in the combo runs frmUOSettingsLoad. It refills the form's Cl1.cl_total table from the
''' database and copies each row's NAME_RUS into its text box. When focus leaves a text box, and
''' again on save, ValidateLocalCod writes the text back into the matching row, creating the row if
''' it is absent. bSave_Click checks the inputs, deletes rows left blank, sends only changed rows
''' through the table adapter, stores the timeout and office in obj_Shared and reloads the office.
''' </summary>
Public Class frmUO_Settings_local

    Private Sub frmUO_Settings_local_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Drops the combo's binding to the list taken from obj_Shared before the form is disposed.
        cmbELNOLIN.DataSource = Nothing
        Me.Dispose()
    End Sub

    Private Sub frmUO_Settings_local_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        ' F1 opens help.chm at a keyword in its index.
        Help.ShowHelp(Me, "help.chm", HelpNavigator.KeywordIndex, "Установка 1 ")
    End Sub

    Private Sub frmUO_Settings_local_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim str_cs As New System.Data.Common.DbConnectionStringBuilder
        Try
            ' The stored connection string is parsed so the form can show just its Data Source
            ' value.
            str_cs.ConnectionString = obj_Shared.ConnectionString
            txtDbPath.Text = str_cs("Data Source")

            edtReports.Text = My.MySettings.Default.Service_Report_Server
            txtTimeOut.Text = obj_Shared.g_iCommandTimeout
            ' The combo is bound before the default office is read, since selecting a value by
            ' SelectedValue needs the list in place.
            CLS()

            Dim sCODUOZ As String = obj_Shared.DefaultSettings_CODUOZ

            ' In VB, Trim of Nothing or of blanks compares equal to Nothing, so an unset or blank
            ' default office takes this branch and loads with an empty code.
            If Trim(sCODUOZ) = Nothing Then
                txtName.Text = Nothing
                cmbELNOLIN.SelectedIndex = -1
                frmUOSettingsLoad(sCODUOZ)
            Else
                Dim iPrevIndex As Integer = cmbELNOLIN.SelectedIndex
                ' Selecting the office loads its data through SelectedIndexChanged; load here only
                ' when that handler did not run or skipped the load.
                cmbELNOLIN.SelectedValue = sCODUOZ
                If cmbELNOLIN.SelectedIndex = iPrevIndex OrElse Trim(cmbELNOLIN.Text) = Nothing Then frmUOSettingsLoad(sCODUOZ)
                ' When the office has no full-name row (for code 12345 the key is 12345$90NAMER),
                ' the name box falls back to the name held in obj_Shared.
                If Me.Cl1.cl_total.FindByCOD(sCODUOZ & "$90NAMER") Is Nothing Then txtName.Text = obj_Shared.DefaultSettings_CODUOZ_Name
            End If

            ' Every box shares the NAME_RUS column's limit because every field is saved into that
            ' column.
            SetMaxLen()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Binds the office combo to obj_Shared.CL_ELNOLIN(), showing NAME_RUS and returning CODUOZ;
    ''' ValueMember is set last, and until then it is empty, so SelectedIndexChanged events raised
    ''' while binding skip the load.
    ''' </summary>
    Private Sub CLS()
        cmbELNOLIN.DataSource = obj_Shared.CL_ELNOLIN()
        cmbELNOLIN.DisplayMember = "NAME_RUS"
        cmbELNOLIN.ValueMember = "CODUOZ"
    End Sub

    Private Sub SetMaxLen()
        txtName.MaxLength = Me.Cl1.cl_total.NAME_RUSColumn.MaxLength
        txtName_KR.MaxLength = Me.Cl1.cl_total.NAME_RUSColumn.MaxLength
        txtDir.MaxLength = Me.Cl1.cl_total.NAME_RUSColumn.MaxLength
        txtGB.MaxLength = Me.Cl1.cl_total.NAME_RUSColumn.MaxLength

        txtNachOtd.MaxLength = Me.Cl1.cl_total.NAME_RUSColumn.MaxLength
        txtPhoneCont.MaxLength = Me.Cl1.cl_total.NAME_RUSColumn.MaxLength
        txtPhoneDir.MaxLength = Me.Cl1.cl_total.NAME_RUSColumn.MaxLength
        txtAdres.MaxLength = Me.Cl1.cl_total.NAME_RUSColumn.MaxLength
        txtEmail.MaxLength = Me.Cl1.cl_total.NAME_RUSColumn.MaxLength
    End Sub

    Private Sub frmUOSettingsLoad(ByVal sCODUOZ As String)
        ' Emptying the table first drops the previous office's rows and any unsaved edits, so the
        ' loop below sees only the chosen office.
        Me.Cl1.cl_total.Clear()

        Try
            ' Boxes are cleared so a field whose row is missing or null shows empty rather than
            ' the previous office's value.
            txtName.Text = Nothing
            txtName_KR.Text = Nothing
            txtDir.Text = Nothing
            txtGB.Text = Nothing

            txtNachOtd.Text = Nothing
            txtPhoneCont.Text = Nothing
            txtPhoneDir.Text = Nothing
            txtAdres.Text = Nothing
            txtEmail.Text = Nothing

            Dim query As String = "SELECT * FROM CL_TOTAL WHERE CODUOZ=? AND prefix='$90'"

            ' The OleDb parameter is bound by position to the ? placeholder, and a Nothing code is
            ' sent as an empty string.
            Me.Cl1.cl_total.Merge(OleDbHelper.ExecuteDataset(obj_Shared.ConnectionString, CommandType.Text, query, New System.Data.OleDb.OleDbParameter("@CODUOZ", If(sCODUOZ, ""))).Tables(0))

            For Each rec As DS_CL.cl_totalRow In Me.Cl1.cl_total
                ' Rows with any other short name stay in the table but are shown in no box.
                Select Case rec.SHORT_NAME.ToString()
                    Case "NAMKR"
                        If Not rec.IsNAME_RUSNull Then txtName_KR.Text = rec.NAME_RUS
                    Case "NAMER" '"Полное наименование"
                        If Not rec.IsNAME_RUSNull Then txtName.Text = rec.NAME_RUS
                    Case "DIR" '"Директор"
                        If Not rec.IsNAME_RUSNull Then txtDir.Text = rec.NAME_RUS
                    Case "BUHG" '"Главный бухгалтер"
                        If Not rec.IsNAME_RUSNull Then txtGB.Text = rec.NAME_RUS
                    Case "OTD" '"Начальник отдела"
                        If Not rec.IsNAME_RUSNull Then txtNachOtd.Text = rec.NAME_RUS
                    Case "PHONE" '"Телефоны контактный"
                        If Not rec.IsNAME_RUSNull Then txtPhoneCont.Text = rec.NAME_RUS
                    Case "DIRPH" '"Телефоны руководителя"
                        If Not rec.IsNAME_RUSNull Then txtPhoneDir.Text = rec.NAME_RUS
                    Case "ADRCZ"
                        If Not rec.IsNAME_RUSNull Then txtAdres.Text = rec.NAME_RUS
                    Case "EMAIL"
                        If Not rec.IsNAME_RUSNull Then txtEmail.Text = rec.NAME_RUS
                End Select
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub bSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bSave.Click
        ' Validate raises Validating on the focused box, so its text reaches the table before the
        ' checks run.
        Me.Validate()

        If cmbELNOLIN.SelectedValue Is Nothing Then
            MsgBox("Укажите уполномоченный орган")
            Exit Sub
        End If

        ' Only 5-character codes are offices; a value of any other length is a region heading and
        ' is refused.
        If Len(Trim(CType(cmbELNOLIN.SelectedValue, String))) <> 5 Then
            MsgBox("Нельзя выбирать заголовок (название региона)")
            cmbELNOLIN.Focus()
            Exit Sub
        End If

        If Not IsNumeric(txtTimeOut.Text) Then
            MsgBox("Таймаут SQL Запросов должно быть числом.")
            Exit Sub
        ElseIf CInt(txtTimeOut.Text) < 90 Then
            MsgBox("Минимальное значение Таймаута SQL Запросов в системе Занятость принято значение 90 сек.")
            txtTimeOut.Text = CStr(90)
        End If


        If Trim(txtName.Text) = Nothing Then
            MsgBox("Не заполнено обязательное поле:  *Полное наименование УО .")
            txtName.Focus()
            Exit Sub
        End If

        If Utils.IsEmptyString(txtEmail.Text) Then
            MsgBox("Не заполнено обязательное поле: E-mail")
            txtEmail.Focus()
            Exit Sub
        ElseIf Not Utils.IsValidEmail(txtEmail.Text) Then
            MsgBox("Ошибка в написании E-mail.")
            txtEmail.Focus()
            Exit Sub
        End If

        ' An empty report server address is replaced by the value currently held in the settings.
        If Utils.IsEmptyString(edtReports.Text) Then
            MsgBox("Внимание! Пустой HTTP адрес Сервера отчетов. Будет восстановлено значение по умолчанию ")
            edtReports.Text = My.MySettings.Default.Service_Report_Server
        End If
        ' Writes every field into its row before the cleanup below, including the short name,
        ' which comes from the combo's display text.
        ValidateAllValues()

        Dim Count As Int32
        ' Rows with a blank NAME_RUS are deleted. Delete on an added row removes it from Rows at
        ' once, which would break the For Each, so the loop exits and restarts whenever the count
        ' drops; other rows are only marked Deleted. With three rows where a new one is blank, the
        ' first pass drops the count from 3 to 2 and restarts, and the second pass ends with equal
        ' counts.
        Do
            For Each q As DS_CL.cl_totalRow In Me.Cl1.cl_total.Rows
                If q.RowState <> DataRowState.Deleted Then


                    ' A blank NAME_KAZ becomes null, and the row is kept.
                    If Not q.IsNAME_KAZNull AndAlso Trim(q.NAME_KAZ) = Nothing Then
                        q.SetNAME_KAZNull()
                    End If

                    Count = Me.Cl1.cl_total.Rows.Count
                    If Not q.IsNAME_RUSNull AndAlso Trim(q.NAME_RUS) = Nothing Then
                        q.Delete()
                    End If

                    If Count <> Me.Cl1.cl_total.Rows.Count Then
                        Exit For
                    End If

                End If
            Next

        Loop While (Count <> Me.Cl1.cl_total.Rows.Count)

        ' The timeout is stored in the user settings and in obj_Shared before the database update,
        ' so it applies even if the update fails.
        My.Settings.CommandTimeoutSetting = CInt(txtTimeOut.Text)
        obj_Shared.g_iCommandTimeout = My.Settings.CommandTimeoutSetting

        obj_Shared.DefaultSettings_CODUOZ = CStr(cmbELNOLIN.SelectedValue)


        ' Commits any edit still pending in the binding, so GetChanges includes it.
        Me.BindingContext(Cl1.cl_total).EndCurrentEdit()

        Dim errormes As String = Nothing

        Dim cl_totalTableAdapter As New DS_CLTableAdapters.cl_totalTableAdapter
        Dim tableOwner As New DS_CL.cl_totalDataTable

        Try

            ' GetChanges returns Nothing when nothing changed; otherwise only added, modified and
            ' deleted rows go to the adapter.
            If Me.Cl1.cl_total.GetChanges Is Nothing = False Then
                cl_totalTableAdapter.Update(CType(Me.Cl1.cl_total.GetChanges(), DS_CL.cl_totalDataTable))
            End If

            If My.MySettings.Default.Service_Report_Server <> edtReports.Text Then
                My.MySettings.Default.Service_Report_Server = edtReports.Text
            End If

            ' Marks the saved rows unchanged, so a later save does not send them again.
            Me.Cl1.cl_total.AcceptChanges()

            obj_Shared.DefaultSettings_CODUOZ = CStr(cmbELNOLIN.SelectedValue)
            ' Rereads the office from the database, so the boxes show what was actually stored.
            frmUOSettingsLoad(CStr(cmbELNOLIN.SelectedValue))
            obj_Shared.DefaultSettings_CODUOZ = CStr(cmbELNOLIN.SelectedValue)
            Utils.WriteCL_UOZtoHeader()
            MsgBox("          Сохранено.            ", , "")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' This runs after the Try, so the cache is refreshed even when the save failed.
        obj_Shared.RefreshCL_TOTALCache()
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub cmbELNOLIN_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbELNOLIN.KeyDown
        ' Delete clears the selection, after which bSave_Click refuses to save.
        If e.KeyCode = Keys.Delete Then cmbELNOLIN.SelectedIndex = -1
    End Sub

    Private Sub cmbELNOLIN_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbELNOLIN.KeyPress
        ' Every key press is swallowed, so an office can only be picked from the list, not typed.
        e.Handled = True
    End Sub

    Private Sub cmbELNOLIN_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbELNOLIN.SelectedIndexChanged
        ' Skips events raised while CLS binds the list (ValueMember still empty) and events that
        ' leave no office shown.
        If cmbELNOLIN.ValueMember <> Nothing AndAlso Trim(cmbELNOLIN.Text) <> Nothing Then
            frmUOSettingsLoad(CStr(cmbELNOLIN.SelectedValue))
            ' When no full name is stored, the box is filled from Utils.Get_CODUOZ_Name for the
            ' selected code.
            If txtName.Text = "" Then txtName.Text = Utils.Get_CODUOZ_Name(CStr(cmbELNOLIN.SelectedValue))
        End If
    End Sub

    Private Sub ValidateAllValues()

        ValidateLocalCod("NAMKR", Trim(cmbELNOLIN.Text))
        ValidateLocalCod("NAMER", txtName.Text)
        ValidateLocalCod("DIR", txtDir.Text)
        ValidateLocalCod("BUHG", txtGB.Text)
        ValidateLocalCod("OTD", txtNachOtd.Text)
        ValidateLocalCod("PHONE", txtPhoneCont.Text)
        ValidateLocalCod("DIRPH", txtPhoneDir.Text)
        ValidateLocalCod("ADRCZ", txtAdres.Text)
        ValidateLocalCod("EMAIL", txtEmail.Text)
    End Sub

    ''' <summary>
    ''' Each Validating handler from here on writes its box into the matching row as soon as focus
    ''' leaves that box.
    ''' </summary>
    Private Sub txtDir_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDir.Validating
        ValidateLocalCod("DIR", txtDir.Text)
    End Sub

    Private Sub txtGB_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtGB.Validating
        ValidateLocalCod("BUHG", txtGB.Text)
    End Sub

    Private Sub txtNachOtd_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtNachOtd.Validating
        ValidateLocalCod("OTD", txtNachOtd.Text)
    End Sub

    Private Sub txtPhoneCont_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPhoneCont.Validating
        ValidateLocalCod("PHONE", txtPhoneCont.Text)
    End Sub

    Private Sub txtPhoneDir_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPhoneDir.Validating
        ValidateLocalCod("DIRPH", txtPhoneDir.Text)
    End Sub

    Private Sub txtAdres_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtAdres.Validating
        ValidateLocalCod("ADRCZ", txtAdres.Text)
    End Sub

    Private Sub txtEmail_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtEmail.Validating
        ValidateLocalCod("EMAIL", txtEmail.Text)
    End Sub

    Private Sub ValidateLocalCod(ByVal sSHORT_NAME As String, ByVal txtTEXT As String)

        Dim rowCodCl_Total As DS_CL.cl_totalRow

        ' Rows are keyed by COD, which joins the office code, $90 and the short name, for example
        ' 12345$90DIR.
        rowCodCl_Total = Me.Cl1.cl_total.FindByCOD(CStr(cmbELNOLIN.SelectedValue) & "$90" & sSHORT_NAME)

        If rowCodCl_Total Is Nothing Then
            ' A missing row is added with both names set to the text even when it is blank; the
            ' save loop later deletes rows whose NAME_RUS is blank.
            rowCodCl_Total = Me.Cl1.cl_total.Newcl_totalRow
            rowCodCl_Total.CODUOZ = CStr(cmbELNOLIN.SelectedValue)
            rowCodCl_Total.PREFIX = "$90"
            rowCodCl_Total.SHORT_NAME = sSHORT_NAME
            rowCodCl_Total.COD = rowCodCl_Total.CODUOZ & rowCodCl_Total.PREFIX & rowCodCl_Total.SHORT_NAME

            rowCodCl_Total.DATEIZ = Date.Now
            rowCodCl_Total.PRIZN_ZAG = 0
            rowCodCl_Total.NAME_RUS = txtTEXT
            rowCodCl_Total.NAME_KAZ = txtTEXT

            Me.Cl1.cl_total.Addcl_totalRow(rowCodCl_Total)

        ElseIf Utils.NzStr(rowCodCl_Total.Item(Me.Cl1.cl_total.NAME_RUSColumn, DataRowVersion.Current)) <> txtTEXT Then

            ' The text is written only when it differs from the current NAME_RUS read through
            ' Utils.NzStr, so untouched fields keep their row state and are not sent on save.
            rowCodCl_Total.NAME_RUS = txtTEXT
            rowCodCl_Total.NAME_KAZ = txtTEXT

        End If
    End Sub

    Private Sub btnHTTP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHTTP.Click

    End Sub

    Private Sub cmbELNOLIN_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbELNOLIN.Validating

    End Sub
End Class
