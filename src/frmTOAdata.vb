''' <summary>
''' Imports vacancies from an Excel workbook into the portal database through a remote service. The
''' user picks an .xlsx file and a storage period, and the first sheet is shown in the grid. On
''' import the same sheet is read again, and each row with a numeric code becomes a linked
''' uchet_info row and kadrvac row in a WDS_TORTEDEX dataset. The dataset is sent and cleared in
''' batches, with the progress bar following the row index. The period chosen in cmbPeriod sets each
''' vacancy's end date, and the sheet code is mapped to a code from obj_Shared.CL_OKED.
''' </summary>
Public Class frmTOAdata

#Region "Const"
    ''' <summary>
    ''' Zero-based column positions in each sheet row, from the code in column 0 to the upper salary
    ''' in column 7.
    ''' </summary>
    Private Const SPHERE_0_CODE As Integer = 0
    Private Const SPHERE_1_NAME As Integer = 1
    Private Const SPHERE_2_UTPROF As Integer = 2
    Private Const SPHERE_3_TREBOV As Integer = 3
    Private Const SPHERE_4_TEL As Integer = 4
    Private Const SPHERE_5_EMAIL As Integer = 5
    Private Const SPHERE_6_ZPT_OT As Integer = 6
    Private Const SPHERE_7_ZPT_DO As Integer = 7
#End Region

#Region "Form"
    Private Sub cmdOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpen.Click
        Dim dlg As New OpenFileDialog
        Dim sPath As String
        ' The dialog opens in the folder of the current file only when the saved registry folder
        ' still exists. Otherwise it opens in that saved folder, or in My Documents when no saved
        ' folder exists.
        If Not IsEmptyString(get_RegSetting(S_DIR_EXCEL_TAO_DATA, Nothing)) AndAlso DirExists(get_RegSetting(S_DIR_EXCEL_TAO_DATA, Nothing)) Then
            If Not IsEmptyString(txtStatDataPath.Text) AndAlso FileExists(txtStatDataPath.Text) Then
                dlg.InitialDirectory = GetDirFromPath(txtStatDataPath.Text)
            Else
                dlg.InitialDirectory = get_RegSetting(S_DIR_EXCEL_TAO_DATA, Nothing)
            End If
        Else
            dlg.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        End If

        dlg.Filter = "Книга Excel|*.xlsx"
        If dlg.ShowDialog(Me) = DialogResult.OK Then
            sPath = dlg.FileName
            If FileExists(sPath) Then
                txtStatDataPath.Text = sPath
                ' Only the folder is saved, so the next dialog starts where this file was found.
                set_RegSetting(S_DIR_EXCEL_TAO_DATA, Nothing, GetDirFromPath(txtStatDataPath.Text))
            Else
                MsgBoxRK("Файл не найден", "Файл табылған жоқ")
            End If
        End If
    End Sub
    Private Sub frmTOAdata_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The COD values bound here are the period codes that AddTAOVacancy matches when it
        ' computes date_end.
        Me.cmbPeriod.DataSource = obj_Shared.CL_TOTAL("$91")
        Me.cmbPeriod.ValueMember = "COD"
        Me.cmbPeriod.DisplayMember = "NAME_RUS"
    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
#End Region

#Region "Cmd"
    Private Sub cmdImportData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImportData.Click
        If IsEmptyString(txtStatDataPath.Text) Then MsgBoxRK("Укажите файл Excel.", "Excel файлын көрсетіңіз") : Exit Sub
        If Me.cmbPeriod.SelectedIndex = -1 Then
            MsgBox("Выберите период хранения")
            Exit Sub
        End If

        ' Any answer other than Yes, including closing the box, cancels the import.
        If MsgBoxRK("Импортировать данные в БД Портала Работа ?", "Жергілікті ДҚ деректер импорталсын ба?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Импорт данных", "Деректерді импорттау") <> MsgBoxResult.Yes Then Exit Sub
        If FileExists(txtStatDataPath.Text) Then
            InputExcelData(txtStatDataPath.Text)
        Else
            MsgBoxRK("Файл не найден", "Файл табылған жоқ")
        End If
    End Sub
    Private Sub cmdPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPreview.Click
        Dim dtVAO As DataTable = Nothing
        ' Only the grid display matters here, so the returned table and result are discarded.
        PreViewData(dtVAO)
    End Sub
#End Region

