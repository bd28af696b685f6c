' Loads, navigates and saves vacancy cards, which are kadrvac rows in DS_VAK1, together with their
' language rows in inyaz. Load pushes the form onto m_Stack and wires the position and row-change
' handlers, and FormClosed undoes both. Leaving the current card by moving, closing or adding
' first goes through IsKARTVAKEndEdit or IsKARTVAKSaved, which commit pending edits and ask
' whether to save. A save goes through KARTVAKCommonSave, which runs the required-field, logic and
' language checks, sends the changes to the service's KadrvacUpdate and merges the returned rows
' back. IsDS_VAKChanged is shared state: RowChanging sets it, and KARTVAKPositionChanged and
' cmdAddClick clear it.
Imports System.Data.OleDb


Partial Friend Class frmCardVacancies
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Resets the enterprise box to editable, reloads the language rows, picks which qualification
    ''' box to show, fills the region label and clears IsDS_VAKChanged. KARTVAKCommonSave calls it
    ''' after merging the saved rows.
    ''' </summary>
    Private Sub KARTVAKPositionChanged()
        btnGetPou.Enabled = False
        txtPou.BackColor = Color.White
        txtPou.ForeColor = Color.Black
        txtPou.ReadOnly = False
        If KARTVAK_Row IsNot Nothing Then
            ' Language rows are cleared on every move but refilled only through the web service,
            ' so otherwise the grid stays empty. The grid is without its new row meanwhile: Mono's
            ' grid, standing on that row, would show the first row loaded as a blank row of its own.
            gdJAZ.AllowUserToAddRows = False
            DS_VAK1.inyaz.Clear()
            If obj_Shared.g_WEB_SERVICE = obj_Shared.WEB_SERVICE.Yes Then
                DS_VAK1.Merge(obj_Shared.oService.inyazFillByCODVAC(KARTVAK_Row.idvacansy))
            End If
            gdJAZ.AllowUserToAddRows = True
            ' Under Mono the grid may commit a blank new row when the list is reset; such a row is not
            ' the user's.
            JAZBindingSource.CancelEdit()
            ' RejectChanges removes any added language row and undoes modifications, so on the
            ' next prompt GetChanges does not report language edits the user never made.
            DS_VAK1.inyaz.RejectChanges()
        End If
        If KARTVAK_Row IsNot Nothing Then
            ' The boxes switch only when the visible box does not match the education code. Codes
            ' 24В and 24ПВ show txtNAME_KVAL, and codes 24СО, 24СП and 24СС show txtdeKVAL. Take
            ' urobr "00000$24СО" with txtNAME_KVAL visible: the second clause holds, the inner
            ' Else runs, and txtdeKVAL is shown. With a null or any other code, both boxes keep
            ' their previous visibility.
            If (Not KARTVAK_Row.IsurobrNull AndAlso (KARTVAK_Row.urobr = "00000$24В" Or KARTVAK_Row.urobr = "00000$24ПВ") AndAlso (Not txtNAME_KVAL.Visible Or txtdeKVAL.Visible)) Or _
               (Not KARTVAK_Row.IsurobrNull AndAlso (KARTVAK_Row.urobr = "00000$24СО" Or KARTVAK_Row.urobr = "00000$24СП" Or KARTVAK_Row.urobr = "00000$24СС") AndAlso (Not txtdeKVAL.Visible Or txtNAME_KVAL.Visible)) Then
                If Not KARTVAK_Row.IsurobrNull AndAlso (KARTVAK_Row.urobr = "00000$24В" Or KARTVAK_Row.urobr = "00000$24ПВ") Then
                    txtNAME_KVAL.Visible = True
                    txtdeKVAL.Visible = False
                Else
                    txtNAME_KVAL.Visible = False
                    txtdeKVAL.Visible = True
                End If
            End If
        End If
        If KARTVAK_Row IsNot Nothing Then
            If Not KARTVAK_Row.Ispou_gorodNull Then
                ' The first two characters of pou_gorod are the coduoz key into clcz, so a
                ' pou_gorod starting "45" looks up coduoz "45" and shows its short name.
                lblObl.Text = CStr(OleDbHelper.ExecuteScalar(obj_Shared.ConnectionString, CommandType.Text, "SELECT NAME_KR_R FROM clcz WHERE coduoz = ?", New OleDbParameter() {New OleDbParameter("coduoz", Mid(KARTVAK_Row.pou_gorod, 1, 2))}))
            Else
                lblObl.Text = ""
            End If
        End If
        ' Cleared last, so the language reload above is not counted as a user edit.
        IsDS_VAKChanged = False
    End Sub

    ''' <summary>
    ''' Closing is cancelled when the user picks Cancel, when the save fails, or when
    ''' IsKARTVAKEndEdit catches an exception and returns the default False.
    ''' </summary>
    Private Sub frmCardVacancies_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not IsKARTVAKEndEdit(Utils.END_EDIT.FormClosing) Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Starts a new card once the current one is saved. It fills defaults and takes the enterprise
    ''' from a frmCardPOU found on m_Stack.
    ''' </summary>
    Public Sub cmdAddClick(ByVal enVAK_ANALOG As Utils.VAK_ANALOG)
        Try
            ' IsKARTVAKSaved returns False when the user declines or the save fails. The warning
            ' appears only while changes are still pending, which means the user declined.
            If Not IsKARTVAKSaved() Then
                If DS_VAK1.GetChanges IsNot Nothing Then
                    MsgBox("Сначала необходимо сохранить карточку! ", MsgBoxStyle.Exclamation, "Добавление записи.")
                End If
                Exit Sub
            End If
            DS_VAK1.EnforceConstraints = False
            Dim sError As String = Nothing
            Dim DS_VAK2 As New DalreTroService.WDS_TORTEDEX
            Dim sSSQL1 As String = Nothing
            Dim sIDPP As String = Nothing
            Dim sCODPRPR As String = Nothing
            Dim sCODSPECR As String = Nothing
            Dim sugr_cod As String = Nothing
            ' AddNew creates the row, and IndexOf plus the Position assignment make it current.
            ' The assignments below expect KARTVAK_Row to be that new row.
            KARTVAKBindingSource.Position = KARTVAKBindingSource.IndexOf(KARTVAKBindingSource.AddNew())
            KARTVAK_Row.date_add = Now
            KARTVAK_Row.uid = obj_Shared.DefaultSettings_UID
            KARTVAK_Row.LINE_VER = 0
            KARTVAK_Row.kolvak = 1
            ' When any kadrvac row is marked (FL_SEL nonzero), the new row is marked as well, with
            ' -1.
            If DS_VAK1.kadrvac.Select("FL_SEL <> 0").Length <> 0 Then
                KARTVAK_Row.FL_SEL = CType(-1, System.Int64)
            End If
            If KARTVAK_Row IsNot Nothing Then
                ' EndEdit can reposition the binding source. The id is therefore read first, and
                ' if the current row then has another id, the position is set back to the row with
                ' the saved id.
                Dim idvacansy_bind As Integer = KARTVAK_Row.idvacansy
                KARTVAKBindingSource.EndEdit()
                If idvacansy_bind <> KARTVAK_Row.idvacansy Then
                    Utils.SetBindToRow(Me.KARTVAKBindingSource, "idvacansy = " & idvacansy_bind)
                End If
            End If
            ' Stack.ToArray lists forms from the top down, and this form is first because Load
            ' pushed it last. Each frmCardPOU on the stack supplies the enterprise name and NPP
            ' and disables btnGetPou. Each other form enables btnGetPou when enVAK_ANALOG is No,
            ' so the last form visited decides the button's state.
            Dim Forms() As Object = m_Stack.ToArray
            Dim oMainForm As Form
            Dim iCounter As Integer
            For iCounter = 0 To Forms.Length - 1
                oMainForm = Forms(iCounter)
                If TypeOf oMainForm Is frmCardPOU Then
                    KARTVAK_Row.pou_name = CType(oMainForm, frmCardPOU).KARTPOU_Row.namekr
                    KARTVAK_Row.NPP = CType(oMainForm, frmCardPOU).KARTPOU_Row.NPP
                    ' Under Mono a bound box does not show a value set on its row after the edit ended.
                    txtPou.Text = KARTVAK_Row.pou_name
                    btnGetPou.Enabled = False
                Else
                    If enVAK_ANALOG = Utils.VAK_ANALOG.No Then
                        btnGetPou.Enabled = True
                    End If
                End If
            Next

            ' The enterprise box is made read-only and tinted for the new card.
            ' KARTVAKPositionChanged and FormClosed restore the plain style.
            txtPou.BackColor = Color.Bisque
            txtPou.ForeColor = Color.Maroon
            txtPou.ReadOnly = True


            ' The defaults just set are not counted as user edits.
            IsDS_VAKChanged = False

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Reached after the add or after an exception, but not after the early Exit Sub for an
        ' unsaved card.
        cmdAnalog.Visible = False
    End Sub
    ''' <summary>
    ''' The text limits come from the typed dataset's column lengths, so typed text cannot exceed
    ''' what the kadrvac columns hold.
    ''' </summary>
    Private Sub SetMaxLen()
        txtUtoch.MaxLength = DS_VAK1.kadrvac.utprofColumn.MaxLength
        txtNAME_KVAL.MaxLength = DS_VAK1.kadrvac.NAME_KVALColumn.MaxLength
        txtSUBSP.MaxLength = DS_VAK1.kadrvac.NAME_SUBSPColumn.MaxLength
        txtPlace.MaxLength = DS_VAK1.kadrvac.placerabColumn.MaxLength
        txtPou.MaxLength = DS_VAK1.kadrvac.pou_nameColumn.MaxLength
    End Sub
    ''' <summary>
    ''' Everything done here is undone in FormClosed: the push onto m_Stack and the three handlers.
    ''' </summary>
    Private Sub frmCardVacancies_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        EmptyTextAsNull(Me)
        DS_VAK1.EnforceConstraints = False


        m_Stack.Push(Me)
        SetMaxLen()
        ComboColumnsByCode(gdJAZ)
        AddHandler gdJAZ.KeyDown, AddressOf NewRowOffOnDelete
        AddHandler gdJAZ.MouseDown, AddressOf FocusOnMouseDown

        AddHandler KARTVAKBindingSource.PositionChanged, AddressOf KARTVAKBindingSource_PositionChanged
        AddHandler DS_VAK1.kadrvac.RowChanging, AddressOf DS_VAKChanging
        AddHandler DS_VAK1.kadrvac.RowChanged, AddressOf DS_VAKChanged
        VakTabVisible(Me, m_sGroupName)

    End Sub
    ''' <summary>
    ''' A field written back with the value it already had leaves the row unchanged.
    ''' </summary>
    Private Sub DS_VAKChanged(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs)
        ' Each column's original and current values are compared as strings through String.Concat,
        ' so DBNull and an empty string count as equal. Take a field changed from "abc" to "x" and
        ' back to "abc": the row is Modified but every column matches, so it reverts to Unchanged
        ' and GetChanges stops reporting it. IsDS_VAKChanged, set in DS_VAKChanging, stays True.
        If e.Action = DataRowAction.Change AndAlso e.Row.RowState = DataRowState.Modified AndAlso _
           e.Row.Table.Columns.Cast(Of DataColumn).All(Function(c) String.Concat(e.Row(c, DataRowVersion.Original)) = String.Concat(e.Row(c))) Then e.Row.RejectChanges()
    End Sub

    Private Sub DS_VAKChanging(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs)
        ' Set on any row change, including one that DS_VAKChanged later undoes.
        IsDS_VAKChanged = True
    End Sub

    Private Sub frmCardVacancies_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Pop assumes this form is on top of m_Stack, mirroring the push in Load.
        m_Stack.Pop()
        KARTVAKBindingSource.Filter = Nothing
        RemoveHandler KARTVAKBindingSource.PositionChanged, AddressOf KARTVAKBindingSource_PositionChanged
        RemoveHandler DS_VAK1.kadrvac.RowChanging, AddressOf DS_VAKChanging
        RemoveHandler DS_VAK1.kadrvac.RowChanged, AddressOf DS_VAKChanged
        btnGetPou.Enabled = False
        txtPou.BackColor = Color.White
        txtPou.ForeColor = Color.Black
        txtPou.ReadOnly = False


    End Sub
    ''' <summary>
    ''' Fills the lookup combos. Most use CL_TOTAL lists chosen by prefix; the language-skill,
    ''' position and region lists come from direct queries or CL_ELNOLIN.
    ''' </summary>
    Private Sub CLS()


        cmbPostojan.DataSource = obj_Shared.CL_TOTAL("$55")
        cmbPostojan.ValueMember = "COD"
        cmbPostojan.DisplayMember = "NAME_RUS"
        cmbGraf.DataSource = obj_Shared.CL_TOTAL("$59")
        cmbGraf.ValueMember = "COD"
        cmbGraf.DisplayMember = "NAME_RUS"

        cmbCODUROBR.DataSource = obj_Shared.CL_TOTAL("$24")
        cmbCODUROBR.ValueMember = "COD"
        cmbCODUROBR.DisplayMember = "NAME_RUS"

        ' RIGHT(COD,1) keeps only the last character, so a COD ending in "3" gives the value "3".
        Dim SelectCommandString As String = "SELECT RIGHT(COD,1) as COD, NAME_RUS FROM CL_TOTAL WHERE PREFIX = '$68' "
        cmbVLJAZ.DataSource = OleDbHelper.ExecuteDataset(obj_Shared.ConnectionString, CommandType.Text, SelectCommandString).Tables(0)
        cmbVLJAZ.ValueMember = "COD"
        cmbVLJAZ.DisplayMember = "NAME_RUS"

        SelectCommandString = "SELECT  COD, NAIM FROM CLDOLJ "
        cmbDolgnost.DataSource = OleDbHelper.ExecuteDataset(obj_Shared.ConnectionString, CommandType.Text, SelectCommandString).Tables(0)
        cmbDolgnost.ValueMember = "COD"
        cmbDolgnost.DisplayMember = "NAIM"


        cmbLANG.DataSource = obj_Shared.CL_TOTAL("$46")
        cmbLANG.ValueMember = "COD"
        cmbLANG.DisplayMember = "NAME_RUS"

        cmbPROFUR.DataSource = obj_Shared.CL_TOTAL("$92")
        cmbPROFUR.ValueMember = "COD"
        cmbPROFUR.DisplayMember = "NAME_RUS"

        cmbPeriod.DataSource = obj_Shared.CL_TOTAL("$91")
        cmbPeriod.ValueMember = "COD"
        cmbPeriod.DisplayMember = "NAME_RUS"

        cmbRegion.DataSource = obj_Shared.CL_ELNOLIN()
        cmbRegion.DisplayMember = "NAME_KR_R"
        cmbRegion.ValueMember = "CODUOZ"

        cmbAutoRegion.DataSource = obj_Shared.CL_ELNOLIN()
        cmbAutoRegion.DisplayMember = "NAME_KR_R"
        cmbAutoRegion.ValueMember = "CODUOZ"
    End Sub

    ''' <summary>
    ''' Returns True only when every check passes; each Exit Function returns the default False. The
    ''' first failing check shows its message, selects the tab page that is the control's
    ''' grandparent and focuses the control.
    ''' </summary>
    Private Function IsKARTVAKRequiredFields() As Boolean
        If KARTVAK_Row.IsNPPNull Then
            MsgBox("Не заполнено поле Предприятие.", MsgBoxStyle.Exclamation, "Обязательные поля")
            SSTab1.SelectedTab = SSTab1.TabPages(Me.txtPou.Parent.Parent.Name)
            Me.txtPou.Focus()
            Exit Function
        ElseIf txtPou.Text = "" Then
            MsgBox("Поле Предприятие не должно быть пустым.", MsgBoxStyle.Exclamation, "Обязательные поля")
            SSTab1.SelectedTab = SSTab1.TabPages(Me.txtPou.Parent.Parent.Name)
            Me.txtPou.Focus()
            Exit Function
        ElseIf KARTVAK_Row.IscodprofNull Then
            MsgBox("Не заполнено поле Сферы деятельности и специализации", MsgBoxStyle.Exclamation, "Обязательные поля")
            SSTab1.SelectedTab = SSTab1.TabPages(Me.txtProf.Parent.Parent.Name)

            Me.txtProf.Focus()
            Exit Function
        ElseIf KARTVAK_Row.Isprod_hranNull OrElse KARTVAK_Row.prod_hran.Trim = vbNullString Then
            MsgBox("Не заполнено поле Хранить.", MsgBoxStyle.Exclamation, "Обязательные поля")
            SSTab1.SelectedTab = SSTab1.TabPages(Me.cmbPeriod.Parent.Parent.Name)

            Me.cmbPeriod.Focus()
            Exit Function
        ElseIf KARTVAK_Row.IskolvakNull OrElse KARTVAK_Row.kolvak = 0 Then
            MsgBox("Не заполнено поле Имеется мест.", MsgBoxStyle.Exclamation, "Обязательные поля")
            SSTab1.SelectedTab = SSTab1.TabPages(Me.txtVsego.Parent.Parent.Name)

            Me.txtVsego.Focus()
            Exit Function
        ElseIf KARTVAK_Row.RowState <> DataRowState.Added AndAlso KARTVAK_Row.Isdate_addNull Then
            MsgBox("Не заполнено поле Дата размещение на портале.", MsgBoxStyle.Exclamation, "Обязательные поля")
            SSTab1.SelectedTab = SSTab1.TabPages(Me.txtDATEBEG.Parent.Parent.Name)
            Me.txtDATEBEG.Focus()
            Exit Function
        End If

        ' Only Added or Modified language rows are checked. Their errors are cleared first and
        ' then rebuilt, with messages joined by ";". A row with both LANG and LEVEL null gets two
        ' messages.
        For Each drROWw As DalreTroService.WDS_TORTEDEX.inyazRow In DS_VAK1.inyaz
            drROWw.ClearErrors()
            If drROWw.RowState = DataRowState.Added Or _
             drROWw.RowState = DataRowState.Modified Then
                If drROWw.IsLANGNull Then drROWw.RowError &= "Пустое поле знание языка.;"
                If drROWw.IsLEVELNull Then drROWw.RowError &= "Пустое поле Владение языком.;"

            End If
        Next
        ' HasErrors is true when any row carries a RowError, and Refresh makes the grid show the
        ' marks. The grid's tab page is its direct parent.
        If DS_VAK1.inyaz.HasErrors Then
            gdJAZ.Refresh()
            SSTab1.SelectedTab = SSTab1.TabPages(Me.gdJAZ.Parent.Name)
            MsgBox("Не заполнены языки")
            Exit Function

        End If


        Return True
    End Function

    ''' <summary>
    ''' Returns True only when the save may go ahead. Along the way it fills date_end, stagspec and
    ''' DATEIZ on the card.
    ''' </summary>
    Private Function IsKARTVAKLogicCheck() As Boolean
        If KARTVAK_Row.RowState = DataRowState.Modified Then


            ' When an existing card's enterprise name differs from its original value, the user
            ' must confirm. The wording depends on how many vacancies the service counts for the
            ' same NPP, and answering No stops the save.
            If KARTVAK_Row.pou_name <> Utils.NzStr(KARTVAK_Row(DS_VAK1.kadrvac.pou_nameColumn, DataRowVersion.Original)) Then
                If Utils.NzInt(obj_Shared.oService.ReturnScalar("SELECT Count(*) FROM kadrvac WHERE NPP = " & KARTVAK_Row.NPP)) > 1 Then
                    If MsgBox("Для данного предприятия несколько вакансий. " & vbNewLine & _
                        " Наименование предприятия КРАТКОЕ и ПОЛНОЕ поменяется в картотеке предприятий и отразится на всех вакансиях ." & vbNewLine & _
                        "Вы согласны изменить название предприятия?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                        Return False
                    End If
                Else
                    If MsgBox("Будет изменено и КРАТКОЕ и ПОЛНОЕ наименование предприятия в картотеке предприятий. " & vbNewLine & _
                       "Вы согласны изменить названия предприятия?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                        Return False
                    End If
                End If

            End If

        End If


        ' A date_add later than the present blocks the save.
        If KARTVAK_Row.date_add > Now Then
            MsgBox("Дата размещения на портале не может быть больше текущей даты")
            SSTab1.SelectedTab = SSTab1.TabPages(Me.txtDATEBEG.Parent.Parent.Name)

            Me.txtDATEBEG.Focus()
            Exit Function
        End If

        ' Day codes add 7, 14 or 21 days, month codes 1, 2, 3 or 6 calendar months. An unknown code
        ' blocks the save.
        Select Case KARTVAK_Row.prod_hran
            ' DateAdd with months clamps to the end of the month, so a date_add on the 31st plus
            ' one month lands on the last day of a shorter month.
            Case "00000$911N" : KARTVAK_Row.date_end = DateAdd(DateInterval.Day, 7, KARTVAK_Row.date_add)
            Case "00000$912N" : KARTVAK_Row.date_end = DateAdd(DateInterval.Day, 14, KARTVAK_Row.date_add)
            Case "00000$913N" : KARTVAK_Row.date_end = DateAdd(DateInterval.Day, 21, KARTVAK_Row.date_add)
            Case "00000$911M" : KARTVAK_Row.date_end = DateAdd(DateInterval.Month, 1, KARTVAK_Row.date_add)
            Case "00000$912M" : KARTVAK_Row.date_end = DateAdd(DateInterval.Month, 2, KARTVAK_Row.date_add)
            Case "00000$913M" : KARTVAK_Row.date_end = DateAdd(DateInterval.Month, 3, KARTVAK_Row.date_add)
            Case "00000$916M" : KARTVAK_Row.date_end = DateAdd(DateInterval.Month, 6, KARTVAK_Row.date_add)
            Case Else
                MsgBox("ошибочный интервал")
                Exit Function
        End Select

        Dim iStagspec As Integer = 0
        ' stagspec is experience in months, years times 12 plus months: 2 years and 3 months give
        ' 27. When both are null or zero, stagspec is set to null.
        If Not KARTVAK_Row.Isstag_letNull AndAlso KARTVAK_Row.stag_let > 0 Then iStagspec = CInt(KARTVAK_Row.stag_let * 12)
        If Not KARTVAK_Row.Isstag_mesNull AndAlso KARTVAK_Row.stag_mes > 0 Then iStagspec = CInt(iStagspec + KARTVAK_Row.stag_mes)
        If iStagspec > 0 Then
            KARTVAK_Row.stagspec = iStagspec
        Else
            KARTVAK_Row.SetstagspecNull()
        End If


        ' A new card takes DATEIZ from date_add. An existing card with pending changes gets Now,
        ' and it gets the default uid if it has none.
        If KARTVAK_Row.RowState = DataRowState.Added Then
            KARTVAK_Row.DATEIZ = KARTVAK_Row.date_add
        Else
            If Not DS_VAK1.GetChanges Is Nothing Then
                KARTVAK_Row.DATEIZ = Now
                If KARTVAK_Row.IsuidNull Then KARTVAK_Row.uid = obj_Shared.DefaultSettings_UID
            End If
        End If
        Return True

    End Function
    ''' <summary>
    ''' Yes saves and returns the save's result, and Cancel returns False. No rejects every pending
    ''' change in DS_VAK1 and returns True. An exception shows its message and returns the default
    ''' False.
    ''' </summary>
    Private Function IsKARTVAKEndEdit(ByVal eEND_EDIT As Utils.END_EDIT) As Boolean
        Me.Validate()
        If KARTVAK_Row IsNot Nothing Then
            Dim idvacansy_bind As Integer = KARTVAK_Row.idvacansy
            Me.KARTVAKBindingSource.EndEdit()
            If idvacansy_bind <> KARTVAK_Row.idvacansy Then
                Utils.SetBindToRow(Me.KARTVAKBindingSource, "idvacansy = " & idvacansy_bind)
            End If
        End If
        If Not DS_VAK1.GetChanges Is Nothing Then
            Try
                Dim oAnswer As MsgBoxResult = MsgBox("Сохранить изменения?", MsgBoxStyle.YesNoCancel, "Сохранение карточки")
                If oAnswer = MsgBoxResult.Yes Then
                    Return KARTVAKCommonSave()
                ElseIf oAnswer = MsgBoxResult.Cancel Then
                    Return False
                End If

                DS_VAK1.RejectChanges()
                ' Rejecting removes an added row. If an unsaved new card was the only row, the
                ' count drops to 0 and a fresh card is started, except while closing.
                If eEND_EDIT <> Utils.END_EDIT.FormClosing AndAlso DS_VAK1.kadrvac.Rows.Count = 0 Then
                    cmdAddClick(Utils.VAK_ANALOG.No)
                End If
                Return True
            Catch ex As Exception
                MsgBox(CatchMessage(ex))
            End Try
        Else
            Return True
        End If

    End Function
    ''' <summary>
    ''' Unlike IsKARTVAKEndEdit, it offers no Cancel, and No returns False, so cmdAddClick stops
    ''' without discarding anything.
    ''' </summary>
    Private Function IsKARTVAKSaved() As Boolean

        Me.Validate()
        If KARTVAK_Row IsNot Nothing Then
            Dim idvacansy_bind As Integer = KARTVAK_Row.idvacansy
            Me.KARTVAKBindingSource.EndEdit()
            If idvacansy_bind <> KARTVAK_Row.idvacansy Then
                Utils.SetBindToRow(Me.KARTVAKBindingSource, "idvacansy = " & idvacansy_bind)
            End If
        End If
        If Not DS_VAK1.GetChanges Is Nothing Then
            Try
                If MsgBox("Сохранить изменения?", MsgBoxStyle.YesNo, "Сохранение карточки") = MsgBoxResult.Yes Then
                    Return KARTVAKCommonSave()
                End If
                Return False
            Catch ex As Exception
                MsgBox(CatchMessage(ex))
            End Try
        Else
            Return True
        End If

    End Function
    Private Function KARTVAKCommonSave() As Boolean
        If KARTVAK_Row IsNot Nothing Then
            ' The checks run in order, and the first failure ends the save with the default False
            ' and nothing sent.
            If Not IsKARTVAKRequiredFields() Then Exit Function
            If Not IsKARTVAKLogicCheck() Then Exit Function
            If Not IsJAZLogicCheck() Then
                SSTab1.SelectedTab = SSTab1.TabPages(Me.gdJAZ.Parent.Name)
                gdJAZ.Focus()
                Exit Function
            End If
        End If

        ' Read before the merge and AcceptChanges, because after them the original version of
        ' pou_name is gone.
        Dim IsGorNameChanged As Boolean = False
        If KARTVAK_Row.RowState = DataRowState.Modified Then

            If KARTVAK_Row.pou_name <> Utils.NzStr(KARTVAK_Row(DS_VAK1.kadrvac.pou_nameColumn, DataRowVersion.Original)) Then
                IsGorNameChanged = True
            End If

        End If
        Dim sError As String = Nothing
        Dim DS_VAK2 As New DalreTroService.WDS_TORTEDEX


        ' The service receives every pending change, both card and language rows, and then the
        ' current card row even if it is unchanged.
        If Not DS_VAK1.GetChanges Is Nothing Then DS_VAK2.Merge(DS_VAK1.GetChanges)


        DS_VAK2.Merge(DS_VAK1.kadrvac.Select("idvacansy = " & KARTVAK_Row.idvacansy.ToString))

        Dim DS_VAK3 As DalreTroService.WDS_TORTEDEX
        If obj_Shared.g_WEB_SERVICE = obj_Shared.WEB_SERVICE.Yes Then
            DS_VAK3 = obj_Shared.oService.KadrvacUpdate(DS_VAK2, sError)
        Else
            DS_VAK3 = TestService.KadrvacUpdate(DS_VAK2, sError)
        End If

        ' A Nothing result means the service failed; its message is in sError. The changes stay
        ' pending and the function returns False.
        If DS_VAK3 Is Nothing Then
            MsgBox(sError & vbNewLine & "    Данные не сохранены!")
        Else
            ' The row reloaded by the service comes back unmarked; it keeps the card's mark, by
            ' which a list opening the card on its marked rows shows it.
            DS_VAK3.kadrvac(0).FL_SEL = KARTVAK_Row.FL_SEL
            ' When the first changed kadrvac row's id differs from the returned row's id, the
            ' current local row is removed so the merged row does not sit beside it.
            If Not DS_VAK1.kadrvac.GetChanges Is Nothing AndAlso CType(DS_VAK1.kadrvac.GetChanges, DalreTroService.WDS_TORTEDEX.kadrvacDataTable)(0).idvacansy <> DS_VAK3.kadrvac(0).idvacansy Then
                KARTVAKBindingSource.RemoveCurrent()
            End If
            DS_VAK1.Merge(DS_VAK3)
            KARTVAKPositionChanged()
            ' AcceptChanges after the merge and the language reload leaves nothing pending, so the
            ' next prompt starts clean.
            DS_VAK1.AcceptChanges()

            Utils.SetBindToRow(Me.KARTVAKBindingSource, "idvacansy = " & DS_VAK3.kadrvac(0).idvacansy.ToString)

            ' When the enterprise name changed and several vacancies share the NPP, the local rows
            ' with that NPP take the new name and are accepted. The list then matches without a
            ' reload.
            If IsGorNameChanged AndAlso Utils.NzInt(obj_Shared.oService.ReturnScalar("SELECT Count(*) FROM kadrvac WHERE NPP = " & KARTVAK_Row.NPP)) > 1 Then
                For Each drKadrVacS As DalreTroService.WDS_TORTEDEX.kadrvacRow In DS_VAK1.kadrvac
                    If Not drKadrVacS.IsNPPNull AndAlso drKadrVacS.NPP = KARTVAK_Row.NPP Then
                        drKadrVacS.pou_name = KARTVAK_Row.pou_name
                    End If
                Next
                DS_VAK1.AcceptChanges()
                Utils.SetBindToRow(Me.KARTVAKBindingSource, "idvacansy = " & DS_VAK3.kadrvac(0).idvacansy.ToString)
            End If

            MsgBox("Cохранено.", MsgBoxStyle.Information, "Сохранение карточки")
            Return True
        End If
    End Function
    ''' <summary>
    ''' An explicit save without a prompt. It also commits the language grid's binding source, and
    ''' it reports "no changes" and returns True when nothing is pending.
    ''' </summary>
    Private Function KARTVAKSave() As Boolean
        If Not KARTVAK_Row Is Nothing Then
            Dim idvacansy_bind As Integer = KARTVAK_Row.idvacansy
            Me.KARTVAKBindingSource.EndEdit()
            If idvacansy_bind <> KARTVAK_Row.idvacansy Then
                Utils.SetBindToRow(Me.KARTVAKBindingSource, "idvacansy = " & idvacansy_bind)
            End If
        End If

        JAZBindingSource.EndEdit()
        If Not DS_VAK1.GetChanges Is Nothing Then
            Try
                Return KARTVAKCommonSave()

            Catch ex As Exception
                MsgBox(CatchMessage(ex))
            End Try
        Else
            MsgBox("Изменений не было")
            Return True
        End If

    End Function

    Private Sub BindingNavigatorMoveNextItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveNextItem.Click
        ' With NavigatorMove, answering No on a table left empty starts a new card before the
        ' move.
        If Not IsKARTVAKEndEdit(Utils.END_EDIT.NavigatorMove) Then Exit Sub
        KARTVAKBindingSource.MoveNext()
    End Sub

    Private Sub BindingNavigatorMoveLastItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveLastItem.Click
        If Not IsKARTVAKEndEdit(Utils.END_EDIT.NavigatorMove) Then Exit Sub
        KARTVAKBindingSource.MoveLast()

    End Sub


    Private Sub BindingNavigatorMovePreviousItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorMovePreviousItem.Click
        If Not IsKARTVAKEndEdit(Utils.END_EDIT.NavigatorMove) Then Exit Sub
        KARTVAKBindingSource.MovePrevious()
    End Sub
    Private Sub BindingNavigatorMoveFirstItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveFirstItem.Click
        If Not IsKARTVAKEndEdit(Utils.END_EDIT.NavigatorMove) Then Exit Sub
        KARTVAKBindingSource.MoveFirst()
    End Sub


    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        cmdAddClick(Utils.VAK_ANALOG.No)
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        ' Close raises FormClosing, which asks about unsaved changes and may cancel.
        Me.Close()
    End Sub

#Region " Windows Form Designer generated code "


#End Region

End Class
