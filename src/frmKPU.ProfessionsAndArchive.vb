' Event handlers and helpers for the frmKPU card form, covering the resume list opened from a
' card, date and classifier fields, a grid of desired professions and a grid of archived ones. The
' form state shared by these methods is KARTKPU_Row for the card, RESUME_Row for the current
' profession row behind RESUMEBindingSource, ARCHIV_RES_Row for the archive grid, and the DS_KPU
' dataset that holds both tables. New profession rows all pass through gdPROFUserAddedRow, which
' ties them to the card's NPP. Archive rows are marked through FL_SEL, and the marked ones are
' deleted locally so the restore takes effect when the card is saved. KpuTabVisible shapes the
' form for each group name.
Option Strict Off
Option Explicit On
Imports MySql.Data.MySqlClient
Imports ClassShared
Imports System.Windows.Forms
Imports PelreTec.Utils
Imports System.Data.OleDb
Imports System.ComponentModel

Partial Friend Class frmKPU
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Opens a frmKPU_tabl list of modresreg rows that share this card's uid and namepol and are
    ''' filtered further by the group in m_sGroupName. Three checks must pass first: the card is
    ''' saved, a current row exists, and CheckedBeforeMassOperation returns True. The list window is
    ''' an MDI child of frmMain and is placed over this form's rectangle.
    ''' </summary>
    Private Sub btnRESUME_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRESUME.Click
        ' Открытие формы "Резюме для СМИ"
        If Not IsKARTKPUSaved() Then
            MsgBox("Сначала необходимо сохранить карточку Источник резюме! ", MsgBoxStyle.Exclamation, "Открытие формы.")
            Exit Sub
        End If

        If KARTKPU_Row Is Nothing Then
            MsgBox("Отсутствует текущая запись")
            Exit Sub
        End If

        If Not CheckedBeforeMassOperation() Then
            Exit Sub
        End If

        ' Both cl_spec joins are LEFT JOINs, so a resume whose COD_SPEC or COD_KVAL has no
        ' classifier entry still appears. Each ifnull in the concat turns NULL into an empty
        ' string, because MySQL CONCAT returns NULL as soon as one argument is NULL. FL_SEL is the
        ' constant 0, so every listed row starts unselected.
        Dim strSQL As String = "SELECT " & _
                    "modresreg.NPP " & _
                    ",modresreg.FAM " & _
                    ",modresreg.IM " & _
                    ",modresreg.OT " & _
                    ",modresreg.POL " & _
                    ",modresreg.DATERG " & _
                    ",modresreg.REGION " & _
                    ",modresreg.GOROD  " & _
                    ",modresreg.ADDRESS " & _
                    ",modresreg.TEL " & _
                    ",modresreg.MOBIL " & _
                    ",modresreg.EMAIL " & _
                    ",modresreg.FAX " & _
                    ",modresreg.EDUCAT " & _
                    ",modresreg.UCHSTEP " & _
                    ",modresreg.PRIVATE " & _
                    ",modresreg.HABITSOFW " & _
                    ",modresreg.DOCUMENT " & _
                    ",modresreg.LOGIN " & _
                    ",modresreg.PASSWD " & _
                    ",modresreg.DATEIZ " & _
                    ",modresreg.DATEBEG " & _
                    ",modresreg.uid " & _
                    ",modresreg.COD_SPEC " & _
                    ",modresreg.COD_KVAL " & _
                    ",modresreg.NAME_KVAL " & _
                    ",modresreg.NAME_SUBSP " & _
                    ",modresreg.FL_VO " & _
                    ",modresreg.icq " & _
                    ",modresreg.agent " & _
                    ",modresreg.skype " & _
                    ",modresreg.LINE_VER " & _
                    ",ifnull(modresreg.fl_show_sex_age, FALSE) AS fl_show_sex_age " & _
                    ",modresreg.url " & _
                    ",modresreg.namepol " & _
                    ",modresreg.namekr " & _
                    ",modresreg.uchet_npp " & _
                    ",modresreg.descript " & _
                    ",modresreg.adrwww " & _
                    ",modresreg.avatar " & _
                    ",0 AS FL_SEL " & _
                    ",concat(ifnull(KVAL.codspec,''), ' ', ifnull(KVAL.NAMEKVAL_R, ''), ' ', ifnull(modresreg.NAME_KVAL, '')) AS deKVAL " & _
                    ",concat(ifnull(SPEC.codspec,''), '  ', ifnull(SPEC.NAMESPEC_R,'')) AS deSPEC " & _
                    " FROM modresreg " & _
                    " LEFT JOIN cl_spec AS SPEC ON SPEC.CODSPEC = modresreg.COD_SPEC" & _
                    " LEFT JOIN cl_spec AS KVAL ON KVAL.CODSPEC = modresreg.COD_KVAL"


        Dim frmKpuTable As frmKPU_tabl = Nothing
        Select Case m_sGroupName
            Case "SOISK2"
                ' The number is joined into the text, so the condition reads PASSWD = '2'. Card
                ' text values go through EscapeSqlText before they are embedded. This group
                ' matches on GOROD, while the SOISK3 branch matches on REGION.
                strSQL &= " WHERE modresreg.PASSWD = '" & 2 & "' AND modresreg.uid = '" & EscapeSqlText(KARTKPU_Row.uid) & "' AND modresreg.GOROD = '" & EscapeSqlText(KARTKPU_Row.GOROD) & "' AND modresreg.namepol = '" & EscapeSqlText(KARTKPU_Row.namepol) & "'"
                Dim DSsrvSOISK2_5 As PelreTec.DalreTroService.WDS_TORTEDEX = Nothing
                ' The same query goes to the web service or to the local TestService, depending on
                ' g_WEB_SERVICE; both must return a WDS_TORTEDEX with a modresreg table.
                If g_WEB_SERVICE = WEB_SERVICE.Yes Then
                    DSsrvSOISK2_5 = oService.modresregFillFree(strSQL)
                Else
                    DSsrvSOISK2_5 = TestService.modresregFillFree(strSQL)
                End If
                ' The group name SOISK2_5 is passed to frmKPU_tabl, and KpuTabVisible has a layout
                ' for the same name.
                frmKpuTable = New frmKPU_tabl(DSsrvSOISK2_5.modresreg, "SOISK2_5")
                frmKpuTable.dgvKPU.Columns("namepol").HeaderText = "Название ЧАЗ"
            Case "SOISK3"
                ' Same shape as the SOISK2 filter, but with PASSWD = '3' and the card's _REGION in
                ' place of GOROD.
                strSQL &= " WHERE modresreg.PASSWD = '" & 3 & "' AND modresreg.uid = '" & EscapeSqlText(KARTKPU_Row.uid) & "' AND modresreg.REGION = '" & EscapeSqlText(KARTKPU_Row._REGION) & "' AND modresreg.namepol = '" & EscapeSqlText(KARTKPU_Row.namepol) & "'"
                Dim DSsrvSOISK3_6 As PelreTec.DalreTroService.WDS_TORTEDEX = Nothing
                If g_WEB_SERVICE = WEB_SERVICE.Yes Then
                    DSsrvSOISK3_6 = oService.modresregFillFree(strSQL)
                Else
                    DSsrvSOISK3_6 = TestService.modresregFillFree(strSQL)
                End If
                ' The list opens under the group name SOISK3_6. REGION is hidden below because
                ' every row already shares the card's region.
                frmKpuTable = New frmKPU_tabl(DSsrvSOISK3_6.modresreg, "SOISK3_6")
                frmKpuTable.dgvKPU.Columns("namepol").Visible = True
                frmKpuTable.dgvKPU.Columns("namepol").HeaderText = "Название СМИ"
                frmKpuTable.dgvKPU.Columns("REGION").Visible = False

            Case Else
                MsgBox("Неожиданная ошибка. m_sGroupName = " & m_sGroupName)
        End Select

        ' SetBounds is called both before and after Show, so the list window covers this form's
        ' position and size once it is visible.
        frmKpuTable.MdiParent = frmMain
        frmKpuTable.SetBounds(Me.Left, Me.Top, Me.Width, Me.Height)
        frmKpuTable.Show()
        frmKpuTable.SetBounds(Me.Left, Me.Top, Me.Width, Me.Height)

    End Sub

    ''' <summary>
    ''' Prepares a value for a single-quoted MySQL literal. Each backslash is doubled first, and
    ''' then each single quote is doubled. For example, O'Neil\ becomes O''Neil\\.
    ''' </summary>
    Private Shared Function EscapeSqlText(ByVal sValue As String) As String
        ' Экранирование значения для строкового литерала SQL
        Return Replace(Replace(sValue, "\", "\\"), "'", "''")
    End Function

    ''' <summary>
    ''' Shows the name from clcz in lblObl, using the first two characters of GOROD as coduoz. For
    ''' example, GOROD 5401 looks up coduoz 54. The OleDb query uses a positional ? parameter, so
    ''' the value is bound rather than joined into the text.
    ''' </summary>
    Private Sub cmbGorod_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGorod.Validated
        ' Closing the form under Mono validates this list also on a card left without a row.
        If KARTKPU_Row Is Nothing Then Exit Sub
        If Not KARTKPU_Row.IsGORODNull Then
            lblObl.Text = OleDbHelper.ExecuteScalar(ConnectionString, CommandType.Text, "SELECT NAME_KR_R FROM clcz WHERE coduoz=?", New OleDbParameter("coduoz", Mid(KARTKPU_Row.GOROD, 1, 2)))
        Else
            lblObl.Text = ""
        End If

    End Sub

    Private Sub txtDATEBEG_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDATEBEG.Validating
        ' The old error marker is cleared first, so a date that has been corrected no longer shows
        ' the error.
        ErrorProvider1.SetError(txtDATEBEG, Nothing)
        ' An empty mask means no date: the field is set to NULL and the row errors are cleared.
        ' A card left without a row, which closing the form under Mono validates too, is left alone.
        If IsMaskedTextEmpty(txtDATEBEG) Then
            If KARTKPU_Row Is Nothing Then Exit Sub
            KARTKPU_Row.SetDATEBEGNull()
            KARTKPU_Row.ClearErrors()
            Exit Sub
        End If

        ' The text is passed through ValidateDateTime and its result is written back before the
        ' check. Setting e.Cancel keeps focus in the box while IsValidDate rejects the text.
        txtDATEBEG.Text = ValidateDateTime(txtDATEBEG.Text)
        If Not IsValidDate(txtDATEBEG.Text) Then
            e.Cancel = True
            ErrorProvider1.SetError(txtDATEBEG, "Неправильная дата")
        End If
    End Sub

    ''' <summary>
    ''' Pressing Delete in the specialty box clears the specialty, the qualification, NAME_KVAL and
    ''' NAME_SUBSP, both in the row and in the four text boxes. txtdeKVAL_KeyDown clears exactly the
    ''' same set, so these fields are always emptied together.
    ''' </summary>
    Private Sub txtdeSPEC_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdeSPEC.KeyDown
        If e.KeyCode = Keys.Delete Then
            KARTKPU_Row.SetdeSPECNull()
            KARTKPU_Row.SetCOD_SPECNull()
            KARTKPU_Row.SetdeKVALNull()
            KARTKPU_Row.SetCOD_KVALNull()
            KARTKPU_Row.SetNAME_KVALNull()
            KARTKPU_Row.SetNAME_SUBSPNull()

            txtdeKVAL.Text = Nothing
            txtNAME_KVAL.Text = Nothing
            txtSUBSP.Text = Nothing
            txtdeSPEC.Text = Nothing
        End If
    End Sub

    ''' <summary>
    ''' This is the qualification-box twin of txtdeSPEC_KeyDown. It nulls the same six row fields
    ''' and empties the same four boxes.
    ''' </summary>
    Private Sub txtdeKVAL_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdeKVAL.KeyDown
        If e.KeyCode = Keys.Delete Then
            KARTKPU_Row.SetdeKVALNull()
            KARTKPU_Row.SetCOD_KVALNull()

            KARTKPU_Row.SetdeSPECNull()
            KARTKPU_Row.SetCOD_SPECNull()

            KARTKPU_Row.SetNAME_KVALNull()
            KARTKPU_Row.SetNAME_SUBSPNull()

            txtdeKVAL.Text = Nothing
            txtNAME_KVAL.Text = Nothing
            txtSUBSP.Text = Nothing
            txtdeSPEC.Text = Nothing
        End If
    End Sub

#Region "Обработка таблицы профессий и сфер деятельности"
    ''' <summary>
    ''' A click on a PROF_NAME cell opens frmGetProf as a dialog, seeded with the current code.
    ''' After OK, the chosen ProfDeCod and ProfCod are written into the row. Nothing happens if the
    ''' card row is marked deleted.
    ''' </summary>
    Private Sub gdPROF_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gdPROF.CellContentClick
        If KARTKPU_Row.RowState = DataRowState.Deleted Then
            Exit Sub
        End If

        Select Case gdPROF.Columns(e.ColumnIndex).DataPropertyName.ToUpper
            Case "PROF_NAME"
                Dim ozProf As New frmGetProf(MAY_SELECT_GROUP_IN_CLASS.No)
                If Not RESUME_Row.IsCODNull Then
                    ozProf.ProfCod = RESUME_Row.COD                            'профессия или сфера деятельности
                End If
                ozProf.ShowDialog()
                If ozProf.DialogResult = Windows.Forms.DialogResult.OK Then
                    ' A detached row is not yet in tabresume. It gets the same defaults as a new
                    ' row, and EndEdit commits it before the profession is written.
                    If RESUME_Row Is Nothing OrElse RESUME_Row.RowState = DataRowState.Detached Then
                        gdPROFUserAddedRow()
                        RESUMEBindingSource.EndEdit() 'Не хочет сохраняться не отредактировав руками
                    End If
                    RESUME_Row.prof_name = ozProf.ProfDeCod
                    RESUME_Row.COD = ozProf.ProfCod
                End If
                ozProf.Dispose()

        End Select
    End Sub
    ''' <summary>
    ''' Fills the defaults for a new profession row. CODREG links the row to the card's NPP, kolres
    ''' is 1, uid comes from DefaultSettings_UID, and DATEIZ gets the same timestamp as DATEBEG. The
    ''' user-added-row event, both add buttons and the profession dialog all call it, and each
    ''' writes to whatever RESUME_Row currently is.
    ''' </summary>
    Public Sub gdPROFUserAddedRow()
        RESUME_Row.CODREG = KARTKPU_Row.NPP
        RESUME_Row.kolres = 1
        RESUME_Row.uid = DefaultSettings_UID
        RESUME_Row.DATEBEG = Date.Now
        RESUME_Row.DATEIZ = RESUME_Row.DATEBEG
        RESUME_Row.LINE_VER() = 0
    End Sub
    ''' <summary>
    ''' Clears any error text that gdPROF_DataError left on the cell once it validates.
    ''' </summary>
    Private Sub gdPROF_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gdPROF.CellValidated
        Dim gvSender As DataGridView = CType(sender, DataGridView)
        gvSender.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = Nothing
    End Sub
    ''' <summary>
    ''' Checks grid edits by column. Each rejection shows a message, cancels validation and sends
    ''' ESC so the grid abandons the edit. Empty input in a numeric column passes without a check.
    ''' </summary>
    Private Sub gdPROF_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles gdPROF.CellValidating

        Select Case gdPROF.Columns(e.ColumnIndex).DataPropertyName.ToUpper
            Case "DATEBEG"
                ' An emptied start date is replaced with the current moment, not left as NULL.
                If CStr(e.FormattedValue) = Nothing Then
                    RESUME_Row.DATEBEG = Date.Now
                    RESUME_Row.ClearErrors()
                Else
                    Dim sdateSQL As String = e.FormattedValue.ToString
                    If Not IsValidDate(e.FormattedValue.ToString) Then
                        MsgBox("Неправильный формат даты")
                        e.Cancel = True
                        SendKeys.Send("{ESC}")
                        Exit Sub
                    End If

                    ' A valid text that differs from the stored value is written back as
                    ' CDate(...).Date. This drops any time part, so a time of 14:30 is stored as
                    ' midnight of that day. RefreshEdit then shows the normalised value.
                    If gdPROF.CurrentCell.Value.ToString <> sdateSQL Then
                        If IsDate(sdateSQL) Then
                            gdPROF.CurrentCell.Value = CDate(sdateSQL).Date
                            gdPROF.RefreshEdit()
                        End If
                    End If
                End If
            Case "STAG_MES"
                If CStr(e.FormattedValue) <> Nothing Then
                    Dim istag As Integer
                    If Not Integer.TryParse(e.FormattedValue, istag) Then
                        MsgBox("Требуется числовое значение")
                        e.Cancel = True
                        SendKeys.Send("{ESC}")
                        Exit Sub
                    Else
                        ' Only 1 to 12 inclusive is accepted, so 0 and 13 are both rejected.
                        If Not (istag >= 1 And istag <= 12) Then
                            MsgBox("Требуется числовое значение от 1 до 12")
                            e.Cancel = True
                            SendKeys.Send("{ESC}")
                            Exit Sub
                        End If
                    End If
                End If
            Case "STAG_LET", "KOLRES", "MANY"
                If CStr(e.FormattedValue) <> Nothing Then
                    Dim ikolres As Integer
                    If Not Integer.TryParse(e.FormattedValue, ikolres) Then
                        MsgBox("Требуется числовое значение")
                        e.Cancel = True
                        SendKeys.Send("{ESC}")
                        Exit Sub
                    Else
                        ' Zero is accepted and only negative values are refused. For example, 0
                        ' passes and -1 shows the message.
                        If ikolres < 0 Then
                            MsgBox("Требуется положительное числовое значение")
                            e.Cancel = True
                            SendKeys.Send("{ESC}")
                            Exit Sub
                        End If
                    End If
                End If
            Case Else

        End Select

    End Sub
    ''' <summary>
    ''' Numeric columns get a plain message. For other columns, an ArgumentException whose raw bound
    ''' value is not blank sets the error text to "отсутствует расшифровка" plus that value and
    ''' stops the exception. The raw value is read from RESUMEBindingSource.List at the grid's row
    ''' index, so the grid rows must stay in the binding-source order.
    ''' </summary>
    Private Sub gdPROF_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles gdPROF.DataError
        Select Case gdPROF.Columns(e.ColumnIndex).DataPropertyName.ToUpper
            Case "KOLRES", "MANY", "STAG_LET", "STAG_MES"
                MsgBox("Поле должно быть числовым")
            Case Else
                If TypeOf (e.Exception) Is System.ArgumentException Then
                    Dim sTxt As String = CType(RESUMEBindingSource.List(e.RowIndex), DataRowView)(gdPROF.Columns(e.ColumnIndex).DataPropertyName).ToString.Trim
                    If sTxt <> Nothing Then
                        Dim gvSender As DataGridView = CType(sender, DataGridView)
                        gvSender.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "отсутствует расшифровка " & sTxt
                        e.ThrowException = False
                    End If
                End If
        End Select
    End Sub
    Private Sub gdPROF_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles gdPROF.KeyDown
        Dim KeyCode, Shift As Short
        KeyCode = CShort(e.KeyCode)
        ' KeyData carries the modifier flags above the key code. Dividing by &H10000 gives 1 for
        ' Shift, 2 for Ctrl and 4 for Alt. KeyCode for Delete is 46.
        Shift = CShort(e.KeyData \ &H10000)

        If KeyCode = Keys.Delete Then                        'Delete
            ' Delete empties only the TYPEJ or SHEDULE field of the current row, and only when it
            ' is not already NULL. Other columns are left to the grid.
            Select Case gdPROF.Columns(gdPROF.CurrentCell.ColumnIndex).DataPropertyName.ToUpper
                Case "TYPEJ"
                    If Not RESUME_Row.IsTYPEJNull Then RESUME_Row.SetTYPEJNull()
                    RESUME_Row.ClearErrors()
                Case "SHEDULE"
                    If Not RESUME_Row.IsSHEDULENull Then RESUME_Row.SetSHEDULENull()
                    RESUME_Row.ClearErrors()
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Rows the user adds through the grid's new-row line get the same defaults as rows added with
    ''' the buttons.
    ''' </summary>
    Private Sub gdPROF_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles gdPROF.UserAddedRow
        gdPROFUserAddedRow()
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' The row must be added before the defaults, because gdPROFUserAddedRow writes to the new
        ' current row. A table row rather than AddNew: Mono's grid shows an AddNew row twice once
        ' it is committed.
        DS_KPU.tabresume.Rows.Add(DS_KPU.tabresume.NewRow())
        RESUMEBindingSource.Position = RESUMEBindingSource.Count - 1
        gdPROFUserAddedRow()
    End Sub
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        If RESUME_Row Is Nothing Then
            MsgBox("Нет данных для удаления.", MsgBoxStyle.OkOnly, "")
        Else
            ' RemoveCurrent removes the current tabresume row through the binding source. The
            ' change lasts only if the card is saved later.
            RESUMEBindingSource.RemoveCurrent()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Shows, hides, renames and repositions controls on f to match the group name. It removes tab
    ''' pages by key for SOISK2, SOISK2_5 and SOISK3. Only SOISK2 and SOISK3 make btnRESUME visible,
    ''' which matches the two groups btnRESUME_Click handles. The function returns True for every
    ''' name, including unknown ones, which only get a message.
    ''' </summary>
    Private Function KpuTabVisible(ByVal f As frmKPU, ByVal sGroupName As String) As Boolean
        'Делаем определённые вкладки видимыми или нет

        Select Case sGroupName
            Case "SOISK"
                f.lblMainCaption.Text = "Резюме"
                f.Text = "Резюме"
                f.btnRESUME.Visible = False
                f.chkUnvisible.Visible = True
                f.lblNameInfo.Visible = True
                f.lblDescript.Text = "Особые сведения"
                f.lblRegion.Visible = True
                f.cmbRegion.Visible = True


            Case "SOISK1"
                f.lblMainCaption.Text = "Прямой соискатель"
                f.Text = "Резюме"
                f.grpFullShortName.Visible = False
                f.grpContact.Text = "Контактные сведения соискателя"
                f.lblDescript.Visible = False
                f.txtDescript.Visible = False
                f.btnRESUME.Visible = False
                f.chkUnvisible.Visible = True
                f.lblNameInfo.Visible = True
                f.cmbType.DropDownStyle = ComboBoxStyle.Simple
                f.cmbType.ForeColor = Color.Maroon
                f.cmbType.BackColor = Color.Bisque
            Case "SOISK2"
                f.lblMainCaption.Text = "Частное агентство"
                f.Text = "Резюме"
                f.grpFullShortName.Text = "Наименование Частного агентства"
                f.grpContact.Text = "Контактные сведения Частного агентства"
                f.lblDescript.Text = "Особые сведения Частного агентства"
                f.TabControl1.TabPages.RemoveByKey("TabPage2")
                f.TabControl1.TabPages.RemoveByKey("TabPage3")
                f.TabControl1.TabPages.RemoveByKey("TabPage5")
                f.TabControl1.TabPages.RemoveByKey("TabPage6")

                f.btnRESUME.Visible = True
                f.btnRESUME.Text = "Список соискателей агентства"
                f.chkUnvisible.Visible = False
                f.Label3.Visible = False
                f.Label5.Visible = False
                f.txtDateOfBirth.Visible = False
                f.cmbSex.Visible = False
                f.chkSexVozr.Visible = False
                f.cmbType.DropDownStyle = ComboBoxStyle.Simple
                f.cmbType.ForeColor = Color.Maroon
                f.cmbType.BackColor = Color.Bisque
                f.lblNameInfo.Visible = True
            Case "SOISK2_5"
                f.lblMainCaption.Text = "Соискатель частного агентства"
                f.Text = "Резюме"

                f.TabControl1.TabPages.RemoveByKey("TabPage1")
                f.btnRESUME.Visible = False
                f.chkUnvisible.Visible = True
                f.lblNameInfo.Visible = True
                f.cmbType.DropDownStyle = ComboBoxStyle.Simple
                f.cmbType.ForeColor = Color.Maroon
                f.cmbType.BackColor = Color.Bisque

                f.lblDateOfBirth2.Visible = True
                f.txtDateOfBirth2.Visible = True
                f.lblSex2.Visible = True
                f.cmbSex2.Visible = True
                f.chkSexVozr2.Visible = True
            Case "SOISK3"
                f.lblMainCaption.Text = "Средства массовой информации"
                f.Text = "Резюме"
                f.grpFullShortName.Text = "Наименование СМИ"
                f.grpContact.Visible = False
                f.lblDescript.Text = "Особые сведения СМИ"
                f.TabControl1.TabPages.RemoveByKey("TabPage2")
                f.TabControl1.TabPages.RemoveByKey("TabPage3")
                f.TabControl1.TabPages.RemoveByKey("TabPage5")
                f.TabControl1.TabPages.RemoveByKey("TabPage6")
                f.btnRESUME.Visible = True
                f.btnRESUME.Text = "Список опубликованных резюме"
                f.chkUnvisible.Visible = False
                f.cmbType.DropDownStyle = ComboBoxStyle.Simple
                f.cmbType.ForeColor = Color.Maroon
                f.cmbType.BackColor = Color.Bisque
                f.lblNameInfo.Visible = True

                ' With grpContact hidden for this group, the description label and box are moved
                ' up and enlarged to fill the freed area.
                f.lblDescript.Location = New Point(16, 109)
                f.txtDescript.Location = New Point(15, 129)
                f.txtDescript.Size = New Size(772, 354)
                f.lblRegion.Visible = True
                f.cmbRegion.Visible = True
                f.lblWarning.Visible = False
            Case "SOISK3_6"
                f.lblMainCaption.Text = "Резюме опубликовано в СМИ"
                f.Text = "Резюме"
                f.grpFullShortName.Text = "Наименование СМИ"
                f.grpContact.Text = "Контактные сведения соискателя"
                f.lblDescript.Text = "Особые сведения СМИ"
                f.btnRESUME.Visible = False
                f.chkUnvisible.Visible = True
                f.lblNameInfo.Visible = True

                f.cmbType.DropDownStyle = ComboBoxStyle.Simple
                f.cmbType.ForeColor = Color.Maroon
                f.cmbType.BackColor = Color.Bisque
                f.grpFullShortName.Visible = False
                f.lblDescript.Visible = False
                f.txtDescript.Visible = False
            Case Else
                MsgBox("Неожиданная ошибка. sGroupName = " & sGroupName)
        End Select
        KpuTabVisible = True
    End Function

    ''' <summary>
    ''' Restores the marked archive rows. Every row with FL_SEL not equal to 0 is deleted from
    ''' archiv_res, so both 1 and -1 count as marked. As the prompt says, the result becomes
    ''' effective when the card is saved. The final message reports how many rows were deleted here.
    ''' </summary>
    Private Sub btnRestArch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestArch.Click
        If DS_KPU.archiv_res.Rows.Count = 0 Then
            MsgBox("Архивные записи отсутствуют")
            Exit Sub
        End If

        If MsgBox("Восстановленные Желаемые профессии появятся на портале после сохранения карточки. Восстановить записи из архива?", MsgBoxStyle.YesNo,
                  "Восстановление записей из архива") <> MsgBoxResult.Yes Then
            Exit Sub
        End If

        Dim iRest As Integer = 0
        Dim row As DalreTroService.WDS_TORTEDEX.archiv_resRow

        ' The loop walks a copy of the table, so deleting rows in DS_KPU.archiv_res does not
        ' disturb the enumeration. FindByNPP then finds the matching row by key. Rows already
        ' marked deleted are skipped, because their fields cannot be read.
        For Each row In CType(DS_KPU.archiv_res.Copy(), DalreTroService.WDS_TORTEDEX.archiv_resDataTable)
            If row.RowState <> DataRowState.Deleted AndAlso row.FL_SEL <> 0 Then
                DS_KPU.archiv_res.FindByNPP(row.NPP).Delete()
                iRest += 1
            End If
        Next
        MsgBox("После сохранения карточки дополнительно " & iRest & " желаемых профессии будет восстановлено  из архива .")
    End Sub

    Private Sub btnSel_All_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSel_All.Click
        Dim row As DalreTroService.WDS_TORTEDEX.archiv_resRow
        For Each row In DS_KPU.archiv_res
            ' Select-all stores -1 while a cell click stores 1. Both count as selected in
            ' btnRestArch_Click, and a click on a -1 cell turns it into 0.
            row.FL_SEL = -1
        Next
    End Sub

    Private Sub btnUnSel_ALL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnSel_ALL.Click
        Dim row As DalreTroService.WDS_TORTEDEX.archiv_resRow
        For Each row In DS_KPU.archiv_res
            row.FL_SEL = 0
        Next
    End Sub
    Private Sub grdArch_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdArch.CellContentClick
        If KARTKPU_Row.RowState = DataRowState.Deleted Then
            Exit Sub
        End If

        Select Case grdArch.Columns(e.ColumnIndex).DataPropertyName.ToUpper
            Case "FL_SEL"
                ' Toggles the selection. A value of 0 becomes 1, and any other value, including
                ' -1, becomes 0. Nothing changes if the card row is marked deleted.
                ARCHIV_RES_Row.FL_SEL = CLng(IIf(ARCHIV_RES_Row.FL_SEL = 0, 1, 0))
        End Select
    End Sub
    Private Sub grdArch_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdArch.CellValidated
        Dim gvSender As DataGridView = CType(sender, DataGridView)
        gvSender.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = Nothing
    End Sub
    Private Sub grdArch_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles grdArch.CellValidating
        Select Case grdArch.Columns(e.ColumnIndex).DataPropertyName.ToUpper
            Case "FL_SEL"

        End Select

    End Sub
    ''' <summary>
    ''' Works the same way as gdPROF_DataError, but reads the raw value from ARCHIV_RESBindingSource
    ''' at the grid's row index.
    ''' </summary>
    Private Sub grdArch_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles grdArch.DataError
        Select Case grdArch.Columns(e.ColumnIndex).DataPropertyName.ToUpper
            Case "KOLRES", "MANY", "STAG_LET", "STAG_MES"
                MsgBox("Поле должно быть числовым")
            Case Else
                If TypeOf (e.Exception) Is System.ArgumentException Then
                    Dim sTxt As String = CType(ARCHIV_RESBindingSource.List(e.RowIndex), DataRowView)(grdArch.Columns(e.ColumnIndex).DataPropertyName).ToString.Trim
                    If sTxt <> Nothing Then
                        Dim gvSender As DataGridView = CType(sender, DataGridView)
                        gvSender.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "отсутствует расшифровка " & sTxt
                        e.ThrowException = False
                    End If
                End If
        End Select
    End Sub
#Region "Обработка кнопок на форме"
    ''' <summary>
    ''' Takes the same steps as BindingNavigatorAddNewItem_Click: it adds a table row, moves to the
    ''' last position and fills the defaults into that new current row.
    ''' </summary>
    Private Sub cmdProfAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProfAdd.Click
        DS_KPU.tabresume.Rows.Add(DS_KPU.tabresume.NewRow())
        RESUMEBindingSource.Position = RESUMEBindingSource.Count - 1
        gdPROFUserAddedRow()
    End Sub

    Private Sub cmdProfDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProfDel.Click
        If RESUME_Row Is Nothing Then
            MsgBox("Нет данных для удаления.", MsgBoxStyle.OkOnly, "")
        Else
            RESUMEBindingSource.RemoveCurrent()
        End If
    End Sub

    ''' <summary>
    ''' Reloads the archive for the card's NPP from oService. Clear runs before Merge, which
    ''' discards every local FL_SEL mark and every restore not yet saved, so the table holds only
    ''' the fetched rows.
    ''' </summary>
    Private Sub cmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRefresh.Click
        If MsgBox("Обновить перечень желаемых профессий из архива ?", MsgBoxStyle.YesNo, "Обновление перечня желаемых профессий из архива") = MsgBoxResult.Yes Then
            DS_KPU.archiv_res.Clear()
            DS_KPU.archiv_res.Merge(oService.archiv_resFillbyCODREG(KARTKPU_Row.NPP))
        End If
    End Sub

#End Region

    Private Sub cmbGragdan_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbGragdan.Validating
        ' If the citizenship box is emptied, uchet_npp is set to NULL; the field is written only
        ' when it is not already NULL (and not on a card left without a row, which closing the
        ' form under Mono validates too).
        If cmbGragdan.Text.Trim = Nothing AndAlso KARTKPU_Row IsNot Nothing AndAlso Not KARTKPU_Row.Isuchet_nppNull Then
            KARTKPU_Row.Setuchet_nppNull()
        End If
    End Sub
End Class
