Imports MySql.Data.MySqlClient

''' <summary>
''' The imports as the main window's menu opens them: the Excel form of an employer (frmExcelData), the
''' newspapers' books (frmVaoData, frmTOAdata, frmOKdata) and the goJOB XML file (Form1). Each sends what
''' it reads through the service into the central database. The files are in tests/data.
''' </summary>
Public Class ImportsTests

    Private Const OFFICE As String = "19010"
    Private Const FORM_BIN As String = "990140000123"

    ' Answers the message boxes a path under test opens (Yes where asked), and keeps their texts.
    Private ReadOnly m_Messages As New List(Of String)
    Private WithEvents m_Closer As Timer

    Private Sub AnswerMessageBoxes(ByVal sender As Object, ByVal e As EventArgs) Handles m_Closer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Dim fText As Reflection.FieldInfo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                m_Messages.Add(If(fText Is Nothing, f.Text, CStr(fText.GetValue(f))))
                f.DialogResult = DialogResult.Yes
            End If
        Next
    End Sub

    ' Runs one action of a window with its message boxes answered, and gives back their texts.
    Private Function Run(ByVal action As Action) As String
        m_Messages.Clear()
        m_Closer = New Timer With {.Interval = 200}
        m_Closer.Start()
        Try
            action()
            Application.DoEvents()
        Finally
            m_Closer.Stop()
            m_Closer.Dispose()
        End Try
        Return String.Join(" | ", m_Messages)
    End Function

    ' Signs in as the login form leaves it: the service, the user and the office.
    Private Sub SignIn()
        obj_Shared.oService = New DalreTroService.DalreTro
        obj_Shared.DefaultSettings_UID = "1"
        obj_Shared.DefaultSettings_CODUOZ = OFFICE
    End Sub

    ' Opens an import window as the main window's menu does (the main window itself stays unshown:
    ' its Load opens the login dialog, so the window is shown on its own).
    Private Function Open(Of T As {Form, New})() As T
        Dim f As New T
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ' A copy of a test file in a folder of its own (the Excel form's check sum writes beside it).
    Private Function DataFile(ByVal sName As String) As String
        Dim sDir As String = IO.Path.Combine(IO.Path.GetTempPath(), "pelretec-imports")
        IO.Directory.CreateDirectory(sDir)
        Dim sSource As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "data", sName)
        Dim sPath As String = IO.Path.Combine(sDir, sName)
        IO.File.Copy(sSource, sPath, True)
        Return sPath
    End Function

    Private Function Central(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Dim params As MySqlParameter() = values.Select(Function(v, i) New MySqlParameter("@p" & i, v)).ToArray()
        Return Global.MySql.Data.MySqlClient.MySqlHelper.ExecuteDataset(Global.PelreTec.My.MySettings.Default.kadinternetConnectionString, sql, params).Tables(0)
    End Function

    Private Sub CentralExec(ByVal sql As String, ByVal ParamArray values() As Object)
        Dim params As MySqlParameter() = values.Select(Function(v, i) New MySqlParameter("@p" & i, v)).ToArray()
        Global.MySql.Data.MySqlClient.MySqlHelper.ExecuteNonQuery(Global.PelreTec.My.MySettings.Default.kadinternetConnectionString, sql, params)
    End Sub

    ' Removes what an import made: the sources (chosen by a condition on uchet_info) and their vacancies.
    Private Sub DeleteImported(ByVal sWhere As String, ByVal ParamArray values() As Object)
        CentralExec("DELETE kadrvac FROM kadrvac JOIN uchet_info u ON u.NPP = kadrvac.NPP WHERE u." & sWhere, values)
        CentralExec("DELETE FROM uchet_info WHERE " & sWhere, values)
    End Sub

    ' Employer's form: the check sum matches, the organisation becomes a card and a modresreg row,
    ' the vacancies and resumes sheets become kadrvac and resume rows with their profession codes.
    ' The same form imported again finds the card and replaces that date's vacancies and resumes.
    <Test> Public Sub ExcelFormImportSendsEmployerVacanciesAndResumes()
        SignIn()
        ' The check sum hashes the cells as text, and the lookup of a date's rows writes the date, in
        ' the regional settings the program is made for (dd.MM.yyyy).
        Dim oCulture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("ru-RU")
        Dim f As frmExcelData = Open(Of frmExcelData)()
        Try
            f.txtStatDataPath.Text = DataFile("excelform.xls")
            f.cmbPeriod.SelectedValue = "00000$911M"
            Dim sShown As String = Run(Sub() f.cmdImportData.PerformClick())
            Check.That(sShown.Contains("Импорт успешно завершён"), "the import reports success: " & sShown)
            Check.Equal("E6438EF7", f.txtCheckSum.Text, "check sum of the form")
            Check.Equal("ТОО Тестовая", f.txtNAME_KR.Text, "the form's employer shown")

            Dim card As DataTable = Central("SELECT NPP, namekr, gorod, viddejt FROM uchet_info WHERE rnn = @p0 AND pou_type = '2' AND region = @p1", FORM_BIN, OFFICE)
            Check.Equal(1, card.Rows.Count, "one employer card for the BIN")
            Check.Equal("19010", CStr(card.Rows(0)("gorod")), "city recoded through the form's clcz sheet")
            Dim vac As DataTable = Central("SELECT codprof, kolvak, utprof FROM kadrvac WHERE NPP = @p0 ORDER BY codprof", card.Rows(0)("NPP"))
            Check.Equal(2, vac.Rows.Count, "two vacancies")
            Check.Equal("2411", CStr(vac.Rows(0)("codprof")), "profession code from column B")
            Check.Equal(2, CInt(vac.Rows(0)("kolvak")), "number of places")
            Dim res As DataTable = Central("SELECT r.COD, r.kolres FROM resume r JOIN modresreg m ON m.NPP = r.CODREG WHERE m.LOGIN = @p0 AND m.PASSWD = '2' ORDER BY r.COD", FORM_BIN)
            Check.Equal(2, res.Rows.Count, "two resumes")
            Check.Equal("8322", CStr(res.Rows(0)("COD")), "resume profession code")
            Dim pou As frmCardPOU = CardsTests.OpenEmployer(CInt(card.Rows(0)("NPP")), "POU")
            Check.Equal("Деятельность агентств по трудоустройству", pou.cmbVIDDEJT.Text, "the card shows the activity the import gives")
            sShown = Run(Sub() pou.Close())
            Check.That(pou.IsDisposed AndAlso Not sShown.Contains("Сохранить изменения?"), "the untouched card closes without asking: " & sShown)

            sShown = Run(Sub() f.cmdImportData.PerformClick())
            Check.That(sShown.Contains("Импорт успешно завершён"), "the second import reports success: " & sShown)
            Check.Equal(1, Central("SELECT NPP FROM uchet_info WHERE rnn = @p0", FORM_BIN).Rows.Count, "the card is found again")
            Check.Equal(2, Central("SELECT idvacansy FROM kadrvac WHERE NPP = @p0", card.Rows(0)("NPP")).Rows.Count, "the date's vacancies replaced")
            Check.Equal(2, Central("SELECT r.NPP FROM resume r JOIN modresreg m ON m.NPP = r.CODREG WHERE m.LOGIN = @p0", FORM_BIN).Rows.Count, "the date's resumes replaced")
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = oCulture
            f.Close()
            CentralExec("DELETE r FROM resume r JOIN modresreg m ON m.NPP = r.CODREG WHERE m.LOGIN = @p0", FORM_BIN)
            CentralExec("DELETE FROM modresreg WHERE LOGIN = @p0", FORM_BIN)
            DeleteImported("rnn = @p0", FORM_BIN)
        End Try
    End Sub

    ' A form whose stored check sum differs from the one computed is not imported.
    <Test> Public Sub ExcelFormWithAnotherCheckSumIsRefused()
        SignIn()
        Dim f As frmExcelData = Open(Of frmExcelData)()
        Try
            f.txtStatDataPath.Text = DataFile("excelform_badsum.xls")
            f.cmbPeriod.SelectedValue = "00000$911M"
            Dim sShown As String = Run(Sub() f.cmdImportData.PerformClick())
            Check.That(sShown.Contains("Контрольная сумма в форме Excel не совпадает"), "the check sum is refused: " & sShown)
            Check.Equal(0, Central("SELECT NPP FROM uchet_info WHERE rnn = @p0", FORM_BIN).Rows.Count, "no employer card")
        Finally
            f.Close()
        End Try
    End Sub

    ' Without an office code the menu does not open the Excel form import.
    <Test> Public Sub ExcelFormImportIsRefusedWithoutOfficeCode()
        SignIn()
        obj_Shared.DefaultSettings_CODUOZ = ""
        Dim main As New frmMain
        Try
            Run(Sub() main.ЭлектроннаяФормаЭФЧАЗToolStripMenuItem.PerformClick())
            Check.That(Not main.MdiChildren.OfType(Of frmExcelData)().Any(), "no import window")
            Check.That(m_Messages.Contains("Код уполномоченного органа занятости не присвоен."), "the office code is asked for: " & String.Join(" | ", m_Messages))
        Finally
            obj_Shared.DefaultSettings_CODUOZ = OFFICE
            main.Dispose()
        End Try
    End Sub

    ' Without a chosen file nothing is read.
    <Test> Public Sub ExcelFormImportAsksForAFile()
        SignIn()
        Dim f As frmExcelData = Open(Of frmExcelData)()
        Try
            Dim sShown As String = Run(Sub() f.cmdImportData.PerformClick())
            Check.That(sShown.Contains("Укажите файл Excel."), "a file is asked for: " & sShown)
            Check.Equal("", f.txtCheckSum.Text, "no check sum computed")
        Finally
            f.Close()
        End Try
    End Sub

    ' "Вакансии и обучение Астаны": the book's rows become vacancies of the newspaper, the rubrics
    ' recoded through CL_VAO_VAK and the city through clcz.
    <Test> Public Sub VaoImportSendsTheNewspaperVacancies()
        SignIn()
        Dim f As frmVaoData = Open(Of frmVaoData)()
        Try
            f.txtStatDataPath.Text = DataFile("vao.xlsx")
            f.cmbPeriod.SelectedValue = "00000$911M"
            Dim sShown As String = Run(Sub() f.cmdImportData.PerformClick())
            Check.That(sShown.EndsWith("| Импорт Завершён"), "only the end is reported: " & sShown)
            Check.Equal(3, f.grdVao.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow), "the book is shown in the grid")
            Dim vac As DataTable = Central("SELECT k.codprof, u.gorod, u.avatar, k.utprof FROM kadrvac k JOIN uchet_info u ON u.NPP = k.NPP WHERE u.namekr = @p0 ORDER BY k.codprof", "Вакансия опубликована в СМИ ""Вакансии и обучение Астаны""")
            Check.Equal(2, vac.Rows.Count, "two vacancies of the newspaper")
            Check.Equal("201", CStr(vac.Rows(0)("codprof")), "rubric Программист recoded")
            Check.Equal("202", CStr(vac.Rows(1)("codprof")), "rubric Бухгалтер recoded")
            Check.Equal(OFFICE, CStr(vac.Rows(0)("gorod")), "city recoded")
            Check.Equal("vao.jpg", CStr(vac.Rows(0)("avatar")), "the newspaper's picture")
        Finally
            f.Close()
            DeleteImported("namekr = @p0", "Вакансия опубликована в СМИ ""Вакансии и обучение Астаны""")
        End Try
    End Sub

    ' A rubric CL_VAO_VAK does not hold is named and its row is not sent.
    <Test> Public Sub VaoImportRefusesARubricItCannotRecode()
        SignIn()
        Dim f As frmVaoData = Open(Of frmVaoData)()
        Try
            f.txtStatDataPath.Text = DataFile("vao_unknown.xlsx")
            f.cmbPeriod.SelectedValue = "00000$911M"
            Dim sShown As String = Run(Sub() f.cmdImportData.PerformClick())
            Check.That(sShown.Contains("Не могу перекодировать код рубрики Сварщик"), "the rubric is named: " & sShown)
            Check.Equal(0, Central("SELECT NPP FROM uchet_info WHERE emailk = 'weld@vao.kz'").Rows.Count, "the row is not sent")
        Finally
            f.Close()
        End Try
    End Sub

    ' "Трудоустройство и Обучение Алматы": rows with an activity code become vacancies of the newspaper,
    ' under the Russian regional settings: codes as number cells (1.11 shown as 01.11) and as text; a
    ' code CLOKED lacks is named. A record's card shows the office the import gives and closes untouched
    ' without asking.
    <Test> Public Sub ToaImportSendsTheNewspaperVacancies()
        SignIn()
        Dim oCulture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("ru-RU")
        Dim f As frmTOAdata = Open(Of frmTOAdata)()
        Try
            f.txtStatDataPath.Text = DataFile("toa.xlsx")
            f.cmbPeriod.SelectedValue = "00000$911M"
            Dim sShown As String = Run(Sub() f.cmdImportData.PerformClick())
            Check.That(sShown.Contains("Не могу перекодировать код рубрики 62.09 ") AndAlso sShown.EndsWith("| Импорт Завершён"), "the missing code is named: " & sShown)
            Dim vac As DataTable = Central("SELECT k.codprof, k.oplatafrom, k.oplatato FROM kadrvac k JOIN uchet_info u ON u.NPP = k.NPP WHERE u.avatar = 'toa.jpg' ORDER BY k.utprof")
            Check.Equal("01.11 62.01 62.01", String.Join(" ", vac.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("codprof")))), "activity codes of the three vacancies")
            Check.Equal(150000, CInt(vac.Rows(1)("oplatafrom")), "salary from")
            Dim pou As frmCardPOU = CardsTests.OpenEmployer(CInt(Central("SELECT MIN(NPP) FROM uchet_info WHERE avatar = 'toa.jpg'").Rows(0)(0)), "POU")
            Check.Equal("ЦЗ р-на Алмалы", pou.cmbGorod.Text, "the card shows the employer's office")
            sShown = Run(Sub() pou.Close())
            Check.That(pou.IsDisposed AndAlso Not sShown.Contains("Сохранить изменения?"), "the untouched card closes without asking: " & sShown)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = oCulture
            f.Close()
            DeleteImported("avatar = @p0", "toa.jpg")
        End Try
    End Sub

    ' "Отдел кадров": the same book as the Astana newspaper's, recoded through CL_OK_VAK.
    <Test> Public Sub OkImportSendsTheNewspaperVacancies()
        SignIn()
        Dim f As frmOKdata = Open(Of frmOKdata)()
        Try
            f.txtStatDataPath.Text = DataFile("ok.xlsx")
            f.cmbPeriod.SelectedValue = "00000$911M"
            Dim sShown As String = Run(Sub() f.cmdImportData.PerformClick())
            Check.That(sShown.EndsWith("| Импорт Завершён"), "only the end is reported: " & sShown)
            Dim vac As DataTable = Central("SELECT k.codprof, u.familyk, u.namek FROM kadrvac k JOIN uchet_info u ON u.NPP = k.NPP WHERE u.avatar = 'ok.jpg' ORDER BY k.codprof")
            Check.Equal(2, vac.Rows.Count, "two vacancies of the newspaper")
            Check.Equal("201", CStr(vac.Rows(0)("codprof")), "rubric recoded")
            Check.Equal("Ли", CStr(vac.Rows(0)("familyk")), "contact person split into names")
        Finally
            f.Close()
            DeleteImported("avatar = @p0", "ok.jpg")
        End Try
    End Sub

    ' goJOB: the file's vacancies become uchet_info and kadrvac rows, its resumes modresreg and resume rows,
    ' the rubrics recoded through CL_RS or, for «Из рук в руки», CL_IRR_VAK / CL_IRR_RES; a rubric the
    ' office's classifier lacks is named and its record is not sent.
    <Test> Public Sub GoJobXmlImportSendsVacanciesAndResumes()
        SignIn()
        Dim f As Form1 = Open(Of Form1)()
        Try
            f.txtStatDataPath.Text = DataFile("gojob.xml")
            f.cmbPeriod.SelectedValue = "00000$911M"
            f.cmbRegion.SelectedValue = "19011"
            f.txtIstochPol.Text = "Портал goJOB"
            Dim sShown As String = Run(Sub() f.Button1.PerformClick())
            Check.That(sShown.Contains("в записи gj-1004 код рубрики вакансий 32 ") AndAlso sShown.EndsWith("| Импорт Завершён"), "the missing rubric is named: " & sShown)
            Check.Equal(2, sShown.Split({"Неизвестный источник"}, StringSplitOptions.None).Length - 1, "the unknown paper of gj-1005 and gj-2003 is reported: " & sShown)
            Dim vac As DataTable = Central("SELECT u.rnn, k.codprof, u.gorod, u.region, u.istochpol FROM kadrvac k JOIN uchet_info u ON u.NPP = k.NPP WHERE u.rnn LIKE 'gj-%' ORDER BY u.rnn")
            Check.Equal(3, vac.Rows.Count, "three vacancies")
            Check.Equal("202", CStr(vac.Rows(0)("codprof")), "rubric recoded through CL_RS")
            Check.Equal(OFFICE, CStr(vac.Rows(0)("gorod")), "region recoded through clcz")
            Check.Equal("19011", CStr(vac.Rows(0)("region")), "the media's location")
            Check.Equal("201", CStr(vac.Rows(2)("codprof")), "rubric recoded through CL_IRR_VAK")
            Dim res As DataTable = Central("SELECT r.COD, r.UTPROF FROM resume r JOIN modresreg m ON m.NPP = r.CODREG WHERE m.LOGIN LIKE 'gj-%' ORDER BY m.LOGIN")
            Check.Equal(2, res.Rows.Count, "two resumes")
            Check.Equal("Водитель", CStr(res.Rows(0)("UTPROF")), "resume profession")
            Check.Equal("201", CStr(res.Rows(1)("COD")), "rubric recoded through CL_IRR_RES")
        Finally
            f.Close()
            CentralExec("DELETE r FROM resume r JOIN modresreg m ON m.NPP = r.CODREG WHERE m.LOGIN LIKE 'gj-%'")
            CentralExec("DELETE FROM modresreg WHERE LOGIN LIKE 'gj-%'")
            DeleteImported("rnn LIKE @p0", "gj-%")
        End Try
    End Sub

End Class
