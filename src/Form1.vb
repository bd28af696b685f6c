''' <summary>
''' Imports job ads from a newspaper XML file and uploads them to a web service in batches. The
''' import button validates the form, reads the file's first table into the typed IMP_GAZET table
''' and loads four classifier tables once. It then turns each record into either a resume (modresreg
''' plus tabresume) or a vacancy (uchet_info plus kadrvac) inside one shared WDS_TORTEDEX dataset.
''' The city code is recoded first because the rubric lookups key on it, and any failed lookup,
''' unknown period or unknown paper drops that record with a message. Every twentieth record and the
''' last one trigger SendToSite, which posts the pending changes before the dataset is cleared; Load
''' and FormClosed restore and save the source name and region through get_RegSetting and
''' set_RegSetting.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Newspaper sources; Form1_Load uses these values as the COD column of the cmbGazet list.
    ''' </summary>
    Private Enum enSOURCE
        IRR = 1 'Из рук в руки
        RS = 2 'Работа Сегодня
    End Enum

    ''' <summary>
    ''' Runs the whole import: validates the inputs, asks for confirmation, converts each record and
    ''' sends the results in batches of about twenty.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If IsEmptyString(txtStatDataPath.Text) Then
            MsgBoxRK("Укажите файл XML.", "XML файлын көрсетіңіз", MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If Not FileExists(txtStatDataPath.Text) Then
            MsgBoxRK("Файл не найден", "Файл табылған жоқ", MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If cmbPeriod.SelectedIndex = -1 Then
            MsgBox("Выберите период хранения") : Exit Sub
        End If
        ' In VB a string equals Nothing when it is empty, so a blank or spaces-only name fails
        ' this check.
        If txtIstochPol.Text.Trim = Nothing Then
            MsgBox("Не заполнено поле Наименование СМИ полное", MsgBoxStyle.Exclamation, "Обязательные поля") : txtIstochPol.Focus() : Exit Sub
        End If
        If cmbRegion.SelectedIndex = -1 Then
            MsgBox("Выберите расположение СМИ") : Exit Sub
        End If
        ' Region entries whose CODUOZ is shorter than five characters are rejected; the message
        ' identifies these as the capital-letter entries in the list.
        If Len(Trim(cmbRegion.SelectedValue)) < 5 Then
            MsgBox("В поле расположение СМИ выбран текст с БОЛЬШИМИ буквами. Пожалуйста, выберите текст с маленькими буквами.") : cmbRegion.Focus() : Exit Sub
        End If
        ' Any answer other than Yes cancels before the file is read.
        If MsgBoxRK("Загрузить данные на сайт ?", "Жергілікті ДҚ деректер импорталсын ба?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Импорт данных", "Деректерді импорттау") <> MsgBoxResult.Yes Then Exit Sub

        Dim dsImpXMLAll = New DataSet()

        ' The schema is inferred from the file itself, and only its first table is used below.
        dsImpXMLAll.ReadXml(txtStatDataPath.Text, XmlReadMode.InferSchema)
        Dim ds As New DS_TORTEDEX

        ' Merge matches columns by name, so file columns that IMP_GAZET does not define are added
        ' as extra columns rather than mapped.
        ds.IMP_GAZET.Merge(dsImpXMLAll.Tables(0))


        ' Classifier tables are filled once, before the loop, so each per-record lookup runs
        ' against memory.
        Dim dtCL_RS As New DS_CL.CL_RSDataTable
        Dim adpCL_RS As New DS_CLTableAdapters.CL_RSTableAdapter
        adpCL_RS.Fill(dtCL_RS)

        Dim dtCL_IRR_RES As New DS_CL.CL_IRR_RESDataTable
        Dim adpCL_IRR_RES As New DS_CLTableAdapters.CL_IRR_RESTableAdapter
        adpCL_IRR_RES.Fill(dtCL_IRR_RES)

        Dim dtCL_IRR_VAK As New DS_CL.CL_IRR_VAKDataTable
        Dim adpCL_IRR_VAK As New DS_CLTableAdapters.CL_IRR_VAKTableAdapter
        adpCL_IRR_VAK.Fill(dtCL_IRR_VAK)

        Dim dtCLCZ As New DS_CL.clczDataTable
        Dim adpCLCZ As New DS_CLTableAdapters.clczTableAdapter
        adpCLCZ.Fill(dtCLCZ)

        'Кнопка добавить резюме или вакансию - не менять !!!!!!!!
        Dim iCount As Integer = ds.IMP_GAZET.Rows.Count - 1
        ProgressBar1.Minimum = 0
        ' Maximum is the last row index, so setting Value to the loop index i moves the bar in
        ' step with the records.
        ProgressBar1.Maximum = iCount
        Dim dsWDS_TORTEDEX As New DalreTroService.WDS_TORTEDEX
        For i As Integer = 0 To iCount
            Dim dr As DS_TORTEDEX.IMP_GAZETRow = ds.IMP_GAZET.Rows(i)
            ' Only record_type "res" is treated as a resume; every other value, including an
            ' unexpected one, goes down the vacancy path if that box is ticked.
            If dr.record_type = "res" Then
                If chkRes.CheckState = CheckState.Checked Then
                    AddResume(dsWDS_TORTEDEX, dr, dtCL_RS, dtCL_IRR_RES, dtCLCZ)
                End If
            Else
                If chkVak.CheckState = CheckState.Checked Then
                    AddVacancy(dsWDS_TORTEDEX, dr, dtCL_RS, dtCL_IRR_VAK, dtCLCZ)
                End If
            End If

            ' Example with 45 rows (iCount 44): sends at i = 20 (rows 0 to 20, 21 records), at i =
            ' 40 (rows 21 to 40) and at i = 44 (rows 41 to 44). With a single row, i = 0 matches
            ' only the ElseIf, so it is still sent.
            If i <> 0 And i Mod 20 = 0 Then
                SendToSite(dsWDS_TORTEDEX, i)
                ' Clearing after each send keeps the next batch from re-sending rows that were
                ' already posted.
                dsWDS_TORTEDEX.Clear()
            ElseIf i = iCount Then
                SendToSite(dsWDS_TORTEDEX, i)
                dsWDS_TORTEDEX.Clear()
            End If   'Отправка на сервер или в локальную базу

        Next
        ' The bar is reset once all batches are sent; an exception thrown by the service stops the
        ' loop before this line.
        ProgressBar1.Value = 0
        MsgBox("Импорт Завершён")

    End Sub
    ''' <summary>
    ''' Posts the rows added since the last clear; i is only used to move the progress bar.
    ''' </summary>
    Private Sub SendToSite(ByVal dsWDS_TORTEDEX As DalreTroService.WDS_TORTEDEX, ByVal i As Integer)
        Dim sEvent As String = Nothing
        ' DataSet.GetChanges returns Nothing when there are no added or changed rows, e.g. when
        ' every record in the batch was skipped, so the service is not called and the bar does not
        ' move.
        If Not dsWDS_TORTEDEX.GetChanges Is Nothing Then
            Dim bSendToSite As Boolean = False

            obj_Shared.oService.UpdateUchetModRes(dsWDS_TORTEDEX.GetChanges, bSendToSite, sEvent)
            ProgressBar1.Value = i
        End If
        ' Any text in sEvent after the call is shown; an empty string counts as Nothing in this
        ' comparison.
        If sEvent <> Nothing Then
            MsgBox(sEvent)
        End If
    End Sub


    ''' <summary>
    ''' Builds a vacancy as a uchet_info row plus a kadrvac row; both are added only at the end, so
    ''' every early exit (which returns False) leaves neither row in the dataset.
    ''' </summary>
    Private Function AddVacancy(ByVal dsWDS_TORTEDEX As DalreTroService.WDS_TORTEDEX, ByVal oRow As DS_TORTEDEX.IMP_GAZETRow, ByVal dtCL_RS As DS_CL.CL_RSDataTable, ByVal dtCL_IRR_VAK As DS_CL.CL_IRR_VAKDataTable, ByVal dtCLCZ As DS_CL.clczDataTable) As Boolean
        Dim newRowuchet_info As DalreTroService.WDS_TORTEDEX.uchet_infoRow = dsWDS_TORTEDEX.uchet_info.NewRow
        newRowuchet_info.LINE_VER = 0
        newRowuchet_info.rnn = oRow.id
        newRowuchet_info.datebeg = Now
        newRowuchet_info.dateiz = newRowuchet_info.datebeg
        newRowuchet_info.uid = obj_Shared.DefaultSettings_UID
        newRowuchet_info.fairgrounds = 0 '<----------------- В таблице обязательное поле 
        newRowuchet_info.fl_visible = 0  '<----------------- В таблице обязательное поле 
        newRowuchet_info.pou_type = 3

        ' Contacts are copied only when present and non-empty; otherwise the target columns keep
        ' their defaults.
        If Not oRow.Isgor_telNull AndAlso oRow.gor_tel <> String.Empty Then newRowuchet_info.phonek = oRow.gor_tel
        If Not oRow.Issot_telNull AndAlso oRow.sot_tel <> String.Empty Then newRowuchet_info.mobilk = oRow.sot_tel
        If Not oRow.IsemailNull AndAlso oRow.email <> String.Empty Then newRowuchet_info.emailk = oRow.email

        ' A region that cannot be recoded leaves gorod null and drops the record; this must run
        ' before the rubric lookup, which uses gorod as part of its key.
        newRowuchet_info.gorod = ReCodeCZ(dtCLCZ, oRow._region)
        If newRowuchet_info.IsgorodNull Then Exit Function

        Dim newRowkadrvac As DalreTroService.WDS_TORTEDEX.kadrvacRow = dsWDS_TORTEDEX.kadrvac.NewRow
        newRowkadrvac.LINE_VER = 0
        ' Ties the vacancy to its uchet_info row by copying the NPP value the new parent row holds
        ' before either row is added.
        newRowkadrvac.NPP = newRowuchet_info.NPP
        newRowkadrvac.utprof = oRow.vac
        newRowkadrvac.dolg_obyaz = oRow.record_text
        newRowkadrvac.date_add = Now
        newRowkadrvac.DATEIZ = newRowkadrvac.date_add
        newRowkadrvac.kolvak = 1
        newRowkadrvac.uid = obj_Shared.DefaultSettings_UID
        ' Sets the expiry from the chosen period; DateAdd with months keeps the end of the month,
        ' e.g. 31 January plus one month gives the last day of February.
        Select Case cmbPeriod.SelectedValue
            Case "00000$911N" '1 неделя
                newRowkadrvac.date_end = DateAdd(DateInterval.Day, 7, newRowkadrvac.date_add)
            Case "00000$912N" '2 недели
                newRowkadrvac.date_end = DateAdd(DateInterval.Day, 14, newRowkadrvac.date_add)
            Case "00000$913N" '3 недели
                newRowkadrvac.date_end = DateAdd(DateInterval.Day, 21, newRowkadrvac.date_add)
            Case "00000$911M" '1 месяц
                newRowkadrvac.date_end = DateAdd(DateInterval.Month, 1, newRowkadrvac.date_add)
            Case "00000$912M" '2 месяц
                newRowkadrvac.date_end = DateAdd(DateInterval.Month, 2, newRowkadrvac.date_add)
            Case "00000$913M" '3 месяц
                newRowkadrvac.date_end = DateAdd(DateInterval.Month, 3, newRowkadrvac.date_add)
            Case "00000$916M" '6 месяц
                newRowkadrvac.date_end = DateAdd(DateInterval.Month, 6, newRowkadrvac.date_add)
            ' An unexpected period code shows this message for every record processed and adds
            ' none of them.
            Case Else
                MsgBox("ошибочный интервал")
                Exit Function
        End Select

        ' The paper value decides both the classifier used to recode the rubric and the text and
        ' image shown with the vacancy.
        Select Case oRow.paper
            Case "rs"
                ' Looks up the rubric by the pair (rubric code, recoded city); Nothing means no
                ' match, and the record is skipped.
                Dim sCOdProf As String = ReCodeRS(oRow.rub, dtCL_RS, newRowuchet_info.gorod, oRow._region, oRow.id)
                If sCOdProf = Nothing Then Exit Function
                newRowkadrvac.codprof = sCOdProf
                newRowuchet_info.namepol = "Вакансия опубликована в СМИ: Газета ""Работа Сегодня"""
                newRowuchet_info.namekr = newRowuchet_info.namepol
                newRowuchet_info.avatar = "rs.jpg"


            Case "irr"
                Dim sCOdProf As String = ReCodeIRR_VAK(oRow.rub, dtCL_IRR_VAK, newRowuchet_info.gorod, oRow._region, oRow.id)
                If sCOdProf = Nothing Then Exit Function
                newRowkadrvac.codprof = sCOdProf
                If newRowkadrvac.codprof = Nothing Then Exit Function 'Исключение попадания в БД если код ОКЭД пустой
                newRowuchet_info.namepol = "Вакансия опубликована в СМИ: Газета ""Из Рук в Руки"""
                newRowuchet_info.namekr = newRowuchet_info.namepol
                newRowuchet_info.avatar = "irr.jpg"

            Case Else
                MsgBox("Неизвестный источник")
                Exit Function
        End Select
        ' The source name typed in the form is stored in both the full and short source fields.
        newRowuchet_info.istochpol = txtIstochPol.Text
        newRowuchet_info.istochkr = newRowuchet_info.istochpol

        newRowuchet_info._region = cmbRegion.SelectedValue

        ' Parent row is added first, then the vacancy that carries its NPP.
        dsWDS_TORTEDEX.uchet_info.Adduchet_infoRow(newRowuchet_info)
        dsWDS_TORTEDEX.kadrvac.AddkadrvacRow(newRowkadrvac)
        Return True

    End Function
    ''' <summary>
    ''' Builds a resume as a modresreg row plus a tabresume row, following the same rules as
    ''' AddVacancy: recode the city, compute the end date, recode the rubric, then add both rows or
    ''' neither.
    ''' </summary>
    Private Function AddResume(ByVal dsWDS_TORTEDEX As DalreTroService.WDS_TORTEDEX, ByVal oRow As DS_TORTEDEX.IMP_GAZETRow, ByVal dtCL_RS As DS_CL.CL_RSDataTable, ByVal dtCL_IRR_RES As DS_CL.CL_IRR_RESDataTable, ByVal dtCLCZ As DS_CL.clczDataTable) As Boolean
        Dim newRowmodresreg As DalreTroService.WDS_TORTEDEX.modresregRow = dsWDS_TORTEDEX.modresreg.NewRow
        newRowmodresreg.LINE_VER = 0
        ' The XML record id is stored as LOGIN, just as AddVacancy stores it in rnn.
        newRowmodresreg.LOGIN = oRow.id
        newRowmodresreg.DATEBEG = Now
        newRowmodresreg.DATEIZ = newRowmodresreg.DATEBEG
        newRowmodresreg.uid = obj_Shared.DefaultSettings_UID
        newRowmodresreg.PASSWD = 3 'вставлять 3

        If Not oRow.Isgor_telNull AndAlso oRow.gor_tel <> String.Empty Then newRowmodresreg.TEL = oRow.gor_tel
        If Not oRow.Issot_telNull AndAlso oRow.sot_tel <> String.Empty Then newRowmodresreg.MOBIL = oRow.sot_tel
        If Not oRow.IsemailNull AndAlso oRow.email <> String.Empty Then newRowmodresreg.EMAIL = oRow.email
        newRowmodresreg.IM = "."
        newRowmodresreg.GOROD = ReCodeCZ(dtCLCZ, oRow._region)
        If newRowmodresreg.IsGORODNull Then Exit Function

        Dim newRowtabresume As DalreTroService.WDS_TORTEDEX.tabresumeRow = dsWDS_TORTEDEX.tabresume.NewRow
        newRowtabresume.LINE_VER = 0
        ' CODREG links the resume to its modresreg row through that row's NPP.
        newRowtabresume.CODREG = newRowmodresreg.NPP
        newRowtabresume.DATEBEG = Now
        newRowtabresume.DATEIZ = newRowtabresume.DATEBEG
        newRowtabresume.UTPROF = oRow.vac
        newRowtabresume.TEXTRES = oRow.record_text
        newRowtabresume.kolres = 1
        newRowtabresume.uid = obj_Shared.DefaultSettings_UID
        ' Same period codes and DateAdd rules as in AddVacancy, applied to DATEBEG.
        Select Case Me.cmbPeriod.SelectedValue
            Case "00000$911N" '1 неделя
                newRowtabresume.DATEEND = DateAdd(DateInterval.Day, 7, newRowtabresume.DATEBEG)
            Case "00000$912N" '2 недели
                newRowtabresume.DATEEND = DateAdd(DateInterval.Day, 14, newRowtabresume.DATEBEG)
            Case "00000$913N" '3 недели
                newRowtabresume.DATEEND = DateAdd(DateInterval.Day, 21, newRowtabresume.DATEBEG)
            Case "00000$911M" '1 месяц
                newRowtabresume.DATEEND = DateAdd(DateInterval.Month, 1, newRowtabresume.DATEBEG)
            Case "00000$912M" '2 месяца
                newRowtabresume.DATEEND = DateAdd(DateInterval.Month, 2, newRowtabresume.DATEBEG)
            Case "00000$913M" '3 месяца
                newRowtabresume.DATEEND = DateAdd(DateInterval.Month, 3, newRowtabresume.DATEBEG)
            Case "00000$916M" '6 месяц
                newRowtabresume.DATEEND = DateAdd(DateInterval.Month, 6, newRowtabresume.DATEBEG)
            Case Else
                MsgBox("ошибочный интервал")
                Exit Function
        End Select
        Select Case oRow.paper
            Case "rs"
                Dim sCOdProf As String = ReCodeRS(oRow.rub, dtCL_RS, newRowmodresreg.GOROD, oRow._region, oRow.id)
                If sCOdProf = Nothing Then Exit Function
                newRowtabresume.COD = sCOdProf
                ' The surname field is filled with the profession text taken from the record's vac
                ' column.
                newRowmodresreg.FAM = newRowtabresume.UTPROF
                newRowmodresreg.namepol = "Резюме опубликовано в СМИ: Газета ""Работа Сегодня"""
                newRowmodresreg.namekr = newRowmodresreg.namepol
                newRowmodresreg.avatar = "rs.jpg"

            Case "irr"
                Dim sCOdProf As String = ReCodeIRR_RES(oRow.rub, dtCL_IRR_RES, newRowmodresreg.GOROD, oRow._region, oRow.id)
                If sCOdProf = Nothing Then Exit Function
                newRowtabresume.COD = sCOdProf
                newRowmodresreg.FAM = newRowtabresume.UTPROF
                newRowmodresreg.namepol = "Резюме опубликовано в СМИ: Газета ""Из Рук в Руки"""
                newRowmodresreg.namekr = newRowmodresreg.namepol
                newRowmodresreg.avatar = "irr.jpg"

            Case Else
                MsgBox("Неизвестный источник")
                Exit Function
        End Select

        ' The region code comes from the selected combo value.
        newRowmodresreg._REGION = cmbRegion.SelectedValue

        ' Registration row first, then the resume that refers to it through CODREG.
        dsWDS_TORTEDEX.modresreg.AddmodresregRow(newRowmodresreg)
        dsWDS_TORTEDEX.tabresume.AddtabresumeRow(newRowtabresume)

        Return True
    End Function
    ''' <summary>
    ''' Maps the region name from the XML to a city code through the clcz table's GOJOB column;
    ''' returns Nothing after a message when no row matches.
    ''' </summary>
    Private Function ReCodeCZ(ByVal dtCLCZ As DS_CL.clczDataTable, ByVal sREGION As String) As String
        ' The region text goes straight into the filter expression; when several rows match, the
        ' first one returned is used.
        Dim iDr() As DS_CL.clczRow = dtCLCZ.Select("GOJOB = '" & sREGION & "'")
        Dim sRegionID As String = Nothing
        If iDr.Length > 0 Then
            sRegionID = iDr(0).CODUOZ
        Else
            MsgBox("Не могу перекодировать код региона " & sREGION)
        End If
        Return sRegionID

    End Function
    ''' <summary>
    ''' Recodes a Работа Сегодня rubric using the composite key (RS_COD, CODUOZ) and returns the
    ''' GOJOB column, or Nothing after a message.
    ''' </summary>
    Private Function ReCodeRS(ByVal sCod As String, ByVal dtCL_RS As DS_CL.CL_RSDataTable, ByVal sCODUOZ As String, ByVal sREGION As String, ByVal sID As String) As String
        Dim sOut As String = Nothing
        Try
            ' FindBy returns Nothing when the key is absent, so reading GOJOB throws and the catch
            ' reports the record id, rubric and region.
            sOut = dtCL_RS.FindByRS_CODCODUOZ(sCod, sCODUOZ).GOJOB

        Catch ex As Exception
            MsgBox("Не могу перекодировать в записи " & sID & " код рубрики " & sCod & " из газеты Работа Сегодня:" & sREGION & "." & sCODUOZ)
        End Try
        Return sOut

    End Function

    ''' <summary>
    ''' Same lookup as ReCodeRS, using the Из Рук в Руки vacancy classifier.
    ''' </summary>
    Private Function ReCodeIRR_VAK(ByVal sCod As String, ByVal dtCL_IRR_VAK As DS_CL.CL_IRR_VAKDataTable, ByVal sCODUOZ As String, ByVal sREGION As String, ByVal sID As String) As String
        Dim sOut As String = Nothing
        Try
            sOut = dtCL_IRR_VAK.FindByIIR_VAKCODUOZ(sCod, sCODUOZ).GOJOB
        Catch ex As Exception
            MsgBox("Не могу перекодировать в записи " & sID & " код рубрики вакансий " & sCod & " из газеты Из Рук в Руки для региона: " & sREGION & "." & sCODUOZ)
        End Try
        Return sOut
    End Function
    ''' <summary>
    ''' Same lookup as ReCodeRS, using the Из Рук в Руки resume classifier.
    ''' </summary>
    Private Function ReCodeIRR_RES(ByVal sCod As String, ByVal dtCL_IRR_RES As DS_CL.CL_IRR_RESDataTable, ByVal sCODUOZ As String, ByVal sREGION As String, ByVal sID As String) As String
        Dim sOut As String = Nothing
        Try
            sOut = dtCL_IRR_RES.FindByIRR_RESCODUOZ(sCod, sCODUOZ).GOJOB
        Catch ex As Exception
            MsgBox("Не могу перекодировать в записи " & sID & " код рубрики резюме " & sCod & " из газеты Работа Из Рук в Руки для региона: " & sREGION & "." & sCODUOZ)
        End Try
        Return sOut

    End Function

    ''' <summary>
    ''' Binds the three combo boxes and restores the saved source name and region.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The period list's COD values are the codes that the Select Case blocks in AddVacancy and
        ' AddResume compare against.
        cmbPeriod.DataSource = obj_Shared.CL_TOTAL("$91")
        cmbPeriod.ValueMember = "COD"
        cmbPeriod.DisplayMember = "NAME_RUS"

        cmbRegion.DataSource = obj_Shared.CL_ELNOLIN
        cmbRegion.DisplayMember = "NAME_KR_R"
        cmbRegion.ValueMember = "CODUOZ"

        ' ManualTable must produce COD and NAME_KR columns, because the value and display members
        ' below refer to them.
        cmbGazet.DataSource = ManualTable(New Object()() {New Object() {enSOURCE.IRR, "Из Рук в Руки"}, New Object() {enSOURCE.RS, "Работа Cегодня"}})
        cmbGazet.ValueMember = "COD"
        cmbGazet.DisplayMember = "NAME_KR"

        ' Falls back to the Из Рук в Руки name when no value has been saved.
        txtIstochPol.Text = get_RegSetting("Form1_txtIstochPol", "Газета ""Из Рук в Руки""")

        ' The region is restored only if one was saved; an unknown saved code leaves the selection
        ' as the binding set it.
        If get_RegSetting("Form1_cmbRegion") <> Nothing Then
            cmbRegion.SelectedValue = get_RegSetting("Form1_cmbRegion")
        End If

    End Sub

    ''' <summary>
    ''' Saves the source name and, if a region is selected, its code for the next start.
    ''' </summary>
    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        set_RegSetting("Form1_txtIstochPol", "Газета ""Из Рук в Руки""", txtIstochPol.Text)
        If cmbRegion.SelectedIndex <> -1 Then
            set_RegSetting("Form1_cmbRegion", Nothing, cmbRegion.SelectedValue)
        End If
    End Sub

    ''' <summary>
    ''' Along with the KeyPress handler, marks every key as handled, so keys reaching the period
    ''' combo are not processed further by it.
    ''' </summary>
    Private Sub cmbPeriod_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbPeriod.KeyDown
        e.Handled = True
    End Sub

    Private Sub cmbPeriod_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbPeriod.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Lets the user pick the XML file and remembers its folder for the next time the dialog opens.
    ''' </summary>
    Private Sub cmdOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOpen.Click
        Dim FS As New OpenFileDialog
        ' The current file's folder is used only when the saved folder also exists; without a
        ' saved folder, the dialog starts in My Documents.
        If Not IsEmptyString(get_RegSetting(S_DIR_XML_DATA)) AndAlso DirExists(get_RegSetting(S_DIR_XML_DATA)) Then
            If Not IsEmptyString(Me.txtStatDataPath.Text) AndAlso FileExists(Me.txtStatDataPath.Text) Then
                FS.InitialDirectory = GetDirFromPath(Me.txtStatDataPath.Text)
            Else
                FS.InitialDirectory = get_RegSetting(S_DIR_XML_DATA)
            End If
        Else
            FS.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        End If
        FS.Filter = "файл в формате XML|*.xml"
        Dim sFileName As String
        If FS.ShowDialog(Me) = DialogResult.OK Then
            sFileName = FS.FileName
            If FileExists(sFileName) Then
                Me.txtStatDataPath.Text = sFileName
                ' Only the folder is saved, not the file name.
                set_RegSetting(S_DIR_XML_DATA, , GetDirFromPath(Me.txtStatDataPath.Text))
            Else
                MsgBoxRK("Файл не найден", "Файл табылған жоқ", MsgBoxStyle.OkOnly)
            End If
        End If

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
End Class