#Region "Functions"
    Private Function PreViewData(ByRef dtVAO As DataTable) As Boolean

        ' On these early exits the function returns its default False, so InputExcelData stops
        ' without a message of its own.
        If IsEmptyString(txtStatDataPath.Text) Then MsgBoxRK("Укажите файл Excel.", "Excel файлын көрсетіңіз") : Exit Function
        If Not FileExists(txtStatDataPath.Text) Then MsgBoxRK("Файл не найден", "Файл табылған жоқ") : Exit Function

        Dim FileStream As System.IO.FileStream = Nothing
        Dim excelReader As Excel.IExcelDataReader = Nothing
        Try

            FileStream = System.IO.File.Open(txtStatDataPath.Text, System.IO.FileMode.Open, System.IO.FileAccess.Read)
            excelReader = Excel.ExcelReaderFactory.CreateOpenXmlReader(FileStream)
            ' Only the first worksheet is used. The reader and stream are closed before binding,
            ' so the grid holds the in-memory table, not the file.
            Dim ds As DataSet = excelReader.AsDataSet
            dtVAO = ds.Tables(0)
            excelReader.Close()
            FileStream.Close()
            If dtVAO Is Nothing Then GoTo L_EXIT

            grdVao.DataSource = dtVAO
            ' This needs at least three columns. A narrower sheet throws, is caught below, and the
            ' preview returns False.
            grdVao.Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            Application.DoEvents()
            PreViewData = True
            Exit Function
