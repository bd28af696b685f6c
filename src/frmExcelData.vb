' Imports an Excel 97-2003 workbook with the sheets "Заставка", "Организация", "Вакансии" and
' "Резюме" into the database through obj_Shared.oService. cmdOpen_Click picks the file and stores
' its folder in the S_DIR_EXCEL_DATA setting. cmdImportData_Click checks the inputs and calls
' InputExcelData. InputExcelData first computes a CRC32 over three sheets with CRCExcelData and
' WriteSheet, then checks the form version, the stored checksum and duplicate enterprises. It then
' creates or updates the uchet_info and modresreg rows, replaces the kadrvac and tabresume rows
' for the sheet dates, and sends everything in one UpdateUchetModRes call. The period chosen in
' cmbPeriod, filled on form load, must be selected because the row-update functions derive end
' dates from its value.
Imports Microsoft.Office.Interop.Excel

Public Class frmExcelData


    ''' <summary>
    ''' First sheet row scanned for professions on the "Вакансии" and "Резюме" sheets; the loops
    ''' also stop at the first empty column-B cell, so at most 401 rows (5 to 405) are read.
    ''' </summary>
    Const I_FIRSTPROF_ROW As Integer = 5 ' начальная строка с профессиями на листе
    Const I_LASTPROF_ROW As Integer = 405 ' конечная строка с профессиями на листе
    ''' <summary>
    ''' Setting key used with Utils.RegSetting to remember the folder of the last file chosen; it is
    ''' written only after a successful pick in cmdOpen_Click.
    ''' </summary>
    Const S_DIR_EXCEL_DATA = "S_DIR_EXCEL_DATA" 'настройка пути к файлу набором данных 

    ''' <summary>
    ''' Chooses the dialog's start folder in order of preference: the folder of the file already in
    ''' the text box if that file exists, else the saved folder if it is set and exists, else My
    ''' Documents. For example, with a saved folder that was deleted, the dialog opens in My
    ''' Documents even if the text box has a path.
    ''' </summary>
    Private Sub cmdOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpen.Click

        Dim fo As System.Windows.Forms.OpenFileDialog = New OpenFileDialog
        Dim sPath As String

        If Not Utils.IsEmptyString(Utils.RegSetting(S_DIR_EXCEL_DATA, Nothing)) Then
            ' проверим существование папки
            If Utils.DirExists(Utils.RegSetting(S_DIR_EXCEL_DATA, Nothing)) Then
                'Проверим существование файла в данной папке
                If Not Utils.IsEmptyString(txtStatDataPath.Text) Then

                    If Utils.FileExists(txtStatDataPath.Text) Then
                        fo.InitialDirectory = Utils.GetDirFromPath(txtStatDataPath.Text)
                    Else
                        fo.InitialDirectory = Utils.RegSetting(S_DIR_EXCEL_DATA, Nothing)
                    End If

                Else
                    fo.InitialDirectory = Utils.RegSetting(S_DIR_EXCEL_DATA, Nothing)
                End If


            Else
                fo.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            End If
        Else
            fo.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        End If

        ' Only .xls files are offered, which matches the Jet 4.0 / "Excel 8.0" OLE DB connection
        ' that InputExcelData uses to read the clcz range.
        fo.Filter = "Книга Microsoft Excel 97-2003|*.xls"

        If fo.ShowDialog(Me) <> System.Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        sPath = fo.FileName

        ' The chosen path is checked again; on success both the text box and the saved folder are
        ' updated, so the next dialog starts where this one ended.
        If Utils.FileExists(sPath) Then

            txtStatDataPath.Text = sPath
            Utils.RegSetting(S_DIR_EXCEL_DATA, Nothing) = Utils.GetDirFromPath(txtStatDataPath.Text)
        Else
            ' Messages go through Utils.MsgBoxRK with a Russian and a Kazakh text.
            Utils.MsgBoxRK("Файл не найден", "Файл табылған жоқ", MsgBoxStyle.OkOnly, Nothing, Nothing)
        End If

    End Sub

    ''' <summary>
    ''' Runs the import only after four gates: a path is given, a storage period is selected, the
    ''' user confirms, and the file exists. The period check matters because UpdatekadrvacRow and
    ''' UpdatetabresumeRow read cmbPeriod.SelectedValue and give up on an unknown value.
    ''' </summary>
    Private Sub cmdImportData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImportData.Click

        If Utils.IsEmptyString(txtStatDataPath.Text) Then
            Utils.MsgBoxRK("Укажите файл Excel.", "Excel файлын көрсетіңіз", MsgBoxStyle.OkOnly, Nothing, Nothing)
            Exit Sub
        End If

        If cmbPeriod.SelectedIndex = -1 Then
            MsgBox("Выберите период хранения")
            Exit Sub
        End If


        ' The import writes to the database, so the user must answer Yes; any other answer leaves
        ' everything untouched.
        If Utils.MsgBoxRK("Импортировать данные в локальную БД ?", "Жергілікті ДҚ деректер импорталсын ба?", vbQuestion + MsgBoxStyle.YesNo, "Импорт данных", "Деректерді импорттау") <> MsgBoxResult.Yes Then Exit Sub

        If Utils.FileExists(txtStatDataPath.Text) Then
            InputExcelData(txtStatDataPath.Text)
        Else
            Utils.MsgBoxRK("Файл не найден", "Файл табылған жоқ", MsgBoxStyle.OkOnly, Nothing, Nothing)
        End If

    End Sub

    ''' <summary>
    ''' Works in two phases. The first Try validates: any failure jumps to ExitSub, which closes the
    ''' workbook and returns. Only when the modresreg duplicate check passes does Exit Try skip the
    ''' label and fall into the second Try, which builds the rows and sends them. The workbook is
    ''' opened twice: once inside CRCExcelData and once here.
    ''' </summary>
    Private Sub InputExcelData(ByVal sDataPath As String)
        Dim dtCLCZ As System.Data.DataTable
        Dim xlApp As Microsoft.Office.Interop.Excel.Application = Nothing
        Dim xlBook As Workbook = Nothing
        Dim xlSheet As Worksheet
        Dim oPodrazdAndManagersView As DalreTroService.WDS_TORTEDEX.modresregDataTable
        Dim oKARTORGView As DalreTroService.WDS_TORTEDEX.uchet_infoDataTable
        Dim oSQL As String
        Dim sError As String
        Dim sKartorgRNN As String

        Try

            ' The checksum is computed from the file on disk before the workbook is reopened here;
            ' the text box value is later compared with the checksum stored in the sheet.
            txtCheckSum.Text = CRCExcelData(sDataPath)

            ' Lets the form repaint the new checksum before the slow Excel calls below.
            System.Windows.Forms.Application.DoEvents()

            ' Reuses a running Excel if there is one, otherwise starts a new one; see
            ' OpenExcelInstance.
            xlApp = OpenExcelInstance()
            xlBook = xlApp.Workbooks.Open(sDataPath)

            ' Indexing Sheets by a missing name throws, so the missing-sheet case is caught here
            ' and reported instead of reaching the outer handler.
            Try
                xlSheet = xlApp.ActiveWorkbook.Sheets("Заставка")
            Catch ex As Exception
                MsgBox("В Excel форме невозможно обратится к листу 'Заставка', возможно она была удалена. Необходимо импортировать лист 'Заставка' из образцовой формы Excel.")
                GoTo ExitSub
            End Try

            ' On "Заставка", F10 holds the form version; non-numeric text and numbers below 1.0
            ' are both refused. For example "0.9" stops the import and "1.02" passes.
            If Not IsNumeric(xlSheet.Range("F10").Value) Then
                Utils.MsgBoxRK("Импорт в локальную БД не возможен.Версия электронной формы заявления меньше 1.00. " + vbCrLf + "Необходимо повторно заполнить электронную форму заявления, с использованием нового справочника профессий.", "Жергілікті ДҚ  импортау мүмкін емес. Электрондық өтінім нысан версиясы 1.00 төмен." + vbCrLf + "Жаңа мамандық анықтамасын қолдана электрондық өтінім нысанын қайтадан толтыру керек", MsgBoxStyle.OkOnly, Nothing, Nothing)
                GoTo ExitSub
            End If

            Dim snum As Decimal = CDec(xlSheet.Range("F10").Value)
            If snum < 1.0 Then
                Utils.MsgBoxRK("Импорт в локальную БД не возможен.Версия электронной формы заявления меньше 1.00. " + vbCrLf + "Необходимо повторно заполнить электронную форму заявления, с использованием нового справочника профессий.", "Жергілікті ДҚ  импортау мүмкін емес. Электрондық өтінім нысан версиясы 1.00 төмен." + vbCrLf + "Жаңа мамандық анықтамасын қолдана электрондық өтінім нысанын қайтадан толтыру керек", MsgBoxStyle.OkOnly, Nothing, Nothing)
                GoTo ExitSub
            End If

            ' Shows the enterprise identifier, name and report dates on the form before any checks
            ' that may stop the import.
            KartorgINFO(xlApp)

            ' Reads the "clcz" range through OLE DB; HDR=YES takes the first row as column names
            ' and IMEX=1 reads mixed columns as text. GetCLCZCod later maps the city name in F4 to
            ' its COD from this table.
            dtCLCZ = Utils.LoadExcelTable(sDataPath, "clcz", "Microsoft.Jet.OLEDB.4.0", "Excel 8.0;IMEX=1;HDR=YES;")

            xlSheet = xlApp.ActiveWorkbook.Sheets("Организация")

            ' F28 on "Организация" holds a colon-separated text whose field number 2 must equal
            ' the computed checksum, ignoring surrounding spaces. WriteSheet stops this sheet at
            ' row 27, so this cell is not part of the checksum it is checked against.
            Dim sKartorgSum As String = xlSheet.Range("F28").Value
            Const s_SEPARATOR As String = ":"
            Const I_RNN_PLACE_NUM As Integer = 2
            If Trim(Utils.Token(sKartorgSum, s_SEPARATOR, I_RNN_PLACE_NUM)) <> Trim(txtCheckSum.Text) Then
                Utils.MsgBoxRK("Импорт в локальную БД не возможен.Контрольная сумма в форме Excel не совпадает с расчётной контрольной суммой. " + vbCrLf + "Необходимо повторно выполнить расчёт контрольной суммы непосредственно в форме Excel.", "Жергілікті ДҚ  импортау мүмкін емес. Excel нысандағы бақылау сомасы есептік бақылау сомасымен сәйкес келмейді" + vbCrLf + "Excel нысанына тікелей есептік бақылау сомасын қайтадан орындау керек.", MsgBoxStyle.OkOnly, Nothing, Nothing)
                GoTo ExitSub
            End If

            ' D8 is the enterprise identifier (called БИН in the messages); it is matched against
            ' rnn in uchet_info and LOGIN in modresreg.
            sKartorgRNN = xlSheet.Range("D8").Value

            ' Backslashes and single quotes in the identifier are doubled before it is placed in
            ' the SQL text; the search is limited to pou_type 2 and the current region code.
            oSQL = "SELECT uchet_info.* FROM uchet_info WHERE rnn = '" & Replace(Replace(sKartorgRNN, "\", "\\"), "'", "''") & "' AND (pou_type = 2) AND region = '" & obj_Shared.DefaultSettings_CODUOZ & "'"

            oKARTORGView = New DalreTroService.WDS_TORTEDEX.uchet_infoDataTable

            oKARTORGView = obj_Shared.oService.uchet_infoFillFree(oSQL).uchet_info

            ' More than one match stops the import; zero or one is allowed, and zero means a new
            ' enterprise row is created in the second phase.
            If oKARTORGView.Rows.Count > 1 Then
                Utils.MsgBoxRK("В таблице uchet_info для региона " & obj_Shared.DefaultSettings_CODUOZ & " обнаружено несколько записей предприятий с одинаковым БИН " & sKartorgRNN & ". Исправьте БИН или удалите дубликат предприятия.", "Жергілікті ДҚ  кәсіпорынның бірдей " & sKartorgRNN & " СТН бірнеше жазбасы табылды" & vbCrLf & "СТН түзетіңіз немесе кәсіпорынның дубликатын жойыңыз", MsgBoxStyle.OkOnly, Nothing, Nothing)
                GoTo ExitSub
            End If

            'проверяем уникальность организации по рнн
            oSQL = "SELECT modresreg.* FROM modresreg WHERE LOGIN = '" & Replace(Replace(sKartorgRNN, "\", "\\"), "'", "''") & "' AND (PASSWD = 2) AND region = '" & obj_Shared.DefaultSettings_CODUOZ & "'"

            oPodrazdAndManagersView = New DalreTroService.WDS_TORTEDEX.modresregDataTable

            ' modresreg is searched by LOGIN with PASSWD = 2, mirroring the uchet_info search by
            ' rnn with pou_type = 2.
            oPodrazdAndManagersView = obj_Shared.oService.modresregFillFree(oSQL).modresreg

            ' A duplicate shows the message and falls through to ExitSub; the Else is the only
            ' path into the import phase.
            If oPodrazdAndManagersView.Rows.Count > 1 Then
                Utils.MsgBoxRK("В таблице modresreg для региона " & obj_Shared.DefaultSettings_CODUOZ & " обнаружено несколько записей предприятий с одинаковым LOGIN (БИН) " & sKartorgRNN & ". Исправьте LOGIN  (БИН) или удалите дубликат предприятия.", "Жергілікті ДҚ  кәсіпорынның бірдей " & sKartorgRNN & " СТН бірнеше жазбасы табылды" & vbCrLf & "СТН түзетіңіз немесе кәсіпорынның дубликатын жойыңыз", MsgBoxStyle.OkOnly, Nothing, Nothing)
            Else
                Exit Try
            End If

' Target of every GoTo above and of the duplicate-modresreg path. The workbook is looked up by its
' file name and closed without saving.
ExitSub:
            xlApp.Workbooks(Utils.GetFileName(sDataPath)).Close(False)
            Exit Sub

        Catch ex As Exception
            ' Closes the workbook only if Open succeeded; an exception before that leaves xlBook
            ' as Nothing.
            If xlBook IsNot Nothing Then xlBook.Close(False)

            MsgBox(ex.Message)
            Exit Sub
        End Try



        ' Import phase. Any exception here is shown as a message, and Finally closes the workbook
        ' whether the phase ends normally, by Exit Sub, or by an exception.
        Try

            Cursor = Cursors.WaitCursor
            System.Windows.Forms.Application.DoEvents()

            ProgressBar1.Minimum = 0
            ' The bar is advanced once per stage: rows built, vacancies read, resumes read, data
            ' sent. It is reset to 0 on success.
            ProgressBar1.Maximum = 4
            ProgressBar1.PerformStep()

            oKARTORGView = New DalreTroService.WDS_TORTEDEX.uchet_infoDataTable


            xlSheet = xlApp.ActiveWorkbook.Sheets("Организация")

            sKartorgRNN = xlSheet.Range("D8").Value
            ' Same lookup as in the validation phase; its result decides between inserting a new
            ' uchet_info row and updating the existing one.
            oSQL = "SELECT uchet_info.* FROM uchet_info WHERE rnn = '" & Replace(Replace(sKartorgRNN, "\", "\\"), "'", "''") & "' AND (pou_type = 2) AND region = '" & obj_Shared.DefaultSettings_CODUOZ & "'"

            oKARTORGView = obj_Shared.oService.uchet_infoFillFree(oSQL).uchet_info

            ' No stored enterprise: a new row gets its fixed defaults (flags 0, both dates now,
            ' pou_type "2") and is filled from the sheet before being added. It is added as Added,
            ' so ImportRow later carries it as an insert.
            If oKARTORGView.Rows.Count = 0 Then
                Dim oKARTORGRowtr As DalreTroService.WDS_TORTEDEX.uchet_infoRow
                oKARTORGRowtr = CType(oKARTORGView.NewRow, DalreTroService.WDS_TORTEDEX.uchet_infoRow)

                oKARTORGRowtr.LINE_VER = 0
                oKARTORGRowtr.dateiz = Now()
                oKARTORGRowtr.pou_type = "2"
                oKARTORGRowtr.fairgrounds = 0
                oKARTORGRowtr.fl_visible = 0
                oKARTORGRowtr.FL_SEL = 0
                oKARTORGRowtr.datebeg = Now()
                If Not UpdateKARTORGRow(dtCLCZ, xlSheet, oKARTORGRowtr) Then Exit Sub
                oKARTORGView.Adduchet_infoRow(oKARTORGRowtr)
            Else
                ' An existing row is edited in place, so only the columns UpdateKARTORGRow
                ' actually changes mark it Modified.
                If Not UpdateKARTORGRow(dtCLCZ, xlSheet, oKARTORGView(0)) Then Exit Sub
            End If

            oPodrazdAndManagersView = New DalreTroService.WDS_TORTEDEX.modresregDataTable

            oSQL = "SELECT modresreg.* FROM modresreg WHERE LOGIN = '" & Replace(Replace(sKartorgRNN, "\", "\\"), "'", "''") & "' AND (PASSWD = 2) AND region = '" & obj_Shared.DefaultSettings_CODUOZ & "'"

            oPodrazdAndManagersView = obj_Shared.oService.modresregFillFree(oSQL).modresreg

            ' Same insert-or-update choice for modresreg; new rows get PASSWD "2" and
            ' fl_show_sex_age 1 before the sheet values are applied.
            If oPodrazdAndManagersView.Rows.Count = 0 Then
                Dim oPodrazdAndManagersRowtr As DalreTroService.WDS_TORTEDEX.modresregRow

                oPodrazdAndManagersRowtr = CType(oPodrazdAndManagersView.NewRow, DalreTroService.WDS_TORTEDEX.modresregRow)
                oPodrazdAndManagersRowtr.LINE_VER = 0

                oPodrazdAndManagersRowtr.DATEIZ = Now
                oPodrazdAndManagersRowtr.PASSWD = "2"
                oPodrazdAndManagersRowtr.fl_show_sex_age = 1
                oPodrazdAndManagersRowtr.FL_SEL = 0
                oPodrazdAndManagersRowtr.DATEBEG = Now

                If Not UpdatemodresregRow(dtCLCZ, xlSheet, oPodrazdAndManagersRowtr) Then Exit Sub

                oPodrazdAndManagersView.AddmodresregRow(oPodrazdAndManagersRowtr)
            Else
                If Not UpdatemodresregRow(dtCLCZ, xlSheet, oPodrazdAndManagersView(0)) Then Exit Sub
            End If

            ProgressBar1.PerformStep()


            Dim oKadrvacView As DalreTroService.WDS_TORTEDEX.kadrvacDataTable
            Dim oTabResumeView As DalreTroService.WDS_TORTEDEX.tabresumeDataTable
            ' Local staging table holding both sheets' rows, marked VAK or RES in REC_TYPE, before
            ' they are turned into kadrvac or tabresume rows.
            Dim oKOLVAKRESTemp As New DS_TORTEDEX.kolvakresDataTable()

            oKadrvacView = New DalreTroService.WDS_TORTEDEX.kadrvacDataTable
            oTabResumeView = New DalreTroService.WDS_TORTEDEX.tabresumeDataTable


            xlSheet = xlApp.ActiveWorkbook.Sheets("Вакансии")

            ' D1 on "Вакансии" is the report date. When it is empty no vacancy rows are read, and
            ' stored kadrvac rows are neither loaded nor deleted.
            If Not Utils.IsEmptyString(xlSheet.Range("D1").Value) Then
                Dim DATEVAK As Date = CDate(xlSheet.Range("D1").Value)
                ' An enterprise row created in this run has nothing stored yet, so loading
                ' existing vacancies is skipped for it.
                If oKARTORGView(0).RowState <> DataRowState.Added Then
                    ' The date is placed as text and parsed with STR_TO_DATE using
                    ' Utils.dmYDateFormat, so the Date's string form must match that format.
                    oSQL = "SELECT kadrvac.* FROM kadrvac " + _
                         "WHERE (NPP = " & oKARTORGView(0).NPP & ") AND (date_add = STR_TO_DATE('" & DATEVAK & "', " & Utils.dmYDateFormat() & "))"
                    oKadrvacView.Merge(obj_Shared.oService.kadrvacFillFree(oSQL).kadrvac)
                End If


                ' для Вакансии
                For I As Integer = I_FIRSTPROF_ROW To I_LASTPROF_ROW
                    ' Column B holds "code name" text; the first empty cell ends the list.
                    Dim sCODPROF As String = CType(xlSheet.Cells(I, 2), Range).Value

                    If Utils.IsEmptyString(sCODPROF) Then
                        Exit For
                    End If

                    ' Column C goes to PRIM and column D to KOLVAK. CODPROF is the first
                    ' space-separated token, so "123456 Повар" gives code "123456", while
                    ' PROF_NAME keeps the whole text.
                    Dim row As DS_TORTEDEX.kolvakresRow = CType(oKOLVAKRESTemp.NewRow, DS_TORTEDEX.kolvakresRow)

                    row.NPP = oKARTORGView(0).NPP
                    row.REC_TYPE = enREC_TYPE.VAK 'вакансии
                    row.PRIM = CType(xlSheet.Cells(I, 3), Range).Value
                    row.KOLVAK = CType(xlSheet.Cells(I, 4), Range).Value
                    row.DATE_SVED = DATEVAK
                    row.CODPROF = Utils.Token(sCODPROF, " ", 1)
                    row.PROF_NAME = sCODPROF
                    row.DATEIZ = Now
                    oKOLVAKRESTemp.AddkolvakresRow(row)
                Next
            End If
            ProgressBar1.PerformStep()

            xlSheet = xlApp.ActiveWorkbook.Sheets("Резюме")
            ' D1 on "Резюме" plays the same role for resumes as D1 on "Вакансии" does for
            ' vacancies.
            If Not Utils.IsEmptyString(xlSheet.Range("D1").Value) Then
                Dim DATERES As Date = CDate(xlSheet.Range("D1").Value)
                ' Resumes are linked to the modresreg row: CODREG is its NPP, and the table is
                ' read as resume under the alias tabresume.
                If oPodrazdAndManagersView(0).RowState <> DataRowState.Added Then
                    oSQL = "SELECT tabresume.* FROM resume as tabresume " + _
                       "WHERE (CODREG = " & oPodrazdAndManagersView(0).NPP & ") AND (DATEBEG = STR_TO_DATE('" & DATERES & "', " & Utils.dmYDateFormat() & "))"

                    oTabResumeView.Merge(obj_Shared.oService.tabresumeFillFree(oSQL).tabresume)
                End If


                ' Same column layout as the vacancy loop, with column D going to KOLRES instead of
                ' KOLVAK.
                For I As Integer = I_FIRSTPROF_ROW To I_LASTPROF_ROW
                    Dim sCODPROF As String = CType(xlSheet.Cells(I, 2), Range).Value

                    If Utils.IsEmptyString(sCODPROF) Then
                        Exit For
                    End If

                    Dim oRow As DS_TORTEDEX.kolvakresRow = CType(oKOLVAKRESTemp.NewRow, DS_TORTEDEX.kolvakresRow)
                    oRow.NPP = oPodrazdAndManagersView(0).NPP
                    oRow.REC_TYPE = enREC_TYPE.RES 'резюме

                    oRow.PRIM = CType(xlSheet.Cells(I, 3), Range).Value
                    oRow.KOLRES = CType(xlSheet.Cells(I, 4), Range).Value
                    oRow.DATE_SVED = DATERES
                    oRow.CODPROF = Utils.Token(sCODPROF, " ", 1)
                    oRow.PROF_NAME = sCODPROF
                    oRow.DATEIZ = Now
                    oKOLVAKRESTemp.AddkolvakresRow(oRow)
                Next
            End If


            ProgressBar1.PerformStep()

            ' Every loaded kadrvac row for the date is deleted, so the sheet replaces the stored
            ' list rather than merging into it. The loop runs over a copy so rows are not deleted
            ' from the table being enumerated; the deletions reach the server through GetChanges.
            For Each oRow As DalreTroService.WDS_TORTEDEX.kadrvacRow In CType(oKadrvacView.Copy(), DalreTroService.WDS_TORTEDEX.kadrvacDataTable)
                oKadrvacView.FindByidvacansy(oRow.idvacansy).Delete()
            Next

            ' Same replacement for stored resumes, found by their NPP key.
            For Each oRow As DalreTroService.WDS_TORTEDEX.tabresumeRow In CType(oTabResumeView.Copy(), DalreTroService.WDS_TORTEDEX.tabresumeDataTable)
                oTabResumeView.FindByNPP(oRow.NPP).Delete()
            Next

            ' Each staged row becomes a brand-new kadrvac or tabresume row; any REC_TYPE other
            ' than VAK goes to the resume branch.
            For Each oRow As DS_TORTEDEX.kolvakresRow In oKOLVAKRESTemp

                If oRow.REC_TYPE = enREC_TYPE.VAK Then
                    'Вакансии
                    Dim oKadrvacRowtr As DalreTroService.WDS_TORTEDEX.kadrvacRow
                    oKadrvacRowtr = CType(oKadrvacView.NewRow, DalreTroService.WDS_TORTEDEX.kadrvacRow)
                    oKadrvacRowtr.LINE_VER = 0

                    oKadrvacRowtr.DATEIZ = Now
                    oKadrvacRowtr.uid = obj_Shared.DefaultSettings_UID

                    ' A False result, given for an unknown storage period, stops the import before
                    ' anything is sent.
                    If Not UpdatekadrvacRow(oKadrvacRowtr, oRow) Then Exit Sub

                    oKadrvacView.AddkadrvacRow(oKadrvacRowtr)
                Else
                    'Резюме
                    Dim oTabResumeRowtr As DalreTroService.WDS_TORTEDEX.tabresumeRow
                    oTabResumeRowtr = CType(oTabResumeView.NewRow, DalreTroService.WDS_TORTEDEX.tabresumeRow)

                    oTabResumeRowtr.LINE_VER = 0
                    oTabResumeRowtr.DATEIZ = Now
                    oTabResumeRowtr.uid = obj_Shared.DefaultSettings_UID

                    If Not UpdatetabresumeRow(oTabResumeRowtr, oRow) Then Exit Sub

                    oTabResumeView.AddtabresumeRow(oTabResumeRowtr)
                End If
            Next

            ' One dataset carries the enterprise row, the modresreg row and the kadrvac/tabresume
            ' changes, so the service receives all of them in a single call. ImportRow keeps each
            ' row's state, so Added rows become inserts and Modified rows become updates.
            Dim oModifyTortedexDS As New DalreTroService.WDS_TORTEDEX
            oModifyTortedexDS.uchet_info.ImportRow(oKARTORGView(0))
            oModifyTortedexDS.modresreg.ImportRow(oPodrazdAndManagersView(0))


            ' GetChanges returns Nothing when the table has no added, changed or deleted rows, so
            ' merging is skipped then.
            If oKadrvacView.GetChanges IsNot Nothing Then
                oModifyTortedexDS.Merge(oKadrvacView.GetChanges())
            End If
            If oTabResumeView.GetChanges IsNot Nothing Then
                oModifyTortedexDS.Merge(oTabResumeView.GetChanges())
            End If
            sError = Nothing
            ' Success is judged only by a non-Nothing return; on failure sError is what the user
            ' sees.
            Dim bResult As Boolean = obj_Shared.oService.UpdateUchetModRes(oModifyTortedexDS, True, sError) IsNot Nothing


            ProgressBar1.PerformStep()

            ' The sent dataset is no longer needed after the call.
            oModifyTortedexDS.Clear()

            If bResult Then
                Utils.MsgBoxRK("Импорт успешно завершён.", "Импорттау табысты аяқталды", MsgBoxStyle.OkOnly, Nothing, Nothing)
            Else
                MsgBox(sError)
            End If

            Cursor = Cursors.Default
            ProgressBar1.Value = 0

        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
            ' Runs after every exit from the import phase; the workbook is closed without saving,
            ' and the references are dropped.
            xlApp.Workbooks(Utils.GetFileName(sDataPath)).Close(False)
            xlSheet = Nothing
            xlApp = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Fills the display fields from "Организация" D8 and D6, and the vacancy and resume dates from
    ''' D1 of their sheets only when those cells are not empty, so older text stays otherwise.
    ''' Nothing is validated here.
    ''' </summary>
    Private Sub KartorgINFO(ByVal xlApp As Microsoft.Office.Interop.Excel.Application)
        Dim xlSheet As Worksheet
        xlSheet = xlApp.ActiveWorkbook.Sheets("Организация")
        txtRNN.Text = xlSheet.Range("D8").Value
        txtNAME_KR.Text = xlSheet.Range("D6").Value

        'Vakansii D1 - DATEVAK
        xlSheet = xlApp.ActiveWorkbook.Sheets("Вакансии")
        If Not Utils.IsEmptyString(xlSheet.Range("D1").Value) Then txtDATEVAK.Text = xlSheet.Range("D1").Value

        'Rezume D1 - DATERES
        xlSheet = xlApp.ActiveWorkbook.Sheets("Резюме")
        If Not Utils.IsEmptyString(xlSheet.Range("D1").Value) Then txtDATERES.Text = xlSheet.Range("D1").Value

    End Sub

    ' Вакансии
    Private Function UpdatekadrvacRow(ByVal oRowkadrvac As DalreTroService.WDS_TORTEDEX.kadrvacRow, ByVal oRowKOLVAKRESTemp As DS_TORTEDEX.kolvakresRow) As Boolean

        ' A row counts as new when it has no Current version, as for a row from NewRow that is not
        ' yet added; then every column is written. In this file both callers pass such fresh rows;
        ' the per-column comparisons apply only to rows already in a table.
        Dim bNewRow As Boolean = Not oRowkadrvac.HasVersion(DataRowVersion.Current)
        If bNewRow OrElse CInt(oRowkadrvac("uid", DataRowVersion.Current)) <> obj_Shared.DefaultSettings_UID Then
            oRowkadrvac.uid = obj_Shared.DefaultSettings_UID
        End If

        If bNewRow OrElse oRowkadrvac("NPP", DataRowVersion.Current).ToString <> oRowKOLVAKRESTemp("NPP", DataRowVersion.Current).ToString Then
            oRowkadrvac.NPP = oRowKOLVAKRESTemp.NPP
        End If

        If bNewRow OrElse oRowkadrvac("date_add", DataRowVersion.Current).ToString <> oRowKOLVAKRESTemp("DATE_SVED", DataRowVersion.Current).ToString Then
            oRowkadrvac.date_add = oRowKOLVAKRESTemp.DATE_SVED
        End If
        If bNewRow OrElse oRowkadrvac("KOLVAK", DataRowVersion.Current).ToString <> oRowKOLVAKRESTemp("KOLVAK", DataRowVersion.Current).ToString Then
            ' An empty quantity cell leaves kolvak unset instead of writing a null.
            If Not oRowKOLVAKRESTemp.IsKOLVAKNull Then oRowkadrvac.kolvak = oRowKOLVAKRESTemp.KOLVAK
        End If

        If bNewRow OrElse oRowkadrvac("CODPROF", DataRowVersion.Current).ToString <> oRowKOLVAKRESTemp("CODPROF", DataRowVersion.Current).ToString Then
            oRowkadrvac.codprof = oRowKOLVAKRESTemp.CODPROF
        End If

        Dim nDate_End As Date

        ' The end date is the report date plus the period picked in cmbPeriod. Month steps use
        ' DateAdd, which clamps to the month's end, so 31 January plus "1 месяц" gives the last
        ' day of February. An unknown code returns False without setting date_end.
        Select Case CStr(cmbPeriod.SelectedValue)
            Case "00000$911N" ' 1 неделя
                nDate_End = DateAdd(DateInterval.Day, 7, oRowKOLVAKRESTemp.DATE_SVED)
            Case "00000$912N" ' 2 недели
                nDate_End = DateAdd(DateInterval.Day, 14, oRowKOLVAKRESTemp.DATE_SVED)
            Case "00000$913N" ' 3 недели
                nDate_End = DateAdd(DateInterval.Day, 21, oRowKOLVAKRESTemp.DATE_SVED)
            Case "00000$911M" ' 1 месяц
                nDate_End = DateAdd(DateInterval.Month, 1, oRowKOLVAKRESTemp.DATE_SVED)
            Case "00000$912M" ' 2 месяц
                nDate_End = DateAdd(DateInterval.Month, 2, oRowKOLVAKRESTemp.DATE_SVED)
            Case Else
                MsgBox("ошибочный интервал")
                Exit Function
        End Select

        If bNewRow OrElse oRowkadrvac("date_end", DataRowVersion.Current).ToString <> nDate_End.ToString Then
            oRowkadrvac.date_end = nDate_End
        End If

        If bNewRow OrElse oRowkadrvac("utprof", DataRowVersion.Current).ToString <> oRowKOLVAKRESTemp("PRIM", DataRowVersion.Current).ToString Then
            If Not oRowKOLVAKRESTemp.IsPRIMNull Then oRowkadrvac.utprof = oRowKOLVAKRESTemp.PRIM
        End If

        ' One Now() value is taken so the comparison and the assignment use the same moment.
        Dim oNow As Date = Now()
        If bNewRow OrElse oRowkadrvac.DATEIZ <> oNow Then
            oRowkadrvac.DATEIZ = oNow
        End If

        Return True

    End Function

    ''' <summary>
    ''' Mirrors UpdatekadrvacRow for resumes: NPP goes to CODREG, DATE_SVED to DATEBEG, CODPROF to
    ''' COD, PRIM to UTPROF and KOLRES to kolres, with the same new-row test.
    ''' </summary>
    Private Function UpdatetabresumeRow(ByVal oRowtabresume As DalreTroService.WDS_TORTEDEX.tabresumeRow, ByVal oRowKOLVAKRESTemp As DS_TORTEDEX.kolvakresRow) As Boolean

        Dim bNewRow As Boolean = Not oRowtabresume.HasVersion(DataRowVersion.Current)

        If bNewRow OrElse CInt(oRowtabresume("uid", DataRowVersion.Current)) <> obj_Shared.DefaultSettings_UID Then
            oRowtabresume.uid = obj_Shared.DefaultSettings_UID
        End If

        If bNewRow OrElse oRowtabresume("CODREG", DataRowVersion.Current).ToString <> oRowKOLVAKRESTemp("NPP", DataRowVersion.Current).ToString Then
            oRowtabresume.CODREG = oRowKOLVAKRESTemp.NPP
        End If

        If bNewRow OrElse oRowtabresume("DATEBEG", DataRowVersion.Current).ToString <> oRowKOLVAKRESTemp("DATE_SVED", DataRowVersion.Current).ToString Then
            oRowtabresume.DATEBEG = oRowKOLVAKRESTemp.DATE_SVED
        End If
        If bNewRow OrElse oRowtabresume("kolres", DataRowVersion.Current).ToString <> oRowKOLVAKRESTemp("KOLRES", DataRowVersion.Current).ToString Then
            If Not oRowKOLVAKRESTemp.IsKOLRESNull Then oRowtabresume.kolres = oRowKOLVAKRESTemp.KOLRES
        End If


        If bNewRow OrElse oRowtabresume("COD", DataRowVersion.Current).ToString <> oRowKOLVAKRESTemp("CODPROF", DataRowVersion.Current).ToString Then
            oRowtabresume.COD = oRowKOLVAKRESTemp.CODPROF
        End If

        Dim nDate_End As Date

        ' The same period table as in UpdatekadrvacRow; a change to the periods must be made in
        ' both places.
        Select Case CStr(cmbPeriod.SelectedValue)
            Case "00000$911N" ' 1 неделя
                nDate_End = DateAdd(DateInterval.Day, 7, oRowKOLVAKRESTemp.DATE_SVED)
            Case "00000$912N" ' 2 недели
                nDate_End = DateAdd(DateInterval.Day, 14, oRowKOLVAKRESTemp.DATE_SVED)
            Case "00000$913N" ' 3 недели
                nDate_End = DateAdd(DateInterval.Day, 21, oRowKOLVAKRESTemp.DATE_SVED)
            Case "00000$911M" ' 1 месяц
                nDate_End = DateAdd(DateInterval.Month, 1, oRowKOLVAKRESTemp.DATE_SVED)
            Case "00000$912M" ' 2 месяц
                nDate_End = DateAdd(DateInterval.Month, 2, oRowKOLVAKRESTemp.DATE_SVED)
            Case Else
                MsgBox("ошибочный интервал")
                Exit Function
        End Select

        If bNewRow OrElse oRowtabresume("DATEEND", DataRowVersion.Current).ToString <> nDate_End.ToString Then
            oRowtabresume.DATEEND = nDate_End
        End If

        If bNewRow OrElse oRowtabresume("UTPROF", DataRowVersion.Current).ToString <> oRowKOLVAKRESTemp("PRIM", DataRowVersion.Current).ToString Then
            If Not oRowKOLVAKRESTemp.IsPRIMNull Then oRowtabresume.UTPROF = oRowKOLVAKRESTemp.PRIM
        End If

        Dim oNow As Date = Now()
        If bNewRow OrElse oRowtabresume.DATEIZ <> oNow Then
            oRowtabresume.DATEIZ = oNow
        End If

        Return True

    End Function

    ''' <summary>
    ''' Copies the "Организация" sheet onto a modresreg row between BeginEdit and EndEdit. Each
    ''' column is written only when it is null or differs, so unchanged columns do not make the row
    ''' Modified. Cells checked with IsEmptyString keep the stored value when empty; the others (F4,
    ''' D5, D6, D8, D17) are always taken from the sheet.
    ''' </summary>
    Private Function UpdatemodresregRow(ByVal dtCLCZ As System.Data.DataTable, ByVal oSheet As Worksheet, ByVal omodresregRow As DalreTroService.WDS_TORTEDEX.modresregRow) As Boolean
        omodresregRow.BeginEdit()

        Dim oNow As Date = Now()

        If omodresregRow.IsDATEIZNull OrElse _
         omodresregRow.DATEIZ <> oNow Then
            omodresregRow.DATEIZ = oNow
        End If

        If omodresregRow.IsuidNull OrElse _
           omodresregRow.uid <> obj_Shared.DefaultSettings_UID Then
            omodresregRow.uid = obj_Shared.DefaultSettings_UID
        End If

        If omodresregRow.Is_REGIONNull OrElse _
       omodresregRow._REGION <> obj_Shared.DefaultSettings_CODUOZ Then
            omodresregRow._REGION = obj_Shared.DefaultSettings_CODUOZ
        End If

        ' GetCLCZCod throws when the city name in F4 is not in clcz; the exception ends the import
        ' through the caller's Catch before anything is sent.
        If omodresregRow.IsGORODNull OrElse omodresregRow.GOROD <> GetCLCZCod(dtCLCZ, oSheet.Range("F4").Value) Then
            omodresregRow.GOROD = GetCLCZCod(dtCLCZ, oSheet.Range("F4").Value)
        End If

        If omodresregRow.IsnamepolNull OrElse omodresregRow.namepol <> oSheet.Range("D5").Value Then
            omodresregRow.namepol = oSheet.Range("D5").Value
        End If

        If omodresregRow.IsnamekrNull OrElse omodresregRow.namekr <> oSheet.Range("D6").Value Then
            omodresregRow.namekr = oSheet.Range("D6").Value
        End If

        If omodresregRow.IsLOGINNull OrElse omodresregRow.LOGIN <> oSheet.Range("D8").Value Then
            omodresregRow.LOGIN = oSheet.Range("D8").Value
        End If

        If Not Utils.IsEmptyString(oSheet.Range("D10").Value) Then
            If omodresregRow.IsFAMNull OrElse omodresregRow.FAM <> oSheet.Range("D10").Value Then
                omodresregRow.FAM = oSheet.Range("D10").Value
            End If
        End If


        ' On this sheet F10 is the person's first name, not the version cell F10 of "Заставка".
        If Not Utils.IsEmptyString(oSheet.Range("F10").Value) Then
            If omodresregRow.IsIMNull OrElse omodresregRow.IM <> oSheet.Range("F10").Value Then
                omodresregRow.IM = oSheet.Range("F10").Value
            End If
        End If

        If Not Utils.IsEmptyString(oSheet.Range("G10").Value) Then
            If omodresregRow.IsOTNull OrElse omodresregRow.OT <> oSheet.Range("G10").Value Then
                omodresregRow.OT = oSheet.Range("G10").Value
            End If
        End If

        If Not Utils.IsEmptyString(oSheet.Range("G11").Value) Then
            If omodresregRow.IsMOBILNull OrElse omodresregRow.MOBIL <> oSheet.Range("G11").Value Then
                omodresregRow.MOBIL = oSheet.Range("G11").Value
            End If
        End If

        If omodresregRow.IsADDRESSNull OrElse omodresregRow.ADDRESS <> oSheet.Range("D17").Value Then
            omodresregRow.ADDRESS = oSheet.Range("D17").Value
        End If

        If Not Utils.IsEmptyString(oSheet.Range("D19").Value) Then
            If omodresregRow.IsskypeNull OrElse omodresregRow.skype <> oSheet.Range("D19").Value Then
                omodresregRow.skype = oSheet.Range("D19").Value
            End If
        End If

        If Not Utils.IsEmptyString(oSheet.Range("D20").Value) Then
            If omodresregRow.IsicqNull OrElse omodresregRow.icq <> oSheet.Range("D20").Value Then
                omodresregRow.icq = oSheet.Range("D20").Value
            End If
        End If

        If Not Utils.IsEmptyString(oSheet.Range("D21").Value) Then
            If omodresregRow.IsagentNull OrElse omodresregRow.agent <> oSheet.Range("D21").Value Then
                omodresregRow.agent = oSheet.Range("D21").Value
            End If
        End If

        If Not Utils.IsEmptyString(oSheet.Range("D22").Value) Then
            If omodresregRow.IsEMAILNull OrElse omodresregRow.EMAIL <> oSheet.Range("D22").Value Then
                omodresregRow.EMAIL = oSheet.Range("D22").Value
            End If
        End If

        If Not Utils.IsEmptyString(oSheet.Range("D23").Value) Then
            If omodresregRow.IsadrwwwNull OrElse omodresregRow.adrwww <> oSheet.Range("D23").Value Then
                omodresregRow.adrwww = oSheet.Range("D23").Value
            End If
        End If

        If Not Utils.IsEmptyString(oSheet.Range("G20").Value) Then
            If omodresregRow.IsTELNull OrElse omodresregRow.TEL <> oSheet.Range("G20").Value Then
                omodresregRow.TEL = oSheet.Range("G20").Value
            End If
        End If

        If Not Utils.IsEmptyString(oSheet.Range("G21").Value) Then
            If omodresregRow.IsFAXNull OrElse omodresregRow.FAX <> oSheet.Range("G21").Value Then
                omodresregRow.FAX = oSheet.Range("G21").Value
            End If
        End If


        If Not Utils.IsEmptyString(oSheet.Range("D25").Value) Then
            If omodresregRow.IsdescriptNull OrElse omodresregRow.descript <> oSheet.Range("D25").Value Then
                omodresregRow.descript = oSheet.Range("D25").Value
            End If
        End If

        omodresregRow.EndEdit()

        Return True

    End Function

    ''' <summary>
    ''' Same pattern as UpdatemodresregRow for the uchet_info row, with extra columns: istochpol and
    ''' istochkr copy the full and short names whenever those change, viddejt is forced to a fixed
    ''' code, and outnum is read as an integer.
    ''' </summary>
    Private Function UpdateKARTORGRow(ByVal dtCLCZ As System.Data.DataTable, ByVal oSheet As Worksheet, ByVal oKARTORGRow As DalreTroService.WDS_TORTEDEX.uchet_infoRow) As Boolean
        oKARTORGRow.BeginEdit()

        Dim oNow As Date = Now()
        If oKARTORGRow.IsdateizNull OrElse _
           oKARTORGRow.dateiz <> oNow Then
            oKARTORGRow.dateiz = oNow
        End If

        If oKARTORGRow.IsuidNull OrElse _
           oKARTORGRow.uid <> obj_Shared.DefaultSettings_UID Then
            oKARTORGRow.uid = obj_Shared.DefaultSettings_UID
        End If

        If oKARTORGRow.Is_regionNull OrElse _
           oKARTORGRow._region <> obj_Shared.DefaultSettings_CODUOZ Then
            oKARTORGRow._region = obj_Shared.DefaultSettings_CODUOZ
        End If

        If oKARTORGRow.IsgorodNull OrElse _
           oKARTORGRow.gorod <> GetCLCZCod(dtCLCZ, oSheet.Range("F4").Value) Then
            oKARTORGRow.gorod = GetCLCZCod(dtCLCZ, oSheet.Range("F4").Value)
        End If

        ' The activity code is always set to the fixed value shown, whatever the sheet holds.
        If oKARTORGRow.IsviddejtNull OrElse oKARTORGRow.viddejt <> "78.100" Then
            oKARTORGRow.viddejt = "78.100"
        End If

        If oKARTORGRow.IsnamepolNull OrElse oKARTORGRow.namepol <> oSheet.Range("D5").Value Then
            oKARTORGRow.namepol = oSheet.Range("D5").Value
            oKARTORGRow.istochpol = oKARTORGRow.namepol
        End If

        If oKARTORGRow.IsnamekrNull OrElse oKARTORGRow.namekr <> oSheet.Range("D6").Value Then
            oKARTORGRow.namekr = oSheet.Range("D6").Value
            oKARTORGRow.istochkr = oKARTORGRow.namekr
        End If

        If oKARTORGRow.IsrnnNull OrElse oKARTORGRow.rnn <> oSheet.Range("D8").Value Then
            oKARTORGRow.rnn = oSheet.Range("D8").Value
        End If

        If Not Utils.IsEmptyString(oSheet.Range("D10").Value) Then
            If oKARTORGRow.IsfamilykNull OrElse _
               oKARTORGRow.familyk <> oSheet.Range("D10").Value Then
                oKARTORGRow.familyk = oSheet.Range("D10").Value
            End If
        End If

        If Not Utils.IsEmptyString(oSheet.Range("F10").Value) Then
            If oKARTORGRow.IsnamekNull OrElse _
               oKARTORGRow.namek <> oSheet.Range("F10").Value Then
                oKARTORGRow.namek = oSheet.Range("F10").Value
            End If
        End If

        If Not Utils.IsEmptyString(oSheet.Range("G10").Value) Then
            If oKARTORGRow.IsotchkNull OrElse oKARTORGRow.otchk <> oSheet.Range("G10").Value Then
                oKARTORGRow.otchk = oSheet.Range("G10").Value
            End If
        End If

        If Not Utils.IsEmptyString(oSheet.Range("D11").Value) Then
            If oKARTORGRow.IsoutnumNull OrElse _
               oKARTORGRow.outnum <> CInt(oSheet.Range("D11").Value) Then
                ' CInt throws on non-numeric text in D11, which ends the import through the
                ' caller's Catch.
                oKARTORGRow.outnum = CInt(oSheet.Range("D11").Value)
            End If
        End If


        If Not Utils.IsEmptyString(oSheet.Range("G11").Value) Then
            If oKARTORGRow.IsmobilkNull OrElse _
               oKARTORGRow.mobilk <> oSheet.Range("G11").Value Then
                oKARTORGRow.mobilk = oSheet.Range("G11").Value
            End If
        End If

        If oKARTORGRow.IsaddressNull OrElse _
           oKARTORGRow.address <> oSheet.Range("D17").Value Then
            oKARTORGRow.address = oSheet.Range("D17").Value
        End If

        If Not Utils.IsEmptyString(oSheet.Range("D19").Value) Then
            If oKARTORGRow.IsskypeNull OrElse _
               oKARTORGRow.skype <> oSheet.Range("D19").Value Then
                oKARTORGRow.skype = oSheet.Range("D19").Value
            End If
        End If

        If Not Utils.IsEmptyString(oSheet.Range("D20").Value) Then
            If oKARTORGRow.IsicqNull OrElse _
               oKARTORGRow.icq <> oSheet.Range("D20").Value Then
                oKARTORGRow.icq = oSheet.Range("D20").Value
            End If
        End If

        If Not Utils.IsEmptyString(oSheet.Range("D21").Value) Then
            If oKARTORGRow.IsagentNull OrElse _
               oKARTORGRow.agent <> oSheet.Range("D21").Value Then
                oKARTORGRow.agent = oSheet.Range("D21").Value
            End If
        End If

        If Not Utils.IsEmptyString(oSheet.Range("D22").Value) Then
            If oKARTORGRow.IsemailkNull OrElse _
               oKARTORGRow.emailk <> oSheet.Range("D22").Value Then
                oKARTORGRow.emailk = oSheet.Range("D22").Value
            End If
        End If

        If Not Utils.IsEmptyString(oSheet.Range("D23").Value) Then
            If oKARTORGRow.IsadrwwwNull OrElse _
               oKARTORGRow.adrwww <> oSheet.Range("D23").Value Then
                oKARTORGRow.adrwww = oSheet.Range("D23").Value
            End If
        End If

        If Not Utils.IsEmptyString(oSheet.Range("G20").Value) Then
            If oKARTORGRow.IsphonekNull OrElse _
               oKARTORGRow.phonek <> oSheet.Range("G20").Value Then
                oKARTORGRow.phonek = oSheet.Range("G20").Value
            End If
        End If

        If Not Utils.IsEmptyString(oSheet.Range("G21").Value) Then
            If oKARTORGRow.IsfaxNull OrElse _
               oKARTORGRow.fax <> oSheet.Range("G21").Value Then
                oKARTORGRow.fax = oSheet.Range("G21").Value
            End If
        End If

        If Not Utils.IsEmptyString(oSheet.Range("D25").Value) Then
            If oKARTORGRow.IsdescriptNull OrElse _
               oKARTORGRow.descript <> oSheet.Range("D25").Value Then
                oKARTORGRow.descript = oSheet.Range("D25").Value
            End If
        End If

        oKARTORGRow.EndEdit()

        Return True

    End Function

    ''' <summary>
    ''' Prefers an Excel instance that is already running and starts a new one only when none is
    ''' found; DetectExcel runs in both cases.
    ''' </summary>
    Private Function OpenExcelInstance() As Microsoft.Office.Interop.Excel.Application
        OpenExcelInstance = LookExcelInstance()
        If OpenExcelInstance Is Nothing Then
            OpenExcelInstance = CreateObject("Excel.Application")
        End If
        DetectExcel()
        Return OpenExcelInstance

    End Function

    Private Function LookExcelInstance() As Microsoft.Office.Interop.Excel.Application
        'Ищем запущенный Excel Application
        Try
            ' GetObject with no path throws when no Excel is running; that exception is turned
            ' into Nothing for the caller.
            LookExcelInstance = GetObject(, "Excel.Application")
        Catch ex As Exception
            LookExcelInstance = Nothing
        End Try

    End Function

    ''' <summary>
    ''' lpWindowName is declared as Integer so 0 can be passed, which makes FindWindow match on the
    ''' window class alone.
    ''' </summary>
    Declare Function FindWindow Lib "user32" Alias "FindWindowA" (ByVal lpClassName As String, ByVal lpWindowName As Integer) As Integer
    Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hWnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer

    ''' <summary>
    ''' Sends message &amp;H412 with zero parameters to the first top-level window of class XLMAIN.
    ''' It returns quietly on non-NT platforms or when no such window exists.
    ''' </summary>
    Public Sub DetectExcel()
        Dim wHwnd As Integer
        ' Only Windows has user32 and an Excel main window to look for.
        If Environment.OSVersion.Platform <> PlatformID.Win32NT Then Exit Sub
        wHwnd = FindWindow("XLMAIN", 0)
        If wHwnd = 0 Then Exit Sub
        SendMessage(wHwnd, &H412, 0, 0)
    End Sub

    ''' <summary>
    ''' Returns COD from the first row of dtCL_TOTAL that matches both prefix and Russian name;
    ''' single quotes are doubled for the Select filter. No match throws with a Kazakh or Russian
    ''' message chosen by obj_Shared.sLANG.
    ''' </summary>
    Private Function GetCL_TOTALCod(ByVal dtCL_TOTAL As System.Data.DataTable, ByVal sPrefix As String, ByVal sNAME_RUS As String, ByVal sNameClass As String) As String
        Dim rowsCL_TOTAL() As DataRow
        Dim sRowFilter As String
        sRowFilter = "(PREFIX = '" & Replace(sPrefix, "'", "''") & "') AND (NAME_RUS = '" & Replace(sNAME_RUS, "'", "''") & "')"
        rowsCL_TOTAL = dtCL_TOTAL.Select(sRowFilter)
        If rowsCL_TOTAL.Length = 0 Then Throw New Exception(CStr(IIf(obj_Shared.sLANG = "kk-KZ", "Күтпеген қате: мағынасын шешуге код табылмады", "Неожиданная ошибка: Не найден код для расшифровки ")) & sNameClass & " " & sNAME_RUS)
        Return CStr(rowsCL_TOTAL(0).Item("COD"))
    End Function

    ''' <summary>
    ''' Looks up a city's COD by its Russian name in the clcz table. Quotes are doubled for the
    ''' filter; with several matches the first wins, and with none it throws.
    ''' </summary>
    Private Function GetCLCZCod(ByVal dtCLCZ As System.Data.DataTable, ByVal sNAME_RUS As String) As String
        Dim rowsCLCZ() As DataRow
        Dim sRowFilter As String
        sRowFilter = "(NAME_RUS = '" & Replace(sNAME_RUS, "'", "''") & "')"
        rowsCLCZ = dtCLCZ.Select(sRowFilter)
        If rowsCLCZ.Length = 0 Then Throw New Exception(CStr(IIf(obj_Shared.sLANG = "kk-KZ", "Күтпеген қате: мағынасын шешуге код табылмады", "Неожиданная ошибка: Не найден код для расшифровки ")) & sNAME_RUS & " " & sNAME_RUS)
        Return CStr(rowsCLCZ(0).Item("COD"))
    End Function

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Computes and shows the checksum without importing, so it can be compared with the value
    ''' stored in the sheet.
    ''' </summary>
    Private Sub cmdCheckSum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCheckSum.Click
        If Utils.IsEmptyString(txtStatDataPath.Text) Then
            Utils.MsgBoxRK("Укажите файл Excel.", "Excel файлын көрсетіңіз", MsgBoxStyle.OkOnly, Nothing, Nothing)
            Exit Sub
        End If


        If Utils.FileExists(txtStatDataPath.Text) Then
            txtCheckSum.Text = CRCExcelData(txtStatDataPath.Text)

        Else
            Utils.MsgBoxRK("Файл не найден", "Файл табылған жоқ", MsgBoxStyle.OkOnly, Nothing, Nothing)
        End If

    End Sub

    ''' <summary>
    ''' Serialises "Организация", "Вакансии" and "Резюме", in that order, into a temporary file next
    ''' to the file in the text box, then returns its CRC32 as eight upper-case hex digits. For
    ''' example 255 gives "000000FF", and -1 gives "FFFFFFFF". On an exception the message is shown
    ''' and Nothing is returned.
    ''' </summary>
    Private Function CRCExcelData(ByVal sDataPath As String) As String
        Dim iFNum As Integer
        Dim xlApp As Microsoft.Office.Interop.Excel.Application = Nothing
        Dim xlBook As Workbook = Nothing
        Dim xlSheet As Worksheet
        Dim sTmpFile As String
        CRCExcelData = Nothing
        Try
            Me.Cursor = Cursors.WaitCursor
            System.Windows.Forms.Application.DoEvents()

            ProgressBar1.Minimum = 0
            ProgressBar1.Maximum = 4

            iFNum = FreeFile()
            sTmpFile = Utils.GetDirFromPath(txtStatDataPath.Text) & "tmpMIRS_BLANK.TXT"
            ' Binary mode does not truncate an existing file, so a longer old file would leave
            ' stale bytes after the new data; deleting it first prevents this.
            If Utils.FileExists(sTmpFile) Then Utils.DeleteFile(sTmpFile)
            FileOpen(iFNum, sTmpFile, OpenMode.Binary, OpenAccess.Write)


            xlApp = OpenExcelInstance()
            xlBook = xlApp.Workbooks.Open(sDataPath)


            ' Also refreshes the enterprise fields shown on the form.
            KartorgINFO(xlApp)
            ProgressBar1.PerformStep()
            xlSheet = xlApp.ActiveWorkbook.Sheets("Организация")
            WriteSheet(xlSheet, iFNum)
            ProgressBar1.PerformStep()
            xlSheet = xlApp.ActiveWorkbook.Sheets("Вакансии")
            WriteSheet(xlSheet, iFNum)
            ProgressBar1.PerformStep()
            xlSheet = xlApp.ActiveWorkbook.Sheets("Резюме")
            WriteSheet(xlSheet, iFNum)
            ProgressBar1.PerformStep()

            ' The file is closed before hashing so every written byte is on disk.
            FileClose(iFNum)


            Dim oCrc32 As New CRC32
            Dim iCrc As Integer = 0

            iCrc = oCrc32.GetCrc32(sTmpFile)
            CRCExcelData = String.Format("{0:X8}", iCrc)

            ProgressBar1.Value = 0
        Catch ex As Exception
            FileClose(iFNum)
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)

        Finally
            Me.Cursor = Cursors.Default
            xlSheet = Nothing
            If xlBook IsNot Nothing Then xlBook.Close(False)
            xlApp = Nothing
        End Try

    End Function

    ''' <summary>
    ''' Appends a sheet to the open binary file, one line per row with cells joined by "|". Empty
    ''' cells are written as two double-quote characters, so cells "x", empty and 5 give x|""|5.
    ''' Lines are stored as UTF-16 bytes with no separator between them, so cell order and content
    ''' fully decide the checksum.
    ''' </summary>
    Private Sub WriteSheet(ByVal oSheet As Worksheet, ByVal iFNum As Integer)
        Const sPipe As String = "|"
        Dim r As String
        Dim bSNIP() As Byte
        Dim iLen As Integer
        Dim i As Integer
        Dim j As Integer
        Dim iRowTo As Integer

        ' "Организация" is cut at row 27, which keeps the checksum cell F28 out of its own hash;
        ' other sheets run to their last used row.
        If oSheet.Name = "Организация" Then
            iRowTo = 27
        Else
            iRowTo = oSheet.Cells.Find("*", oSheet.Cells(1), , , XlSearchOrder.xlByRows, XlSearchDirection.xlPrevious).Row
        End If


        ' The first used row and the first and last used columns come from Find("*") searches by
        ' rows and by columns, forwards and backwards.
        Dim iRowFrom As Integer = oSheet.Cells.Find("*", oSheet.Cells(1), , , XlSearchOrder.xlByRows, XlSearchDirection.xlNext).Row
        Dim iColFrom As Integer = oSheet.Cells.Find("*", oSheet.Cells(1), , , XlSearchOrder.xlByColumns, XlSearchDirection.xlNext).Column
        Dim iColTo As Integer = oSheet.Cells.Find("*", oSheet.Cells(1), , , XlSearchOrder.xlByColumns, XlSearchDirection.xlPrevious).Column

        For i = iRowFrom To iRowTo
            Dim sLine As String
            sLine = Nothing

            For j = iColFrom To iColTo
                ' CStr of an empty cell's value equals Nothing; a cell holding an empty string is
                ' treated the same way.
                If CStr(CType(oSheet.Cells(i, j), Range).Value) = Nothing Then
                    r = """"""
                Else
                    r = CType(oSheet.Cells(i, j), Range).Value
                End If

                sLine = sLine & r & sPipe

            Next j

            ' Removes the trailing separator added after the last cell.
            sLine = Strings.Left(sLine, Len(sLine) - Len(sPipe))

            ' Two bytes per character, matching the UTF-16 conversion in Utils.StrToUnicodeBytes.
            iLen = Len(sLine) * 2
            ReDim bSNIP(0 To iLen - 1)
            Utils.StrToUnicodeBytes(bSNIP, sLine)

            FilePut(iFNum, bSNIP)
        Next i

    End Sub


    Private Sub frmExcelData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Period choices come from CL_TOTAL with prefix "$91"; their COD values are the codes
        ' matched in the Select Case blocks of UpdatekadrvacRow and UpdatetabresumeRow.
        cmbPeriod.DataSource = obj_Shared.CL_TOTAL("$91")
        cmbPeriod.ValueMember = "COD"
        cmbPeriod.DisplayMember = "NAME_RUS"
    End Sub


End Class
