' Checks and saves the card being edited on this form: the current header row KARTKPU_Row and its
' child tables in DS_KPU. Each entry point (IsKARTKPUEndEdit, IsKARTKPUSaved, KARTKPUSave) first
' commits pending edits, then calls KARTKPUCommonSave only when DS_KPU has changes.
' KARTKPUCommonSave runs IsKARTKPURequiredFields, then IsKARTKPULogicCheck, then IsJAZLogicCheck.
' It then builds a separate WDS_TORTEDEX with the rows to send and passes it to the web service or
' to TestService. The returned dataset is merged back into DS_KPU, accepted, and the binding is
' moved to the saved card's NPP.
Partial Class frmKPU
    Inherits System.Windows.Forms.Form

#Region "Private Methods"

    ''' <summary>
    ''' Validates the header row first, then the child grids for some groups. On the first failure
    ''' it shows a message, switches to the tab that holds the control, focuses it, and leaves
    ''' through Exit Function, which makes the result False. A tab page is found by its control's
    ''' parent name: cmbType sits directly on a page, while the text boxes sit one container deeper
    ''' (Parent.Parent).
    ''' </summary>
    Private Function IsKARTKPURequiredFields() As Boolean
        ' The null test runs before the comparison, so a null PASSWD is reported here rather than
        ' raising an exception when the typed property is read.
        If KARTKPU_Row.IsPASSWDNull OrElse KARTKPU_Row.PASSWD = "" Then
            MsgBox("Не заполнено поле источник сведений", MsgBoxStyle.Exclamation, "Обязательные поля")
            TabControl1.SelectedTab = TabControl1.TabPages(cmbType.Parent.Name)
            cmbType.Focus()
            Exit Function
        End If
        If txtLastName.Visible AndAlso KARTKPU_Row.IsFAMNull Then
            MsgBox("Не заполнено поле Фамилия.", MsgBoxStyle.Exclamation, "Обязательные поля")
            TabControl1.SelectedTab = TabControl1.TabPages(txtLastName.Parent.Parent.Name)
            txtLastName.Focus()
            Exit Function
        End If
        If txtFirstName.Visible AndAlso KARTKPU_Row.IsIMNull Then
            MsgBox("Не заполнено поле Имя.", MsgBoxStyle.Exclamation, "Обязательные поля")
            TabControl1.SelectedTab = TabControl1.TabPages(txtFirstName.Parent.Parent.Name)
            txtFirstName.Focus()
            Exit Function
        End If
        ' For PASSWD "3" the media fields are checked for null only when their controls are
        ' visible; blank strings are caught further down.
        If KARTKPU_Row.PASSWD = "3" Then
            If txtNamePol.Visible AndAlso KARTKPU_Row.IsnamepolNull Then
                MsgBox("Не заполнено поле полное наименование СМИ.", MsgBoxStyle.Exclamation, "Обязательные поля")
                TabControl1.SelectedTab = TabControl1.TabPages(txtNamePol.Parent.Parent.Name)
                txtNamePol.Focus()
                Exit Function
            End If
            If txtNamekr.Visible AndAlso KARTKPU_Row.IsnamekrNull Then
                MsgBox("Не заполнено поле краткое наименование СМИ.", MsgBoxStyle.Exclamation, "Обязательные поля")
                TabControl1.SelectedTab = TabControl1.TabPages(txtNamekr.Parent.Parent.Name)
                txtNamekr.Focus()
                Exit Function
            End If
            If cmbRegion.Visible AndAlso KARTKPU_Row.Is_REGIONNull Then
                MsgBox("Не заполнено поле расположение СМИ.", MsgBoxStyle.Exclamation, "Обязательные поля")
                TabControl1.SelectedTab = TabControl1.TabPages(cmbRegion.Parent.Name)
                cmbRegion.Focus()
                Exit Function
            End If
        End If

        If cmbGorod.Visible AndAlso KARTKPU_Row.IsGORODNull Then
            MsgBox("Не заполнено поле Регион.", MsgBoxStyle.Exclamation, "Обязательные поля")
            TabControl1.SelectedTab = TabControl1.TabPages(cmbGorod.Parent.Parent.Name)
            cmbGorod.Focus()
            Exit Function
        End If

        ' A new (Added) row may have no creation date; IsKARTKPULogicCheck then leaves DATEIZ
        ' unset for it.
        If KARTKPU_Row.RowState <> DataRowState.Added AndAlso KARTKPU_Row.IsDATEBEGNull Then
            MsgBox("Не заполнено поле Дата создания записи.", MsgBoxStyle.Exclamation, "Обязательные поля")
            txtDATEBEG.Focus()
            Exit Function
        End If

        'Проверка на наименование при создании новой карточки создается в закладке карточка 20.07.2019
        If KARTKPU_Row.PASSWD = "2" Or KARTKPU_Row.PASSWD = "3" Then
            ' For PASSWD "2" or "3", both names must be non-null and non-blank after Trim. For any
            ' other PASSWD, either name having text is an error. So "3" with namepol "X" and
            ' namekr "  " fails here even though the null check above passed.
            If (KARTKPU_Row.IsnamekrNull OrElse Trim(KARTKPU_Row.namekr) = "") Or (KARTKPU_Row.IsnamepolNull OrElse Trim(KARTKPU_Row.namepol) = "") Then
                MsgBox("Для частных агентств или газет должны быть заполнены " & vbNewLine & _
                          "поля Полное и Краткое наименование", MsgBoxStyle.OkOnly, "")
                TabControl1.SelectedTab = TabControl1.TabPages(txtNamePol.Parent.Parent.Name)
                txtNamePol.Focus()
                Exit Function
            End If
        Else
            If (Not KARTKPU_Row.IsnamekrNull AndAlso Trim(KARTKPU_Row.namekr) <> "") OrElse (Not KARTKPU_Row.IsnamepolNull AndAlso Trim(KARTKPU_Row.namepol) <> "") Then
                MsgBox("Поля Полное и Краткое наименование заполняются только для частных агентств или газет", MsgBoxStyle.OkOnly, "")
                TabControl1.SelectedTab = TabControl1.TabPages(cmbType.Parent.Name)
                cmbType.Focus()
                Exit Function
            End If
        End If
        '###################

        'проверка на 1 закладки
        Select Case m_sGroupName
            ' These two groups save only the header row, so their child tables are not checked.
            Case "SOISK2", "SOISK3"
            Case "SOISK", "SOISK1", "SOISK2_5", "SOISK3_6"
                For Each ONEMASSIV As DalreTroService.WDS_TORTEDEX.inyazresRow In DS_KPU.inyazres
                    ' Old RowError text is cleared first; otherwise errors from an earlier attempt
                    ' would keep HasErrors true after the user fixes the row. Only Added or
                    ' Modified rows get new errors, appended with ";" separators.
                    ONEMASSIV.ClearErrors()
                    If ONEMASSIV.RowState = DataRowState.Added Or _
                        ONEMASSIV.RowState = DataRowState.Modified Then
                        If ONEMASSIV.IsLANGNull Then ONEMASSIV.RowError &= "Пустое поле знание языка.;"
                        If ONEMASSIV.IsLEVELNull Then ONEMASSIV.RowError &= "Пустое поле Владение языком.;"


                    End If
                Next
                If DS_KPU.inyazres.HasErrors Then
                    ' The grid is refreshed so the new row error markers become visible before the
                    ' message appears.
                    gdJAZ.Refresh()
                    TabControl1.SelectedTab = TabControl1.TabPages(gdJAZ.Parent.Name)
                    MsgBox("Не заполнены языки")
                    Exit Function
                End If
                'проверка 3 закладки
                For Each ONEMASSIV As DalreTroService.WDS_TORTEDEX.tabresumeRow In DS_KPU.tabresume
                    ONEMASSIV.ClearErrors()
                    If ONEMASSIV.RowState = DataRowState.Added Or _
                        ONEMASSIV.RowState = DataRowState.Modified Then
                        If ONEMASSIV.Isprod_hranNull Then ONEMASSIV.RowError &= "Не заполнено поле Срок хранения.;"
                        If ONEMASSIV.IsCODNull Then ONEMASSIV.RowError &= "Не заполнено поле Сфера деятельности.;"
                        If ONEMASSIV.IskolresNull Then ONEMASSIV.RowError &= "Не заполнено поле Количество резюме.;"
                        If ONEMASSIV.IsDATEBEGNull Then ONEMASSIV.RowError &= "Не заполнено поле Дата создания записи.;"

                    End If
                Next
                If DS_KPU.tabresume.HasErrors Then
                    gdPROF.Refresh()
                    TabControl1.SelectedTab = TabControl1.TabPages(gdPROF.Parent.Name)
                    MsgBox("Не заполнены поля в таблице желаемых профессий.")
                    Exit Function
                End If
            Case Else
                MsgBox("Неожиданная ошибка. m_sGroupName = " & m_sGroupName)
        End Select
        Return True
    End Function

    Private Function IsKARTKPULogicCheck() As Boolean
        ' _REGION is read without a null check. This relies on IsKARTKPURequiredFields having
        ' already rejected a null region when cmbRegion is visible and PASSWD is "3", which
        ' KARTKPUCommonSave ensures by calling it first. A trimmed value shorter than 5 characters
        ' is rejected.
        If KARTKPU_Row.PASSWD = "3" AndAlso cmbRegion.Visible AndAlso Len(Trim(KARTKPU_Row._REGION)) < 5 Then
            MsgBox("В поле расположение СМИ выбран текст с БОЛЬШИМИ буквами. Пожалуйста, выберите текст с маленькими буквами.")
            TabControl1.SelectedTab = TabControl1.TabPages(cmbRegion.Parent.Name)
            cmbRegion.Focus()
            Exit Function
        End If

        'если регион не обладает признаком области и нет отметки СМИ
        If cmbGorod.Visible AndAlso Not KARTKPU_Row.IsGORODNull Then
            ' GOROD is accepted only if it has at least 5 characters, is not "00000", and
            ' characters 3 to 5 are not "000". For example, "12345" passes, while "12000" and
            ' "123" are rejected with the same message.
            If Len(Trim(KARTKPU_Row.GOROD)) >= 5 Then
                If KARTKPU_Row.GOROD <> "00000" AndAlso _
                   Mid(KARTKPU_Row.GOROD, 3, 3) <> "000" Then
                Else
                    MsgBox("В поле Регион Областной уровень выбирать нельзя ")
                    TabControl1.SelectedTab = TabControl1.TabPages(cmbGorod.Parent.Parent.Name)
                    cmbGorod.Focus()
                    Exit Function
                End If
            Else
                MsgBox("В поле Регион Областной уровень выбирать нельзя ")
                TabControl1.SelectedTab = TabControl1.TabPages(cmbGorod.Parent.Parent.Name)
                cmbGorod.Focus()
                Exit Function
            End If
        End If

        ' The branches are exclusive. A future date fails. A new row only copies DATEBEG into
        ' DATEIZ. An existing row gets DATEIZ = Now, and a default uid if missing, only when
        ' DS_KPU has pending changes.
        If Not KARTKPU_Row.IsDATEBEGNull AndAlso KARTKPU_Row.DATEBEG > Now Then
            MsgBox("Дата создания записи не может быть больше текущей даты")
            txtDATEBEG.Focus()
            Exit Function
        ElseIf KARTKPU_Row.RowState = DataRowState.Added Then
            If Not KARTKPU_Row.IsDATEBEGNull Then KARTKPU_Row.DATEIZ = KARTKPU_Row.DATEBEG
        ElseIf Not DS_KPU.GetChanges Is Nothing Then
            KARTKPU_Row.DATEIZ = Now
            If KARTKPU_Row.IsuidNull Then
                KARTKPU_Row.uid = obj_Shared.DefaultSettings_UID
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Used when leaving the card (eEND_EDIT says why). Validate and EndEdit push control values
    ''' into the row before GetChanges decides whether to prompt.
    ''' </summary>
    Private Function IsKARTKPUEndEdit(ByVal eEND_EDIT As Utils.END_EDIT) As Boolean
        Me.Validate()
        If Not KARTKPU_Row Is Nothing Then
            ' NPP is saved before EndEdit. If KARTKPU_Row reports a different NPP afterwards, the
            ' binding source is moved back to the row with the saved NPP so the same card stays
            ' current.
            Dim iNPP As Integer = KARTKPU_Row.NPP
            KARTKPUBindingSource.EndEdit()

            If iNPP <> KARTKPU_Row.NPP Then
                Utils.SetBindToRow(KARTKPUBindingSource, "NPP = " & iNPP)
            End If
        End If

        '06.06.2009   Кросс-платформенность.
        'Это надо, т.к. сохраняется DataSet, а не Set Changes, как в DataAdapter.Update()
        'Иначе ошибка сохранения
        For Each ONEMASSIV As DalreTroService.WDS_TORTEDEX.archiv_resRow In DS_KPU.archiv_res
            ' Accepting these rows drops them from GetChanges, so they are neither sent nor undone
            ' by RejectChanges below.
            If ONEMASSIV.RowState = DataRowState.Modified Then
                ONEMASSIV.AcceptChanges()
            End If
        Next
        '========================================================================================
        If Not DS_KPU.GetChanges Is Nothing Then
            Try
                Dim Response As MsgBoxResult

                ' Yes saves and returns the save result. Cancel returns False so the caller can
                ' stay on the card. No discards all changes and returns True.
                Response = MsgBox("Сохранить изменения?", MsgBoxStyle.YesNoCancel, "Сохранение карточки")

                If Response = MsgBoxResult.Yes Then
                    Return KARTKPUCommonSave()
                ElseIf Response = MsgBoxResult.Cancel Then
                    Return False
                Else
                    Call DS_KPU.RejectChanges()
                    If eEND_EDIT <> Utils.END_EDIT.FormClosing Then
                        ' After discarding, an empty header table gets a new card started through
                        ' cmdAddClick, except when the form is closing.
                        If DS_KPU.modresreg.Rows.Count = 0 Then Call cmdAddClick()
                    End If

                    Return True
                End If
            Catch exp As Exception
                ' After an exception the function ends without Return, so it yields False.
                MsgBox(CatchMessage(exp))
            End Try
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Same commit-and-prompt sequence as IsKARTKPUEndEdit, but with only Yes/No. Answering No
    ''' returns False and keeps the pending changes instead of rejecting them.
    ''' </summary>
    Private Function IsKARTKPUSaved() As Boolean
        Dim iNPP As Integer
        Me.Validate()

        If Not KARTKPU_Row Is Nothing Then
            iNPP = KARTKPU_Row.NPP
            KARTKPUBindingSource.EndEdit()
            If iNPP <> KARTKPU_Row.NPP Then
                Utils.SetBindToRow(KARTKPUBindingSource, "NPP = " & iNPP)
            End If
        End If

        If Not DS_KPU.GetChanges Is Nothing Then
            Try
                If MsgBox("Сохранить изменения?", MsgBoxStyle.YesNo, "Сохранение карточки") = MsgBoxResult.Yes Then
                    Return KARTKPUCommonSave()
                Else
                    Return False
                End If
            Catch exp As Exception
                MsgBox(CatchMessage(exp))
            End Try

        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' When KARTKPU_Row is Nothing, validation is skipped and no header row is copied into oREZULT.
    ''' Every Exit Function path returns False and leaves DS_KPU unsaved.
    ''' </summary>
    Private Function KARTKPUCommonSave() As Boolean
        If Not KARTKPU_Row Is Nothing Then
            If Not IsKARTKPURequiredFields() OrElse Not IsKARTKPULogicCheck() Then Exit Function

            If Not IsJAZLogicCheck() Then
                TabControl1.SelectedTab = TabControl1.TabPages(gdJAZ.Parent.Name)
                gdJAZ.Focus()
                Exit Function
            End If
        End If

        Dim oREZULT As New DalreTroService.WDS_TORTEDEX
        Dim sError As String = Nothing

        ' Only the current card's header row is copied, when there is one. For SOISK2/SOISK3
        ' this is all that is sent.
        If Not KARTKPU_Row Is Nothing Then oREZULT.Merge(DS_KPU.modresreg.Select("NPP = " & KARTKPU_Row.NPP.ToString()))

        ' SOISK2/SOISK3 send only the header through modresregHeaderUpdate. The other four groups
        ' first normalise tabresume rows and then send every change in DS_KPU through
        ' modresregUpdate.
        Select Case m_sGroupName
            Case "SOISK2", "SOISK3"

                If obj_Shared.g_WEB_SERVICE = obj_Shared.WEB_SERVICE.Yes Then
                    oREZULT = obj_Shared.oService.modresregHeaderUpdate(oREZULT, sError)
                Else
                    oREZULT = TestService.modresregHeaderUpdate(oREZULT, sError)
                End If
            Case "SOISK", "SOISK1", "SOISK2_5", "SOISK3_6"
                'Установка статуса хранения
                'Ведем в сохранение, т.к. из бд дата окончания приходит форматированная
                For Each oTABRESUME As DalreTroService.WDS_TORTEDEX.tabresumeRow In DS_KPU.tabresume
                    ' Deleted rows are skipped because their Current version can no longer be
                    ' read.
                    If Not oTABRESUME.RowState = DataRowState.Deleted Then
                        ' STAG holds total months, built from stag_let * 12 + stag_mes. For
                        ' example, 2 and 3 give 27. It is written only when it differs, so
                        ' unchanged rows are not marked Modified.
                        If Utils.NzInt(oTABRESUME.Item(DS_KPU.tabresume.STAGColumn, DataRowVersion.Current)) <> Utils.NzInt(oTABRESUME.Item(DS_KPU.tabresume.stag_letColumn, DataRowVersion.Current)) * 12 + Utils.NzInt(oTABRESUME.Item(DS_KPU.tabresume.stag_mesColumn, DataRowVersion.Current)) Then
                            oTABRESUME.STAG = Utils.NzInt(oTABRESUME.Item(DS_KPU.tabresume.stag_letColumn, DataRowVersion.Current)) * 12 + Utils.NzInt(oTABRESUME.Item(DS_KPU.tabresume.stag_mesColumn, DataRowVersion.Current))
                        End If

                        ' Each prod_hran code sets DATEEND to DATEBEG plus a fixed term:
                        ' 911N/912N/913N add 7/14/21 days, and 911M/912M/913M/916M add 1/2/3/6
                        ' months. DateAdd clamps to the month end, so DATEBEG 31 January plus 1
                        ' month gives the last day of February. DATEEND is assigned only when its
                        ' date part differs.
                        Select Case oTABRESUME.prod_hran

                            Case "00000$911N"
                                If Utils.NzDate(oTABRESUME.Item(DS_KPU.tabresume.DATEENDColumn, DataRowVersion.Current)).Date <> DateAdd(DateInterval.Day, 7, oTABRESUME.DATEBEG).Date Then
                                    oTABRESUME.DATEEND = DateAdd(DateInterval.Day, 7, oTABRESUME.DATEBEG)
                                End If
                            Case "00000$912N"
                                If Utils.NzDate(oTABRESUME.Item(DS_KPU.tabresume.DATEENDColumn, DataRowVersion.Current)).Date <> DateAdd(DateInterval.Day, 14, oTABRESUME.DATEBEG).Date Then
                                    oTABRESUME.DATEEND = DateAdd(DateInterval.Day, 14, oTABRESUME.DATEBEG)
                                End If
                            Case "00000$913N"
                                If Utils.NzDate(oTABRESUME.Item(DS_KPU.tabresume.DATEENDColumn, DataRowVersion.Current)).Date <> DateAdd(DateInterval.Day, 21, oTABRESUME.DATEBEG).Date Then
                                    oTABRESUME.DATEEND = DateAdd(DateInterval.Day, 21, oTABRESUME.DATEBEG)
                                End If
                            Case "00000$911M"
                                If Utils.NzDate(oTABRESUME.Item(DS_KPU.tabresume.DATEENDColumn, DataRowVersion.Current)).Date <> DateAdd(DateInterval.Month, 1, oTABRESUME.DATEBEG).Date Then
                                    oTABRESUME.DATEEND = DateAdd(DateInterval.Month, 1, oTABRESUME.DATEBEG)
                                End If
                            Case "00000$912M"
                                If Utils.NzDate(oTABRESUME.Item(DS_KPU.tabresume.DATEENDColumn, DataRowVersion.Current)).Date <> DateAdd(DateInterval.Month, 2, oTABRESUME.DATEBEG).Date Then
                                    oTABRESUME.DATEEND = DateAdd(DateInterval.Month, 2, oTABRESUME.DATEBEG)
                                End If
                            Case "00000$913M"
                                If Utils.NzDate(oTABRESUME.Item(DS_KPU.tabresume.DATEENDColumn, DataRowVersion.Current)).Date <> DateAdd(DateInterval.Month, 3, oTABRESUME.DATEBEG).Date Then
                                    oTABRESUME.DATEEND = DateAdd(DateInterval.Month, 3, oTABRESUME.DATEBEG)
                                End If
                            Case "00000$916M"
                                If Utils.NzDate(oTABRESUME.Item(DS_KPU.tabresume.DATEENDColumn, DataRowVersion.Current)).Date <> DateAdd(DateInterval.Month, 6, oTABRESUME.DATEBEG).Date Then
                                    oTABRESUME.DATEEND = DateAdd(DateInterval.Month, 6, oTABRESUME.DATEBEG)
                                End If
                            Case Else
                                ' An unknown code aborts the save. Rows already adjusted earlier
                                ' in this loop keep their new STAG/DATEEND values in DS_KPU.
                                MsgBox("ошибочный интервал")
                                Exit Function
                        End Select
                    End If

                Next
                If Not DS_KPU.GetChanges Is Nothing Then
                    ' The header row copied above is merged again here together with all other
                    ' changed rows from every table.
                    oREZULT.Merge(DS_KPU.GetChanges)
                End If

                If obj_Shared.g_WEB_SERVICE = obj_Shared.WEB_SERVICE.Yes Then
                    oREZULT = obj_Shared.oService.modresregUpdate(oREZULT, sError)
                Else
                    oREZULT = TestService.modresregUpdate(oREZULT, sError)
                End If

            Case Else
                MsgBox("Неожиданная ошибка. m_sGroupName = " & m_sGroupName)
                Exit Function
        End Select


        ' A Nothing result means the service failed. sError carries its text, and DS_KPU is left
        ' as it was so the user can retry.
        If oREZULT Is Nothing Then
            MsgBox(sError & vbCrLf & "    Данные не сохранены!")
            Exit Function
        End If

        '06.06.2009   Кросс-платформенность.
        'Это надо, т.к. в массив DataTarget заносятся данные по связи 1 к 1.
        'Для сериализации это проблема
        'то же и в фотографией: DataRepos.AnkForm010
        '========================================================================================
        If Not DS_KPU.modresreg.GetChanges Is Nothing AndAlso CType(DS_KPU.modresreg.GetChanges, DalreTroService.WDS_TORTEDEX.modresregDataTable).Item(0).NPP <> oREZULT.modresreg.Item(0).NPP Then
            ' When the header NPP returned by the service differs from the local changed row's
            ' NPP, the local row is removed first. Otherwise Merge would add the returned row next
            ' to it and leave two copies of the card.
            Call KARTKPUBindingSource.RemoveCurrent()
        End If
        '========================================================================================

        Call DS_KPU.Merge(oREZULT)

        ' Runs after the merge and before AcceptChanges, so it sees the merged rows while they
        ' still carry their change state.
        Call KARTKPUPositionChanged()

        ' After AcceptChanges, GetChanges returns Nothing, so the entry points treat the card as
        ' unchanged until the next edit. The binding is then moved to the NPP the service
        ' returned, which requires the result to contain at least one header row.
        Call DS_KPU.AcceptChanges()
        Utils.SetBindToRow(KARTKPUBindingSource, "NPP = " & oREZULT.modresreg(0).NPP.ToString())
        MsgBox("Cохранено.", MsgBoxStyle.Information, "Сохранение карточки")
        Return True
    End Function

    ''' <summary>
    ''' Explicit save with no confirmation prompt and no Validate call. It also ends edits on the
    ''' language and resume grids before checking for changes.
    ''' </summary>
    Private Function KARTKPUSave() As Boolean
        Dim iNPP As Integer
        Dim ONEMASSIV As DalreTroService.WDS_TORTEDEX.archiv_resRow

        If Not KARTKPU_Row Is Nothing Then
            iNPP = KARTKPU_Row.NPP
            KARTKPUBindingSource.EndEdit()
            If iNPP <> KARTKPU_Row.NPP Then
                Utils.SetBindToRow(KARTKPUBindingSource, "NPP = " & iNPP)
            End If
        End If

        JAZBindingSource.EndEdit()
        RESUMEBindingSource.EndEdit()

        '06.06.2009   Кросс-платформенность.
        'Это надо, т.к. сохраняется DataSet, а не Set Changes, как в DataAdapter.Update()
        'Иначе ошибка сохранения
        For Each ONEMASSIV In DS_KPU.archiv_res
            If ONEMASSIV.RowState = DataRowState.Modified Then
                ONEMASSIV.AcceptChanges()
            End If
        Next
        '========================================================================================

        If Not DS_KPU.GetChanges Is Nothing Then
            Try
                Return KARTKPUCommonSave()
            Catch exp As Exception
                ' An exception is shown and the function falls through returning False.
                MsgBox(CatchMessage(exp))
            End Try
        Else
            ' With nothing pending, it reports that and returns True, so callers treat it as a
            ' successful save.
            MsgBox("Изменений не было")
            Return True
        End If
    End Function


#End Region
End Class
