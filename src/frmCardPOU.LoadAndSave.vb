' Loads one uchet_info record into a card form, shows labels derived from it, and checks, sends
' and merges back its edits. A record arrives in one of two ways: as the caller's dataset and
' binding source, which the form then shares, or as a search table merged into the form's own
' DS_POU1. KARTPOUPositionChanged refreshes the name, region and vacancy data for the current row
' and clears the change flag. Load pushes the form on m_Stack and attaches row-change handlers,
' and FormClosed pops it and detaches them. Each save path commits the bound edit first, then
' KARTPOUCommonSave validates, calls oService or TestService, merges the reply and accepts
' changes.
Imports System.Data.OleDb
Partial Friend Class frmCardPOU
    Inherits System.Windows.Forms.Form

#Region "   Параметры вызова формы и DataSet"
#End Region

    ''' <summary>
    ''' Callers test this for Nothing before use, since the binding source may have no current row.
    ''' </summary>
    Public ReadOnly Property KARTPOU_Row() As DalreTroService.WDS_TORTEDEX.uchet_infoRow
        Get
            Return CType(BindingSourceCurrentRow(KARTPOUBindingSource), DalreTroService.WDS_TORTEDEX.uchet_infoRow)
        End Get
    End Property

    'это переменная необходима для определения того факта, что данные в таблице POU изменились
    'и при закрытии формы требуется запрашивать о сохранении изменений в таблице в базу данных

    Private Property IsDS_POUChanged() As Boolean
        Get
            ' Set to True by DS_POUChanging on every RowChanging of uchet_info, and reset to False
            ' at the end of KARTPOUPositionChanged.
            Return m_IsDS_POUChanged
        End Get
        Set(ByVal value As Boolean)
            m_IsDS_POUChanged = value
        End Set
    End Property

    ''' <summary>
    ''' The caller's BindingSource must list a DataView, because KARTPOUData casts BS.List to one.
    ''' </summary>
    Public Sub New(ByVal DS As DalreTroService.WDS_TORTEDEX, ByVal BS As BindingSource, ByVal sGroupName As String)

        ' Этот вызов является обязательным для конструктора форм Windows Forms.
        InitializeComponent()

        Me.m_sGroupName = sGroupName
        CLS()

        KARTPOUData(DS, BS)
    End Sub

    Private Sub KARTPOUData(ByVal DS As DalreTroService.WDS_TORTEDEX, ByVal BS As BindingSource)

        ' DS_POU1 now refers to the caller's dataset, so edits and accepted saves made in this
        ' card are the caller's rows too.
        DS_POU1 = DS
        KARTVAKBindingSource.DataSource = DS_POU1
        DS_POU1.EnforceConstraints = False

        ' The card reads the list's table with the list's filter: a binding source over another one
        ' does not see that one's filter under Mono.
        KARTPOUBindingSource.DataSource = CType(BS.List, DataView).Table
        ' Filter is copied before Position so that the position index is applied to the same
        ' filtered set of rows as in the caller's list.
        KARTPOUBindingSource.Filter = BS.Filter
        KARTPOUBindingSource.Position = BS.Position

    End Sub

    ''' <summary>
    ''' Unlike the other constructor, this one fills the form's own DS_POU1 with a copy of the
    ''' search results instead of sharing the caller's dataset.
    ''' </summary>
    Public Sub New(ByVal ASearchTable As DalreTroService.WDS_TORTEDEX.uchet_infoDataTable, ByVal sGroupName As String)

        ' Этот вызов является обязательным для конструктора форм Windows Forms.
        InitializeComponent()

        Me.m_sGroupName = sGroupName
        CLS()

        KARTPOUData(ASearchTable)
        KARTPOUPositionChanged()
    End Sub

    Private Sub KARTPOUData(ByVal ASearchTable As DalreTroService.WDS_TORTEDEX.uchet_infoDataTable)
        DS_POU1.EnforceConstraints = False
        ' Clearing before the merge keeps rows from a previous search out of the card; reloading a
        ' search therefore also drops any unsaved rows.
        DS_POU1.uchet_info.Clear()
        DS_POU1.uchet_info.Merge(ASearchTable)
        KARTPOUBindingSource.DataSource = DS_POU1.uchet_info
        KARTPOUPositionChanged()
    End Sub

    Public Sub KARTPOUReloadData(ByVal ASearchTable As DalreTroService.WDS_TORTEDEX.uchet_infoDataTable)
        KARTPOUData(ASearchTable)
        KARTPOUPositionChanged()
    End Sub

    ''' <summary>
    ''' Recomputes the labels and vacancy rows for whichever row is current. With no current row,
    ''' only lblNameInfo and archiv_vac are cleared, and lblObl keeps its old text.
    ''' </summary>
    Private Sub KARTPOUPositionChanged()
        Me.lblNameInfo.Text = Nothing
        DS_POU1.archiv_vac.Clear()

        If Not KARTPOU_Row Is Nothing Then

            Select Case m_sGroupName
                Case "POU", "POU1", "POU2", "POU3_3"

                    If Not KARTPOU_Row.IsnamepolNull Then Me.lblNameInfo.Text = KARTPOU_Row.namepol
                    ' Vacancies are fetched only when the vacancy tab is the selected tab and the
                    ' web service mode is on, so in other cases archiv_vac stays empty after the
                    ' Clear above.
                    Select Case Me.TabControl1.SelectedTab.Name
                        Case "TabPage2" 'Вакансии предприятия
                            If g_WEB_SERVICE = WEB_SERVICE.Yes Then
                                DS_POU1.archiv_vac.Merge(oService.archiv_vacFillbyNPP(KARTPOU_Row.NPP))
                            End If

                    End Select

                Case "POU3"
                    If Not KARTPOU_Row.IsistochpolNull Then Me.lblNameInfo.Text = KARTPOU_Row.istochpol

                Case Else
                    MsgBox("Неожиданная ошибка. m_sGroupName = " + m_sGroupName)
            End Select

            If Not KARTPOU_Row.IsgorodNull Then
                ' The first two characters of gorod are the lookup key, so for gorod "12345" the
                ' query runs with coduoz = "12".
                Me.lblObl.Text = OleDbHelper.ExecuteScalar(ConnectionString, CommandType.Text, _
                    "SELECT NAME_KR_R FROM clcz WHERE coduoz=?", _
                    New OleDbParameter() {New OleDbParameter("coduoz", Mid(KARTPOU_Row.gorod, 1, 2))})
            Else
                Me.lblObl.Text = ""
            End If
        End If
        ' Reset last so that loading or refreshing a row does not count as a user change.
        Me.IsDS_POUChanged = False

    End Sub

    ''' <summary>
    ''' A field written back with the value it already had leaves the row unchanged.
    ''' </summary>
    Private Sub DS_POUChanged(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs)
        ' String.Concat turns DBNull and Nothing into "", so an original DBNull and a current ""
        ' count as equal and the row is still reverted. A Modified row that differs in any column
        ' stays Modified.
        If e.Action = DataRowAction.Change AndAlso e.Row.RowState = DataRowState.Modified AndAlso _
           e.Row.Table.Columns.Cast(Of DataColumn).All(Function(c) String.Concat(e.Row(c, DataRowVersion.Original)) = String.Concat(e.Row(c))) Then e.Row.RejectChanges()
    End Sub

    Private Sub DS_POUChanging(ByVal sender As System.Object, ByVal e As System.Data.DataRowChangeEventArgs)
        ' Runs before DS_POUChanged, so the flag stays True even when that handler then rejects
        ' the change.
        IsDS_POUChanged = True
    End Sub

    Private Sub frmCardPOU_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' The form is pushed here and popped in FormClosed, so the two must stay paired.
        EmptyTextAsNull(Me)
        m_Stack.Push(Me)

        DS_POU1.EnforceConstraints = False

        If Not KARTPOU_Row Is Nothing Then KARTPOUPositionChanged()
        SetMaxLen()
        ' The handlers are added after the first refresh and removed in FormClosed. With the
        ' shared-dataset constructor, the table outlives the form, and leaving them attached would
        ' keep firing into a closed form.
        AddHandler DS_POU1.uchet_info.RowChanging, AddressOf DS_POUChanging
        AddHandler DS_POU1.uchet_info.RowChanged, AddressOf DS_POUChanged
        PouTabVisible(Me, m_sGroupName)
    End Sub

    Private Sub frmCardPOU_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' IsKARTPOUEndEdit returns False on Cancel, on a failed save and after an exception, and
        ' each of these keeps the form open.
        If Not IsKARTPOUEndEdit(END_EDIT.FormClosing) Then e.Cancel = True
    End Sub

    Private Sub frmCardPOU_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        m_Stack.Pop()
        KARTPOUBindingSource.Filter = Nothing
        RemoveHandler DS_POU1.uchet_info.RowChanging, AddressOf DS_POUChanging
        RemoveHandler DS_POU1.uchet_info.RowChanged, AddressOf DS_POUChanged
    End Sub

    ''' <summary>
    ''' Each column must carry a MaxLength of zero or more. A DataColumn without a set length
    ''' reports -1, and a TextBox rejects negative limits.
    ''' </summary>
    Private Sub SetMaxLen()
        txtNameFull.MaxLength = DS_POU1.uchet_info.namepolColumn.MaxLength
        txtNameShort.MaxLength = DS_POU1.uchet_info.namekrColumn.MaxLength
        txtAdresPOU.MaxLength = DS_POU1.uchet_info.addressColumn.MaxLength
        txtICQ.MaxLength = DS_POU1.uchet_info.icqColumn.MaxLength
        txtAgent.MaxLength = DS_POU1.uchet_info.agentColumn.MaxLength
        txtSkype.MaxLength = DS_POU1.uchet_info.skypeColumn.MaxLength
        txtFax.MaxLength = DS_POU1.uchet_info.faxColumn.MaxLength
        txtUrl.MaxLength = DS_POU1.uchet_info.adrwwwColumn.MaxLength
        txtFamely.MaxLength = DS_POU1.uchet_info.familykColumn.MaxLength
        txtName.MaxLength = DS_POU1.uchet_info.namekColumn.MaxLength
        txtOtch.MaxLength = DS_POU1.uchet_info.otchkColumn.MaxLength
        txtPhone1.MaxLength = DS_POU1.uchet_info.phonekColumn.MaxLength
        txtMail.MaxLength = DS_POU1.uchet_info.emailkColumn.MaxLength
        txtPhone2.MaxLength = DS_POU1.uchet_info.mobilkColumn.MaxLength
        txtAvatar.MaxLength = DS_POU1.uchet_info.avatarColumn.MaxLength
    End Sub
    ''' <summary>
    ''' Fills the lookup combo boxes. This runs in both constructors before any record is bound, so
    ''' the lists exist when the bound values are applied.
    ''' </summary>
    Private Sub CLS()

        Dim sSQL As String = "SELECT COD, NAME_RUS FROM CLPOU_TYPE"
        Me.cmbType.DataSource = OleDbHelper.ExecuteDataset(ConnectionString, CommandType.Text, sSQL).Tables(0)
        Me.cmbType.ValueMember = "COD"
        Me.cmbType.DisplayMember = "NAME_RUS"

        Me.cmbGorod.DataSource = CL_ELNOLIN()
        Me.cmbGorod.DisplayMember = "NAME_KR_R"
        Me.cmbGorod.ValueMember = "CODUOZ"
        Me.cmbRegion.DataSource = CL_ELNOLIN()
        Me.cmbRegion.DisplayMember = "NAME_KR_R"
        Me.cmbRegion.ValueMember = "CODUOZ"

        Me.cmbAutoRegion.DataSource = CL_ELNOLIN()
        Me.cmbAutoRegion.DisplayMember = "NAME_KR_R"
        Me.cmbAutoRegion.ValueMember = "CODUOZ"

        Me.cmbVIDDEJT.DataSource = CL_SPHERE()
        Me.cmbVIDDEJT.ValueMember = "COD"
        Me.cmbVIDDEJT.DisplayMember = "NAME_KR_R"


    End Sub

    ''' <summary>
    ''' Checks the fields in a fixed order and stops at the first empty one. It shows a message,
    ''' selects the tab page that holds the control and focuses the control, then falls out of the
    ''' function with the default False. Only visible controls are checked, so what is required
    ''' depends on which fields the group shows.
    ''' </summary>
    Private Function IsKARTPOURequiredFields() As Boolean

        'Тип источника сведений
        If KARTPOU_Row.Ispou_typeNull OrElse KARTPOU_Row.pou_type = "" Then
            MsgBox("Не заполнено поле источник сведений", MsgBoxStyle.Exclamation, "Обязательные поля")
            ' cmbType sits directly on its tab page, while the other controls sit one container
            ' deeper, hence Parent here and Parent.Parent below.
            Me.TabControl1.SelectedTab = Me.TabControl1.TabPages(Me.cmbType.Parent.Name)
            Me.cmbType.Focus()
            Exit Function
        End If

        If Me.txtNameFull.Visible Then
            ' In VB a string compared with Nothing is compared with "", so a value of only spaces
            ' counts as empty.
            If KARTPOU_Row.IsnamepolNull OrElse KARTPOU_Row.namepol.Trim = Nothing Then
                MsgBox("Не заполнено поле Наименование предприятия полное", MsgBoxStyle.Exclamation, "Обязательные поля")
                Me.TabControl1.SelectedTab = Me.TabControl1.TabPages(Me.txtNameFull.Parent.Parent.Name)
                Me.txtNameFull.Focus()
                Exit Function
            End If
        End If

        If Me.txtNameShort.Visible Then
            If KARTPOU_Row.IsnamekrNull OrElse KARTPOU_Row.namekr.Trim = Nothing Then
                MsgBox("Не заполнено поле Наименование предприятия краткое", MsgBoxStyle.Exclamation, "Обязательные поля")
                Me.TabControl1.SelectedTab = Me.TabControl1.TabPages(Me.txtNameShort.Parent.Parent.Name)
                Me.txtNameShort.Focus()
                Exit Function
            End If
        End If

        ' The media name and location checks apply only when the source type code is "3".
        If KARTPOU_Row.pou_type = "3" Then
            If Me.txtIstochPol.Visible Then
                If KARTPOU_Row.IsistochpolNull OrElse KARTPOU_Row.istochpol.Trim = Nothing Then
                    MsgBox("Не заполнено поле Наименование СМИ полное", MsgBoxStyle.Exclamation, "Обязательные поля")
                    Me.TabControl1.SelectedTab = Me.TabControl1.TabPages(Me.txtIstochPol.Parent.Parent.Name)
                    Me.txtIstochPol.Focus()
                    Exit Function
                End If
            End If

            If Me.txtIstochKr.Visible Then
                If KARTPOU_Row.IsistochkrNull OrElse KARTPOU_Row.istochkr.Trim = Nothing Then
                    MsgBox("Не заполнено поле Наименование СМИ краткое", MsgBoxStyle.Exclamation, "Обязательные поля")
                    Me.TabControl1.SelectedTab = Me.TabControl1.TabPages(Me.txtIstochKr.Parent.Parent.Name)
                    Me.txtIstochKr.Focus()
                    Exit Function
                End If
            End If

            'Расположение СМИ
            If Me.cmbRegion.Visible Then
                If KARTPOU_Row.Is_regionNull OrElse KARTPOU_Row._region.Trim = Nothing Then
                    MsgBox("Не заполнено поле Расположение СМИ", MsgBoxStyle.Exclamation, "Обязательные поля")
                    Me.TabControl1.SelectedTab = Me.TabControl1.TabPages(Me.cmbRegion.Parent.Parent.Name)
                    Me.cmbRegion.Focus()
                    Exit Function
                End If
            End If
        End If

        'Регион
        If Me.cmbGorod.Visible Then
            If KARTPOU_Row.IsgorodNull OrElse KARTPOU_Row.gorod.Trim = Nothing Then
                MsgBox("Не заполнено поле Регион", MsgBoxStyle.Exclamation, "Обязательные поля")
                Me.TabControl1.SelectedTab = Me.TabControl1.TabPages(Me.cmbGorod.Parent.Parent.Name)
                Me.cmbGorod.Focus()
                Exit Function
            End If
        End If

        'Адрес предприятия
        If Me.txtAdresPOU.Visible Then
            If KARTPOU_Row.IsaddressNull OrElse KARTPOU_Row.address.Trim = Nothing Then
                MsgBox("Не заполнено поле Адрес предприятия", MsgBoxStyle.Exclamation, "Обязательные поля")
                Me.TabControl1.SelectedTab = Me.TabControl1.TabPages(Me.txtAdresPOU.Parent.Parent.Name)
                Me.txtAdresPOU.Focus()
                Exit Function
            End If
        End If

        ' A new row may lack datebeg, but every row already in the table must have one.
        If KARTPOU_Row.RowState <> DataRowState.Added AndAlso KARTPOU_Row.IsdatebegNull Then
            MsgBox("Не заполнено поле Дата создания записи.", MsgBoxStyle.Exclamation, "Обязательные поля")
            Me.TabControl1.SelectedTab = Me.TabControl1.TabPages(Me.txtDATEBEG.Parent.Parent.Name)
            Me.txtDATEBEG.Focus()
            Exit Function
        End If
        Return True

    End Function

    ''' <summary>
    ''' Runs after IsKARTPOURequiredFields in KARTPOUCommonSave, so gorod and _region are already
    ''' known to be non-null here when their controls are visible. It can also write to the row
    ''' before returning True.
    ''' </summary>
    Private Function IsKARTPOULogicCheck() As Boolean

        'проверка расположения СМИ от 5 символов
        If KARTPOU_Row.pou_type = "3" AndAlso Me.cmbRegion.Visible Then
            If Len(Trim(KARTPOU_Row._region)) < 5 Then
                MsgBox("В поле расположение СМИ выбран текст с БОЛЬШИМИ буквами. Пожалуйста, выберите текст с маленькими буквами.")
                Me.TabControl1.SelectedTab = Me.TabControl1.TabPages(Me.cmbRegion.Parent.Parent.Name)
                Me.cmbRegion.Focus()
                Exit Function
            End If
        End If

        'проверка регионального уровня выбора (не выбирать областной уровень)
        If Me.cmbGorod.Visible Then
            ' The code must have at least five characters and its characters 3 to 5 must not be
            ' "000". For example, "12000" and "00000" are rejected and "12345" passes.
            If (Len(Trim(KARTPOU_Row.gorod)) < 5) OrElse (KARTPOU_Row.gorod = "00000" OrElse Mid(KARTPOU_Row.gorod, 3, 3) = "000") Then
                MsgBox("В поле Регион Областной уровень выбирать нельзя ")
                Me.TabControl1.SelectedTab = Me.TabControl1.TabPages(Me.cmbGorod.Parent.Parent.Name)
                Me.cmbGorod.Focus()
                Exit Function
            End If
        End If

        'проверка даты создания карточки
        If Not KARTPOU_Row.IsdatebegNull AndAlso KARTPOU_Row.datebeg > DateTime.Now Then
            MsgBox("Дата создания записи не может быть больше текущей даты")
            Me.TabControl1.SelectedTab = Me.TabControl1.TabPages(txtDATEBEG.Parent.Parent.Name)
            Me.txtDATEBEG.Focus()
            Exit Function
        End If

        '20140912
        If KARTPOU_Row.RowState = DataRowState.Added Then
            If Not KARTPOU_Row.IsdatebegNull Then KARTPOU_Row.dateiz = KARTPOU_Row.datebeg
        ElseIf DS_POU1.GetChanges IsNot Nothing Then
            KARTPOU_Row.dateiz = System.DateTime.Now
            If KARTPOU_Row.IsuidNull Then KARTPOU_Row.uid = DefaultSettings_UID
        End If

        Return True
    End Function

    ''' <summary>
    ''' Commits the bound edit and, if anything is pending, asks Yes/No/Cancel. Yes saves, Cancel
    ''' returns False, and No discards the uchet_info edits and returns True. An exception shows a
    ''' message and falls through to the default False.
    ''' </summary>
    Private Function IsKARTPOUEndEdit(ByVal eEND_EDIT As END_EDIT) As Boolean

        Me.Validate()
        If Not KARTPOU_Row Is Nothing Then
            ' NPP is captured before EndEdit because committing can move the current position to
            ' another row. SetBindToRow then selects the edited row again by NPP, for example NPP
            ' = 57.
            Dim selectedRowIndex As Integer = KARTPOU_Row.NPP
            KARTPOUBindingSource.EndEdit()

            If Not selectedRowIndex = KARTPOU_Row.NPP Then
                SetBindToRow(KARTPOUBindingSource, "NPP = " & selectedRowIndex)
            End If
        End If

        If DS_POU1.GetChanges IsNot Nothing Then

            Try
                Select Case MsgBox("Сохранить изменения?", MsgBoxStyle.YesNoCancel, "Сохранение карточки")
                    Case MsgBoxResult.Yes
                        Return KARTPOUCommonSave()
                    Case MsgBoxResult.Cancel
                        Return False
                    Case Else
                        DS_POU1.uchet_info.RejectChanges()

                        ' Outside form closing, an emptied table gets a new blank record through
                        ' cmdAddClick, so the card never stays without a row.
                        If Not eEND_EDIT = END_EDIT.FormClosing Then
                            If DS_POU1.uchet_info.Rows.Count = 0 Then cmdAddClick()
                        End If
                        Return True
                End Select
            Catch ex As Exception
                MsgBox(CatchMessage(ex))
            End Try
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Same commit as IsKARTPOUEndEdit, but with only Yes/No. Answering No keeps the pending edits
    ''' and returns False instead of rejecting them.
    ''' </summary>
    Private Function IsKARTPOUSaved() As Boolean
        Me.Validate()
        If Not KARTPOU_Row Is Nothing Then
            Dim selectedRowIndex As Integer = KARTPOU_Row.NPP
            KARTPOUBindingSource.EndEdit()
            If Not selectedRowIndex = KARTPOU_Row.NPP Then
                SetBindToRow(KARTPOUBindingSource, "NPP = " & selectedRowIndex)
            End If
        End If

        If DS_POU1.GetChanges IsNot Nothing Then
            Try
                If MsgBox("Сохранить изменения?", MsgBoxStyle.YesNo, "Сохранение карточки") = MsgBoxResult.Yes Then
                    Return KARTPOUCommonSave()

                Else
                    Return False
                End If
            Catch ex As Exception
                MsgBox(CatchMessage(ex))
            End Try
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Returns False without saving when a check fails, when the group name is unknown, or when the
    ''' service returns Nothing with the reason in sError.
    ''' </summary>
    Private Function KARTPOUCommonSave() As Boolean
        Dim DS As DalreTroService.WDS_TORTEDEX
        Dim sError As String = Nothing

        If Not KARTPOU_Row Is Nothing Then

            If Not IsKARTPOURequiredFields() Then Exit Function

            If Not IsKARTPOULogicCheck() Then Exit Function
        End If

        DS = New DalreTroService.WDS_TORTEDEX
        ' The outgoing dataset carries the current row, if any. POU3 sends only this header row,
        ' while the other groups also add every pending change from DS_POU1.
        If Not KARTPOU_Row Is Nothing Then DS.Merge(DS_POU1.uchet_info.Select("NPP = " & KARTPOU_Row.NPP.ToString))

        Select Case m_sGroupName
            Case "POU3"
                If g_WEB_SERVICE = WEB_SERVICE.Yes Then
                    DS = oService.uchet_infoHeaderUpdate(DS, sError)
                Else
                    DS = TestService.uchet_infoHeaderUpdate(DS, sError)
                End If
            Case "POU", "POU1", "POU2", "POU3_3"
                If DS_POU1.GetChanges IsNot Nothing Then DS.Merge(DS_POU1.GetChanges)
                If g_WEB_SERVICE = WEB_SERVICE.Yes Then
                    DS = oService.uchet_infoUpdate(DS, sError)
                Else
                    DS = TestService.uchet_infoUpdate(DS, sError)
                End If
            Case Else
                MsgBox("Неожиданная ошибка. m_sGroupName = " + m_sGroupName)
                Exit Function
        End Select

        ' On success the reply must hold at least one uchet_info row, because both the NPP
        ' comparison and the reselection read DS.uchet_info(0).
        If DS Is Nothing Then
            MsgBox(sError & vbNewLine & "    Данные не сохранены!")
        Else

            'Сначала удаляем текущую строку
            If Not DS_POU1.uchet_info.GetChanges Is Nothing AndAlso CType(DS_POU1.uchet_info.GetChanges, DalreTroService.WDS_TORTEDEX.uchet_infoDataTable)(0).NPP <> DS.uchet_info(0).NPP Then
                Me.KARTPOUBindingSource.RemoveCurrent()
            End If

            ' The returned row is merged before AcceptChanges, so it ends up unchanged and no
            ' longer counts in GetChanges.
            DS_POU1.Merge(DS)


            'Это обязательно!!!
            KARTPOUPositionChanged()

            DS_POU1.AcceptChanges()
            SetBindToRow(KARTPOUBindingSource, "NPP = " & DS.uchet_info(0).NPP.ToString)

            MsgBox("Cохранено.", MsgBoxStyle.Information, "Сохранение карточки")

            Return True

        End If

    End Function

    ''' <summary>
    ''' Saves without asking. After committing the edit, it shows a message and returns True when
    ''' nothing is pending.
    ''' </summary>
    Private Function KARTPOUSave() As Boolean
        Me.Validate()
        If Not KARTPOU_Row Is Nothing Then
            Dim selectedRowIndex As Integer = KARTPOU_Row.NPP
            KARTPOUBindingSource.EndEdit()
            If Not selectedRowIndex = KARTPOU_Row.NPP Then
                SetBindToRow(KARTPOUBindingSource, "NPP = " & selectedRowIndex)
            End If
        End If

        If Not DS_POU1.GetChanges Is Nothing Then
            Try
                Return KARTPOUCommonSave()
            Catch ex As Exception
                MsgBox(CatchMessage(ex))
            End Try
        Else
            MsgBox("Изменений не было")
            Return True
        End If


    End Function

End Class