L_EXIT:
            PreViewData = False
        Catch ex As Exception
            If excelReader IsNot Nothing Then excelReader.Close()
            If FileStream IsNot Nothing Then FileStream.Close()
            MsgBox(ex.Message)
            PreViewData = False
        End Try

    End Function
    Private Sub InputExcelData(ByVal sDataPath As String)
        Dim dsWDS_TORTEDEX As New DalreTroService.WDS_TORTEDEX
        Dim dtVAO As DataTable = Nothing
        If Not PreViewData(dtVAO) Then
            Exit Sub
        End If
        Dim dtCLCZ As New DS_CL.clczDataTable
        Dim dadCLCZ As New DS_CLTableAdapters.clczTableAdapter
        dadCLCZ.Fill(dtCLCZ)

        Dim dtCL_VAO_VAK As New DS_CL.CL_VAO_VAKDataTable
        Dim dadCL_VAO_VAK As New DS_CLTableAdapters.CL_VAO_VAKTableAdapter
        dadCL_VAO_VAK.Fill(dtCL_VAO_VAK)

        ' For an empty sheet iRowMAX is -1, so the loop does not run and only the final send below
        ' is attempted.
        Dim iRowMAX As Integer = dtVAO.Rows.Count - 1
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = iRowMAX
        For i As Integer = 0 To iRowMAX
            Try
                Dim oRow As DataRow = dtVAO.Rows(i)
                Call AddTAOVacancy(dsWDS_TORTEDEX, oRow, dtCL_VAO_VAK, dtCLCZ)

                ' Batches are sent at i = 20, 40, 60 and so on, and at the last row. With 46 rows
                ' (iRowMAX = 45), rows 0–20, 21–40 and 41–45 go in three calls. If a row throws
                ' before its send point, the unsent rows stay in the dataset until the next send.
                If (i <> 0 And i Mod 20 = 0) Or (i = iRowMAX) Then
                    Call SendToSite(dsWDS_TORTEDEX, i)
                    dsWDS_TORTEDEX.Clear()
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Next
        Try
            ' If the loop already sent and cleared the last batch, GetChanges returns Nothing here
            ' and no service call is made.
            Call SendToSite(dsWDS_TORTEDEX, iRowMAX)
            dsWDS_TORTEDEX.Clear()
        Catch ex As Exception
            MsgBox(ex.Message)
            ProgressBar1.Value = 0
            Exit Sub
        End Try
        ProgressBar1.Value = 0
        MsgBox("Импорт Завершён")
    End Sub
    Private Sub SendToSite(ByVal dsWDS_TORTEDEX As DalreTroService.WDS_TORTEDEX, ByVal i As Integer)
        Dim sError As String = Nothing
        If Not dsWDS_TORTEDEX.GetChanges Is Nothing Then
            Dim dtAdd As Boolean = False
            ' The whole pending set of added uchet_info and kadrvac rows goes in one call. Any
            ' error text comes back through sError and is only shown, not raised.
            obj_Shared.oService.UpdateUchetModRes(dsWDS_TORTEDEX.GetChanges, dtAdd, sError)
            ProgressBar1.Value = i
        End If
        If sError <> Nothing Then
            MsgBox(sError)
        End If
    End Sub
    Private Function AddTAOVacancy(ByVal dsWDS_TORTEDEX As DalreTroService.WDS_TORTEDEX, ByVal oRow As DataRow, ByVal dtCL_VAO_VAK As DS_CL.CL_VAO_VAKDataTable, ByVal dtCLCZ As DS_CL.clczDataTable) As Boolean
        ' The code is read with a point, as CLOKED writes it, whatever the regional settings; a number
        ' cell keeps no leading zero, so 1.11 is read as 01.11.
        Dim sCod As String = If(TypeOf oRow.Item(SPHERE_0_CODE) Is Double, CDbl(oRow.Item(SPHERE_0_CODE)).ToString("00.###", Globalization.CultureInfo.InvariantCulture), NzStr(oRow.Item(SPHERE_0_CODE)))
        ' A row is imported only if its code is numeric, so text rows and empty rows are skipped.
        If Not Double.TryParse(sCod, Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture, Nothing) Then
            Exit Function
        End If

        Dim taSaveKADRVAC As DalreTroService.WDS_TORTEDEX.kadrvacRow
        Dim taSaveUchet_Info As DalreTroService.WDS_TORTEDEX.uchet_infoRow

        taSaveUchet_Info = dsWDS_TORTEDEX.uchet_info.NewRow()
        taSaveUchet_Info.LINE_VER = 0
        With taSaveUchet_Info
            ' rnn is the upper-cased MD5 of all eight cells joined together, so two rows with the
            ' same cells get the same rnn.
            .rnn = UCase(MD5(NzStr(oRow.Item(0)) & NzStr(oRow.Item(1)) & NzStr(oRow.Item(2)) & NzStr(oRow.Item(3)) & NzStr(oRow.Item(4)) & NzStr(oRow.Item(5)) & NzStr(oRow.Item(6)) & NzStr(oRow.Item(7))))
            .datebeg = Now
            .dateiz = .datebeg
            .uid = obj_Shared.DefaultSettings_UID
            .fairgrounds = 0
            .fl_visible = 0
            .pou_type = 3
        End With

        If Not IsEmptyString(NzStr(oRow.Item(SPHERE_4_TEL))) Then
            ' Numbers may be separated by ";" or ",". They fill phonek up to 60 characters and
            ' then mobilk, and a number that fits in neither is dropped. For example, "111-11-11;
            ' 222-22-22" gives phonek "111-11-11,222-22-22".
            Dim arr() As String = Split(Replace(oRow.Item(SPHERE_4_TEL), ";", ","), ",")
            For Each sTel As String In arr
                sTel = Trim(sTel)
                If taSaveUchet_Info.IsphonekNull Then
                    taSaveUchet_Info.phonek = Microsoft.VisualBasic.Left(sTel, 60)
                ElseIf Len(taSaveUchet_Info.phonek & "," & sTel) <= 60 Then
                    taSaveUchet_Info.phonek &= "," & sTel
                ElseIf taSaveUchet_Info.IsmobilkNull Then
                    taSaveUchet_Info.mobilk = Microsoft.VisualBasic.Left(sTel, 60)
                ElseIf Len(taSaveUchet_Info.mobilk & "," & sTel) <= 60 Then
                    taSaveUchet_Info.mobilk &= "," & sTel
                End If
            Next
        End If
        If Not IsEmptyString(NzStr(oRow.Item(SPHERE_5_EMAIL))) Then
            ' Addresses are lower-cased and joined into emailk only. Once adding one would pass 60
            ' characters, that address is dropped.
            Dim arrEmail() As String = Split(Replace(oRow.Item(SPHERE_5_EMAIL), ";", ","), ",")
            For Each sEmail As String In arrEmail
                sEmail = Trim(sEmail)
                If taSaveUchet_Info.IsemailkNull Then
                    taSaveUchet_Info.emailk = Microsoft.VisualBasic.Left(LCase(sEmail), 60)
                ElseIf Len(taSaveUchet_Info.emailk & "," & LCase(sEmail)) <= 60 Then
                    taSaveUchet_Info.emailk &= "," & LCase(sEmail)
                End If
            Next
        End If

        taSaveUchet_Info.gorod = "10100"
        If taSaveUchet_Info.IsgorodNull Then GoTo L_EXIT

        taSaveKADRVAC = dsWDS_TORTEDEX.kadrvac.NewRow()
        taSaveKADRVAC.LINE_VER = 0
        ' Copying NPP from the new uchet_info row is what ties the vacancy to its contact row in
        ' the batch.
        taSaveKADRVAC.NPP = taSaveUchet_Info.NPP

        If Not IsEmptyString(NzStr(oRow.Item(SPHERE_2_UTPROF))) Then taSaveKADRVAC.utprof = Microsoft.VisualBasic.Left(oRow.Item(SPHERE_2_UTPROF), 255)
        If Not IsEmptyString(NzStr(oRow.Item(SPHERE_3_TREBOV))) Then taSaveKADRVAC.treb_kval = oRow.Item(SPHERE_3_TREBOV)
        ' Val reads the leading number and skips blanks, so "150 000 тг" gives 150000 and text
        ' with no leading digits gives 0.
        If Not IsEmptyString(NzStr(oRow.Item(SPHERE_6_ZPT_OT))) Then taSaveKADRVAC.oplatafrom = Val(oRow.Item(SPHERE_6_ZPT_OT))
        If Not IsEmptyString(NzStr(oRow.Item(SPHERE_7_ZPT_DO))) Then taSaveKADRVAC.oplatato = Val(oRow.Item(SPHERE_7_ZPT_DO))
        taSaveKADRVAC.date_add = Now
        taSaveKADRVAC.DATEIZ = taSaveKADRVAC.date_add
        taSaveKADRVAC.kolvak = 1
        taSaveKADRVAC.uid = obj_Shared.DefaultSettings_UID

        ' The N codes give 7, 14 or 21 days and the M codes 1, 2, 3 or 6 months. Adding a month to 31
        ' January gives the last day of February. An unknown code shows a message for each row and
        ' skips that row.
        Select Case CStr(cmbPeriod.SelectedValue)
            Case "00000$911N"
                taSaveKADRVAC.date_end = DateAdd(DateInterval.Day, 7, taSaveKADRVAC.date_add)
            Case "00000$912N"
                taSaveKADRVAC.date_end = DateAdd(DateInterval.Day, 14, taSaveKADRVAC.date_add)
            Case "00000$913N"
                taSaveKADRVAC.date_end = DateAdd(DateInterval.Day, 21, taSaveKADRVAC.date_add)
            Case "00000$911M"
                taSaveKADRVAC.date_end = DateAdd(DateInterval.Month, 1, taSaveKADRVAC.date_add)
            Case "00000$912M"
                taSaveKADRVAC.date_end = DateAdd(DateInterval.Month, 2, taSaveKADRVAC.date_add)
            Case "00000$913M"
                taSaveKADRVAC.date_end = DateAdd(DateInterval.Month, 3, taSaveKADRVAC.date_add)
            Case "00000$916M"
                taSaveKADRVAC.date_end = DateAdd(DateInterval.Month, 6, taSaveKADRVAC.date_add)
            Case Else
                MsgBox("ошибочный интервал")
                GoTo L_EXIT
        End Select

        ' The code is looked up only after both rows are filled, so a code that can't be mapped
        ' discards the whole row.
        Dim sCodOKED As String = CheckTAOCode(sCod, taSaveUchet_Info.gorod)
        If sCodOKED = Nothing Then GoTo L_EXIT

        taSaveKADRVAC.codprof = sCodOKED
        taSaveUchet_Info.namekr = "Вакансия опубликована в СМИ ""Трудоустройство и Обучение"""
        taSaveUchet_Info.namepol = taSaveUchet_Info.namekr
        taSaveUchet_Info.istochpol = taSaveUchet_Info.namepol
        taSaveUchet_Info.istochkr = taSaveUchet_Info.namekr
        taSaveUchet_Info._region = taSaveUchet_Info.gorod
        taSaveUchet_Info.avatar = "toa.jpg"

        ' Rows are attached only here. Every earlier exit leaves both new rows detached, so
        ' nothing from that sheet row is sent, and the function returns False.
        dsWDS_TORTEDEX.uchet_info.Adduchet_infoRow(taSaveUchet_Info)
        dsWDS_TORTEDEX.kadrvac.AddkadrvacRow(taSaveKADRVAC)

        AddTAOVacancy = True
        Exit Function
L_EXIT:
    End Function
    ''' <summary>
    ''' Spaces and commas are removed and letters upper-cased before the lookup. For example, "01.
    ''' 11" becomes "01.11".
    ''' </summary>
    Private Function CheckTAOCode(ByVal sCod As String, ByVal sCODUOZ As String) As String
        Dim sCodOKED As String = Nothing
        sCod = Replace(sCod, " ", "")
        sCod = UCase(Replace(sCod, ",", ""))
        Try
            ' When no entry matches, the lookup gives no row and reading CodOKED throws. The catch
            ' shows the code and region and leaves the result as Nothing, which the caller treats
            ' as a skip.
            sCodOKED = obj_Shared.CL_OKED.FindByCodOKED(sCod).CodOKED
        Catch ex As Exception
            MsgBox("Не могу перекодировать код рубрики " & sCod & " из газеты Газета Трудоустройство и Обучение: Регион." & sCODUOZ)
        End Try
        CheckTAOCode = sCodOKED
    End Function

#End Region

End Class
