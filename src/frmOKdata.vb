' Imports vacancy listings from an Excel workbook into the remote job portal service. The user
' picks an .xlsx file, chooses a storage period and can preview the first worksheet in the grid.
' On import, InputExcelData reuses PreViewData to load the sheet and loads the region and rubric
' lookup tables once. AddOKVacancy then turns each sheet row into a linked uchet_info and kadrvac
' pair, and SendToSite pushes the accumulated dataset in batches. A derived form can change the
' folder setting, source label, avatar and rubric recoding through the protected members.
Imports MySql.Data.MySqlClient
Imports Excel
Imports System.IO
Public Class frmOKdata

#Region " Описание колонок"
    ''' <summary>
    ''' Zero-based column positions in the first worksheet. The row checksum and the blank-row test
    ''' in AddOKVacancy read cells 0 to 8 directly, so changing the column layout means updating
    ''' those expressions too.
    ''' </summary>
    Private Const F_0_UTPROF As Integer = 0
    Private Const F_1_DEJTDATA As Integer = 1
    Private Const F_2_ZPT_OT As Integer = 2
    Private Const F_3_GOROD As Integer = 3
    Private Const F_4_USLOV As Integer = 4
    Private Const F_5_TREBOV As Integer = 5
    Private Const F_6_EMAIL As Integer = 6
    Private Const F_7_TEL As Integer = 7
    Private Const F_8_LITSO As Integer = 8

#End Region
    ' What differs for the other newspaper made from this form (frmVaoData).
    Protected S_DIR_EXCEL_DATA As String = S_DIR_EXCEL_OK_DATA
    ''' <summary>
    ''' Source label inserted into the namekr, namepol, istochpol and istochkr texts of every
    ''' imported record.
    ''' </summary>
    Protected sSMI As String = "Отдел кадров"
    ''' <summary>
    ''' Avatar file name stored on each uchet_info row.
    ''' </summary>
    Protected sAvatar As String = "ok.jpg"

    ''' <summary>
    ''' Picks the dialog's start folder. If a saved folder setting exists, the folder of the file
    ''' currently in the textbox is preferred when that file exists, otherwise the saved folder is
    ''' used. With no saved folder it falls back to My Documents.
    ''' </summary>
    Private Sub cmdOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpen.Click

        Dim ofd As OpenFileDialog = New OpenFileDialog()
        If Not IsEmptyString(RegSetting(S_DIR_EXCEL_DATA, Nothing)) AndAlso DirExists(RegSetting(S_DIR_EXCEL_DATA, Nothing)) Then
            If Not IsEmptyString(txtStatDataPath.Text) AndAlso FileExists(txtStatDataPath.Text) Then
                ofd.InitialDirectory = GetDirFromPath(txtStatDataPath.Text)
            Else
                ofd.InitialDirectory = RegSetting(S_DIR_EXCEL_DATA, Nothing)
            End If
        Else
            ofd.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        End If
        ofd.Filter = "Книга Excel|*.xlsx"
        If ofd.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Dim outFileName As String = ofd.FileName

            If FileExists(outFileName) Then
                txtStatDataPath.Text = outFileName
                ' Remembers the chosen file's folder so the next dialog opens there.
                RegSetting(S_DIR_EXCEL_DATA) = GetDirFromPath(txtStatDataPath.Text)
            Else
                MsgBoxRK("Файл не найден", "Файл табылған жоқ")
            End If
        End If

    End Sub

    Private Sub frmTOAdata_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The COD values of this period list are the codes matched by the Select Case in
        ' AddOKVacancy. A period that case does not know rejects every row.
        cmbPeriod.DataSource = obj_Shared.CL_TOTAL("$91")
        cmbPeriod.ValueMember = "COD"
        cmbPeriod.DisplayMember = "NAME_RUS"
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Path and period are checked before the confirmation prompt. File existence is checked only
    ''' after the user agrees.
    ''' </summary>
    Private Sub cmdImportData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImportData.Click

        If IsEmptyString(txtStatDataPath.Text) Then
            MsgBoxRK("Укажите файл Excel.", "Excel файлын көрсетіңіз")
            Exit Sub
        End If
        If cmbPeriod.SelectedIndex = -1 Then
            MsgBox("Выберите период хранения")
            Exit Sub
        End If

        If MsgBoxRK("Импортировать данные в БД Портала Работа ?", "Жергілікті ДҚ деректер импорталсын ба?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Импорт данных", "Деректерді импорттау") <> MsgBoxResult.Yes Then Exit Sub
        If FileExists(txtStatDataPath.Text) Then
            InputExcelData(txtStatDataPath.Text)
        Else
            MsgBoxRK("Файл не найден", "Файл табылған жоқ")
        End If
    End Sub

    Private Sub cmdPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPreview.Click
        Dim dtOK As DataTable = Nothing
        PreViewData(dtOK)
    End Sub

    ''' <summary>
    ''' Returns True only when the first worksheet was read and bound to the grid. Through ByRef,
    ''' dtOK also hands the table to InputExcelData. A missing path or file exits with the default
    ''' False. Any read or binding exception is shown and also yields False. Finally closes the
    ''' reader, then the stream, on every path.
    ''' </summary>
    Private Function PreViewData(ByRef dtOK As DataTable) As Boolean
        Dim bRetVal As Boolean
        If IsEmptyString(txtStatDataPath.Text) Then
            MsgBoxRK("Укажите файл Excel.", "Excel файлын көрсетіңіз")
            Exit Function
        End If

        If Not FileExists(txtStatDataPath.Text) Then
            MsgBoxRK("Файл не найден", "Файл табылған жоқ")
            Exit Function
        End If
        Dim stream As Stream = Nothing
        Dim excelReader As IExcelDataReader = Nothing
        Try

            stream = File.Open(txtStatDataPath.Text, FileMode.Open, FileAccess.Read)
            excelReader = Excel.ExcelReaderFactory.CreateOpenXmlReader(stream)
            Dim result As DataSet = excelReader.AsDataSet()
            dtOK = result.Tables(0)
            If dtOK Is Nothing Then Exit Try
            grdVao.DataSource = dtOK
            ' Sizing the second column throws if the sheet has fewer than two columns, which the
            ' Catch turns into a False result.
            grdVao.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            ' Lets the grid repaint before InputExcelData starts its long row loop.
            System.Windows.Forms.Application.DoEvents()
            bRetVal = True

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If excelReader IsNot Nothing Then excelReader.Close()
            If stream IsNot Nothing Then stream.Close()
        End Try
        Return bRetVal
    End Function

    Private Sub InputExcelData(ByVal sDataPath As String)
        Dim dtOK As DataTable = Nothing
        '-------------------------
        Dim dsWDS_TORTEDEX As New DalreTroService.WDS_TORTEDEX
        ' A failed preview means nothing is sent.
        If Not PreViewData(dtOK) Then Exit Sub

        ' Both lookup tables are filled once and passed to every AddOKVacancy call, not requeried
        ' per row.
        Dim dtCLCZ As New DS_CL.clczDataTable
        Dim taCLCZ As New DS_CLTableAdapters.clczTableAdapter
        taCLCZ.Fill(dtCLCZ)

        Dim dtCL_OK_VAK As New DS_CL.CL_OK_VAKDataTable
        Dim taCL_OK_VAK As New DS_CLTableAdapters.CL_OK_VAKTableAdapter
        taCL_OK_VAK.Fill(dtCL_OK_VAK)

        ' n is the last row index, so an empty sheet gives -1 and the loop body never runs.
        Dim n As Integer = dtOK.Rows.Count - 1
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = n
        ' 1 проходимся по всем строкам и столбцам Excel таблицы 
        For r As Integer = 0 To n
            Try
                Dim r1 As Data.DataRow
                r1 = dtOK.Rows(r)
                '   в  строке находим все колонки
                AddOKVacancy(dsWDS_TORTEDEX, r1, dtCL_OK_VAK, dtCLCZ)

                ' Batching: row 0 sends only if it is also the last row, every row index divisible
                ' by 20 sends, and the last row sends. For n = 45, sends happen at r = 20 (rows
                ' 0–20), r = 40 (rows 21–40) and r = 45 (rows 41–45). If a send throws, Clear is
                ' skipped, and those rows stay in the dataset and go out with the next batch.
                If r = 0 Or r Mod 20 <> 0 Then
                    If r = n Then
                        SendToSite(dsWDS_TORTEDEX, r)
                        dsWDS_TORTEDEX.Clear()
                        Continue For
                    End If
                Else
                    SendToSite(dsWDS_TORTEDEX, r)
                    dsWDS_TORTEDEX.Clear()
                End If

            Catch ex As Exception
                MsgBox(ex.Message)

            End Try
        Next
        Try
            ' After the loop the dataset is normally already cleared, so SendToSite finds no
            ' changes and sends nothing. Only rows left uncleared by an exception go out here.
            SendToSite(dsWDS_TORTEDEX, n)
            dsWDS_TORTEDEX.Clear()
        Catch ex As Exception
            MsgBox(ex.Message)
            ProgressBar1.Value = 0
            Exit Sub
        End Try
        ProgressBar1.Value = 0
        MsgBox("Импорт Завершён")
    End Sub

    ''' <summary>
    ''' Sends only the pending changes with bIsExtend False, and moves the progress bar to row index
    ''' i. If the service call leaves a non-empty errtext, it is shown. A dataset without changes
    ''' sends nothing and leaves the progress bar unchanged.
    ''' </summary>
    Private Sub SendToSite(ByVal dsWDS_TORTEDEX As DalreTroService.WDS_TORTEDEX, ByVal i As Integer)
        Dim errtext As String = Nothing
        If dsWDS_TORTEDEX.GetChanges Is Nothing Then
        Else
            Dim bIsExtend As Boolean = False
            obj_Shared.oService.UpdateUchetModRes(dsWDS_TORTEDEX.GetChanges, bIsExtend, errtext)
            ProgressBar1.Value = i
        End If
        If errtext <> Nothing Then
            MsgBox(errtext)
        End If
    End Sub

    ''' <summary>
    ''' Builds both rows with NewRow and attaches them only at the very end. Every early Exit
    ''' Function therefore returns False and adds nothing to the batch. The caller ignores the
    ''' result.
    ''' </summary>
    Private Function AddOKVacancy(ByVal dsWDS_TORTEDEX As DalreTroService.WDS_TORTEDEX, ByVal oRow As Data.DataRow, ByVal dtCL_OK_VAK As DS_CL.CL_OK_VAKDataTable, ByVal dtCLCZ As DS_CL.clczDataTable) As Boolean

        Dim skadrvac_gorod As String
        Dim bRetVal As Boolean
        Dim drkadrvac As DalreTroService.WDS_TORTEDEX.kadrvacRow
        Dim druchet_info As DalreTroService.WDS_TORTEDEX.uchet_infoRow
        ' в ОК пропускаем пустые строки и строку шапку (Город)
        Dim sDataTest As String = NzStr(oRow(0)) & NzStr(oRow(1)) & NzStr(oRow(2)) & NzStr(oRow(3)) & NzStr(oRow(4)) & NzStr(oRow(5)) & NzStr(oRow(6)) & NzStr(oRow(7)) & NzStr(oRow(8))
        ' Blank rows and the header row are skipped silently, but only when their city is absent
        ' from clcz. Other unmatched rows continue and are rejected by ReCodeCZ with a message.
        Dim drv() = dtCLCZ.Select("OK = '" & Replace(NzStr(oRow(F_3_GOROD)), "'", "''") & "'")
        If drv.Length = 0 Then
            If IsEmptyString(sDataTest) Then
                Exit Function
            ElseIf Trim(NzStr(oRow(F_3_GOROD))) = "Город" Then
                Exit Function
            End If
        End If
        '------------------------------------------------------
        druchet_info = dsWDS_TORTEDEX.uchet_info.NewRow
        druchet_info.LINE_VER = 0
        ' The key is the uppercased MD5 of the nine cells concatenated, so two identical sheet
        ' rows produce the same rnn.
        druchet_info.rnn = UCase(MD5(NzStr(oRow(0)) & NzStr(oRow(1)) & NzStr(oRow(2)) & NzStr(oRow(3)) & NzStr(oRow(4)) & NzStr(oRow(5)) & NzStr(oRow(6)) & NzStr(oRow(7)) & NzStr(oRow(8))))
        druchet_info.datebeg = Now
        druchet_info.dateiz = druchet_info.datebeg
        druchet_info.uid = obj_Shared.DefaultSettings_UID
        druchet_info.fairgrounds = 0
        druchet_info.fl_visible = 0
        druchet_info.pou_type = 3
        '-------------- обработка телефонов-------------------
        If Not IsEmptyString(NzStr(oRow(F_7_TEL))) Then
            Dim sMailsArray() As String
            ' Splits phones on ";" or ",". They are joined into phonek while the result stays
            ' within 60 characters, then into mobilk, and later numbers are dropped. For example,
            ' "111; 222,333" gives phonek "111,222,333".
            sMailsArray = Split(Replace(oRow(F_7_TEL), ";", ","), ",")
            For Each sTelNum As String In sMailsArray
                sTelNum = Trim(sTelNum)
                If druchet_info.IsphonekNull Then
                    druchet_info.phonek = Microsoft.VisualBasic.Left(sTelNum, 60)
                ElseIf Len(druchet_info.phonek & "," & sTelNum) <= 60 Then
                    druchet_info.phonek = druchet_info.phonek & "," & sTelNum
                ElseIf druchet_info.IsmobilkNull Then
                    druchet_info.mobilk = Microsoft.VisualBasic.Left(sTelNum, 60)
                ElseIf Len(druchet_info.mobilk & "," & sTelNum) <= 60 Then
                    druchet_info.mobilk = druchet_info.mobilk & "," & sTelNum
                End If
            Next
        End If

        '------------------------------
        If Not IsEmptyString(NzStr(oRow(F_8_LITSO))) Then
            Dim sLitso() As String
            ' The contact text is split on single spaces. The first three tokens go to surname,
            ' first name and patronymic, each cut to 20 characters, and any further tokens are
            ' ignored.
            sLitso = Split(oRow(F_8_LITSO), " ")
            For Each sLico As String In sLitso
                sLico = Trim(sLico)
                If druchet_info.IsfamilykNull Then
                    druchet_info.familyk = Microsoft.VisualBasic.Left(sLico, 20)
                ElseIf druchet_info.IsnamekNull Then
                    druchet_info.namek = Microsoft.VisualBasic.Left(sLico, 20)
                ElseIf druchet_info.IsotchkNull Then
                    druchet_info.otchk = Microsoft.VisualBasic.Left(sLico, 20)
                End If
            Next
        End If


        '-------------- обработка e-mail-------------------
        If Not IsEmptyString(NzStr(oRow(F_6_EMAIL))) Then
            Dim sMailsArray() As String
            ' E-mails are split like phones, lowercased and comma-joined into emailk up to 60
            ' characters. Addresses that do not fit are dropped.
            sMailsArray = Split(Replace(oRow(F_6_EMAIL), ";", ","), ",")
            For Each s1 As String In sMailsArray
                s1 = Trim(s1)
                If druchet_info.IsemailkNull Then
                    druchet_info.emailk = Microsoft.VisualBasic.Left(LCase(s1), 60)
                ElseIf Len(druchet_info.emailk & "," & LCase(s1)) <= 60 Then
                    druchet_info.emailk = druchet_info.emailk & "," & LCase(s1)
                End If
            Next
        End If
        '-------------------------------------------

        '2 преобразуем код региона в соответствии со справочником
        druchet_info.gorod = ReCodeCZ(dtCLCZ, NzStr(oRow(F_3_GOROD)))
        ' A region with no mapping ends the row here, before a vacancy row is created.
        If druchet_info.IsgorodNull Then
            ' этот регион не нужен, пропускаем эту запись
            Exit Function
        End If
        drkadrvac = dsWDS_TORTEDEX.kadrvac.NewRow
        drkadrvac.LINE_VER = 0
        ' The shared NPP links the vacancy to its uchet_info record.
        drkadrvac.NPP = druchet_info.NPP
        If Not IsEmptyString(NzStr(oRow(F_0_UTPROF))) Then
            drkadrvac.utprof = Microsoft.VisualBasic.Left(oRow(F_0_UTPROF), 255)
        End If
        '*используем в качестве доп. инф-и*
        If Not IsEmptyString(NzStr(oRow(F_4_USLOV))) Then
            drkadrvac.dolg_znat = oRow(F_4_USLOV)
        End If

        '*используем в качестве требований*
        If Not IsEmptyString(NzStr(oRow(F_5_TREBOV))) Then
            drkadrvac.treb_kval = oRow(F_5_TREBOV)
        End If

        If Not IsEmptyString(NzStr(oRow(F_2_ZPT_OT))) Then
            ' Val reads the leading numeric part, so "150000 тг" gives 150000 and text without
            ' leading digits gives 0.
            drkadrvac.oplatafrom = Val(oRow(F_2_ZPT_OT))
        End If

        drkadrvac.date_add = Now
        drkadrvac.DATEIZ = drkadrvac.date_add
        '*Количество вакансий, всегда значение 1*
        drkadrvac.kolvak = 1
        drkadrvac.uid = obj_Shared.DefaultSettings_UID
        ' The period code sets the expiry. Codes ending in N add 7, 14 or 21 days, and codes
        ' ending in M add 1, 2, 3 or 6 months. For example, 00000$912M on 10 January gives 10
        ' March. An unknown code shows a message for each row and drops it.
        Select Case CStr(cmbPeriod.SelectedValue)
            Case "00000$911N"
                drkadrvac.date_end = DateAdd(DateInterval.Day, 7, drkadrvac.date_add)
            Case "00000$912N"
                drkadrvac.date_end = DateAdd(DateInterval.Day, 14, drkadrvac.date_add)
            Case "00000$913N"
                drkadrvac.date_end = DateAdd(DateInterval.Day, 21, drkadrvac.date_add)
            Case "00000$911M"
                drkadrvac.date_end = DateAdd(DateInterval.Month, 1, drkadrvac.date_add)
            Case "00000$912M"
                drkadrvac.date_end = DateAdd(DateInterval.Month, 2, drkadrvac.date_add)
            Case "00000$913M"
                drkadrvac.date_end = DateAdd(DateInterval.Month, 3, drkadrvac.date_add)
            Case "00000$916M"
                drkadrvac.date_end = DateAdd(DateInterval.Month, 6, drkadrvac.date_add)
            Case Else
                MsgBox("ошибочный интервал")
                Exit Function
        End Select
        '*заполняем код рубрики газеты согласно справочника (ОК-СД-Город)*
        skadrvac_gorod = ReCodeOK(oRow(F_1_DEJTDATA), dtCL_OK_VAK, druchet_info.gorod)
        If skadrvac_gorod = Nothing Then
            Exit Function
        End If
        drkadrvac.codprof = skadrvac_gorod
        druchet_info.namekr = "Вакансия опубликована в СМИ """ & sSMI & """"
        druchet_info.namepol = druchet_info.namekr
        druchet_info.istochpol = druchet_info.namepol
        druchet_info.istochkr = druchet_info.namekr
        druchet_info._region = druchet_info.gorod
        druchet_info.avatar = sAvatar
        ' Both rows are attached only after all checks have passed, so a rejected row never leaves
        ' half a record in the batch.
        dsWDS_TORTEDEX.uchet_info.Adduchet_infoRow(druchet_info)
        dsWDS_TORTEDEX.kadrvac.AddkadrvacRow(drkadrvac)
        bRetVal = True
        Return bRetVal
    End Function

    ''' <summary>
    ''' Looks up the mapping by the composite key of sheet rubric code and region code. A missing
    ''' pair makes the GOJOB access throw inside the Try, shows the message and returns Nothing.
    ''' Overridable so a derived form can recode differently.
    ''' </summary>
    Protected Overridable Function ReCodeOK(ByVal sCod As String, ByVal dtCL_OK_VAK As DS_CL.CL_OK_VAKDataTable, ByVal sCODUOZ As String) As String
        Dim sRetVal As String = Nothing
        Try
            sRetVal = (dtCL_OK_VAK.FindByOK_VAKCODUOZ(sCod, sCODUOZ).GOJOB)
        Catch ex As Exception
            MsgBox("Не могу перекодировать код рубрики " & sCod & " из газеты Вакансии и обучение Астаны: Регион." & sCODUOZ)
        End Try

        Return sRetVal
    End Function

    Private Function ReCodeCZ(ByVal dtCLCZ As DS_CL.clczDataTable, ByVal sREGION As String) As String
        ' Matches the region text exactly against the OK column, with single quotes doubled for
        ' the filter syntax. The first match's CODUOZ is returned. No match shows a message and
        ' returns Nothing.
        Dim drv() = dtCLCZ.Select("OK = '" & Replace(sREGION, "'", "''") & "'")
        Dim sRetVal As String = Nothing
        If drv.Length > 0 Then
            sRetVal = drv(0)("CODUOZ")
        Else
            MsgBox("Не могу перекодировать код региона " & sREGION)
        End If
        Return sRetVal
    End Function

End Class
