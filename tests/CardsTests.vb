Imports System.Reflection
Imports MySql.Data.MySqlClient

''' <summary>
''' The cards of employers, vacancies, seekers and resumes, opened on rows from the service as the
''' search window opens them, saved through the service into the central database.
''' </summary>
Public Class CardsTests

    Private m_Messages As New List(Of String)
    Private m_Answers As New Queue(Of DialogResult)
    Private WithEvents m_Timer As Timer
    Private m_Culture As Globalization.CultureInfo

    Public Sub New()
        obj_Shared.oService = New DalreTroService.DalreTro
        obj_Shared.oService.Url = "http://localhost:8085/DalreTro.asmx"
        obj_Shared.g_WEB_SERVICE = obj_Shared.WEB_SERVICE.Yes
        obj_Shared.DefaultSettings_UID = 1
    End Sub

#Region "Helpers"

    ''' <summary>Answers each message box the card shows: the queued answers first, then Yes.</summary>
    Private Sub m_Timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles m_Timer.Tick
        For Each f As Form In Application.OpenForms
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                m_Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.DialogResult = If(m_Answers.Count > 0, m_Answers.Dequeue(), DialogResult.Yes)
                Exit For
            End If
        Next
    End Sub

    Private Sub StartAnswering(ByVal ParamArray answers() As DialogResult)
        ' The cards' date boxes (mask 00.00.0000) expect the office's Russian regional settings.
        m_Culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("ru-RU")
        m_Messages.Clear()
        m_Answers = New Queue(Of DialogResult)(answers)
        m_Timer = New Timer With {.Interval = 100}
        m_Timer.Start()
        AddHandler Application.ThreadException, AddressOf OnError
    End Sub

    ''' <summary>An error caught by the message loop, which the program does not survive, is kept among the messages.</summary>
    Private Sub OnError(ByVal sender As Object, ByVal e As Threading.ThreadExceptionEventArgs)
        m_Messages.Add("Ошибка " & e.Exception.GetType().Name & e.Exception.StackTrace.Split(CChar(vbLf))(0))
    End Sub

    Private Sub StopAnswering()
        m_Timer.Stop()
        m_Timer = Nothing
        RemoveHandler Application.ThreadException, AddressOf OnError
        Threading.Thread.CurrentThread.CurrentCulture = m_Culture
    End Sub

    Private ReadOnly Property Said() As String
        Get
            Return String.Join(" | ", m_Messages)
        End Get
    End Property

    Private Function Central(ByVal sSql As String, ByVal ParamArray values() As Object) As Object
        Dim pars As New List(Of MySqlParameter)
        For i As Integer = 0 To values.Length - 1
            pars.Add(New MySqlParameter("@p" & i, values(i)))
        Next
        Using conn As New MySqlConnection(My.Settings.kadinternetConnectionString1)
            conn.Open()
            Using cmd As New MySqlCommand(sSql, conn)
                cmd.Parameters.AddRange(pars.ToArray())
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Private Shared Function Find(Of T As Control)(ByVal f As Form, ByVal sName As String) As T
        Return CType(f.Controls.Find(sName, True)(0), T)
    End Function

    Private Shared Sub Click(ByVal f As Form, ByVal sButton As String)
        Find(Of Button)(f, sButton).PerformClick()
        Application.DoEvents()
    End Sub

    Private Shared Sub Type(ByVal f As Form, ByVal sBox As String, ByVal sText As String)
        Dim box As Control = Find(Of Control)(f, sBox)
        box.Text = sText
        box.DataBindings(0).WriteValue()
    End Sub

    ''' <summary>Edits a grid cell as the user does: a combo cell takes the item of that name, another cell the text.</summary>
    Private Shared Sub Choose(ByVal cell As DataGridViewCell, ByVal sText As String)
        Dim grid As DataGridView = cell.DataGridView
        grid.CurrentCell = cell
        grid.BeginEdit(True)
        If TypeOf grid.EditingControl Is ComboBox Then CType(grid.EditingControl, ComboBox).SelectedIndex = CType(grid.EditingControl, ComboBox).FindStringExact(sText) Else grid.EditingControl.Text = sText
        grid.EndEdit()
    End Sub

    ''' <summary>Hands a key to the grid's own key handling, as pressing it does.</summary>
    Private Shared Sub PressKey(ByVal grid As DataGridView, ByVal key As Keys)
        GetType(DataGridView).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, New Object() {New KeyEventArgs(key)})
    End Sub

    ''' <summary>Presses the mouse on the grid inside the rectangle, as a click does.</summary>
    ' A timer that answers the profession picker once it opens: it searches the classifier for
    ' sText and chooses the first profession found.
    Private Shared Function ProfessionPicker(ByVal sText As String) As Timer
        Dim picker As New Timer With {.Interval = 100}
        AddHandler picker.Tick, Sub()
                                    For Each p As frmGetProf In Application.OpenForms.OfType(Of frmGetProf)().ToList()
                                        picker.Stop()
                                        p.tbProf.SelectedIndex = 1
                                        p.txtSearch_tab.Text = sText
                                        p.btnSearch_tab.PerformClick()
                                        p.cmdOK.PerformClick()
                                    Next
                                End Sub
        Return picker
    End Function

    Private Shared Sub ClickAt(ByVal grid As DataGridView, ByVal r As Rectangle)
        GetType(DataGridView).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, New Object() {New MouseEventArgs(MouseButtons.Left, 1, r.X + 5, r.Y + 5, 0)})
    End Sub

    ''' <summary>
    ''' On a language grid, as the user does: a click on the new row's language cell, one on the header
    ''' of the row that adds, Delete, then a click on the first row's language cell.
    ''' </summary>
    Private Shared Sub DeleteAnAddedLanguageRow(ByVal grid As DataGridView)
        ClickAt(grid, grid.GetCellDisplayRectangle(0, grid.NewRowIndex, False))
        ClickAt(grid, grid.GetRowDisplayRectangle(grid.NewRowIndex - 1, False))
        PressKey(grid, Keys.Delete)
        Application.DoEvents()
        ClickAt(grid, grid.GetCellDisplayRectangle(0, 0, False))
    End Sub

    ''' <summary>An employer card on one row, opened as the search window opens it.</summary>
    Friend Shared Function OpenEmployer(ByVal iNPP As Integer, ByVal sGroup As String) As frmCardPOU
        Dim ds As DalreTroService.WDS_TORTEDEX = obj_Shared.oService.uchet_infoFillFree("SELECT uchet_info.*, 0 AS FL_SEL FROM uchet_info WHERE NPP = " & iNPP)
        Dim f As New frmCardPOU(ds.uchet_info, sGroup)
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>A vacancy card on one row, opened as the search window opens it.</summary>
    Private Function OpenVacancy(ByVal iIdVacansy As Integer) As frmCardVacancies
        Dim f As New frmCardVacancies(obj_Shared.oService.kadrvacFillFree("SELECT * FROM v_kadrvac WHERE idvacansy = " & iIdVacansy).kadrvac, "VAK")
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>A seeker card on one row, opened as the search window opens it.</summary>
    Private Function OpenSeeker(ByVal iNPP As Integer) As frmKPU
        Dim f As New frmKPU(obj_Shared.oService.modresregFillFree("SELECT modresreg.*, 0 AS FL_SEL FROM modresreg WHERE NPP = " & iNPP).modresreg, "SOISK1")
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>The vacancy card that a button of the employer card's vacancy list opens.</summary>
    Private Shared Function VacancyFromList(ByVal p As frmCardPOU, ByVal sButton As String) As frmCardVacancies
        Click(p, "cmdVak")
        Click(Application.OpenForms.OfType(Of frmCardVak_tab)().Last(), sButton)
        Return Application.OpenForms.OfType(Of frmCardVacancies)().Last()
    End Function

    ''' <summary>A resume card on one row, opened as the search window opens it.</summary>
    Private Function OpenResume(ByVal iNPP As Integer) As frmResume
        Dim f As New frmResume(obj_Shared.oService.tabresumeFillFree("SELECT * FROM v_resume WHERE NPP = " & iNPP).tabresume)
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>A copy of a seeded row with the fields sSet sets, for a test that changes or deletes it; returns its new key.</summary>
    Private Function CopyRow(ByVal sTable As String, ByVal sKey As String, ByVal iKey As Integer, ByVal sSet As String) As Integer
        Return CInt(Central("CREATE TEMPORARY TABLE t SELECT * FROM " & sTable & " WHERE " & sKey & " = @p0; UPDATE t SET " & sKey & " = 0, " & sSet & "; " & _
                            "INSERT INTO " & sTable & " SELECT * FROM t; DROP TEMPORARY TABLE t; SELECT LAST_INSERT_ID()", iKey))
    End Function

#End Region

    ' An edited employer is saved through the service, and the card opened anew shows the change.
    <Test> Public Sub EmployerCardSaveReachesTheDatabase()
        Dim sName As String = "ТОО ""Проверка " & Now.Ticks & """"
        Dim sOld As String = CStr(Central("SELECT namepol FROM uchet_info WHERE NPP = 1"))
        StartAnswering()
        Dim f As frmCardPOU = OpenEmployer(1, "POU1")
        Try
            Type(f, "txtNameFull", sName)
            Click(f, "cmdSave")
            Check.Equal(sName, Central("SELECT namepol FROM uchet_info WHERE NPP = 1"), "full name in the central database; messages: " & Said)
            f.Close()
            f = OpenEmployer(1, "POU1")
            Check.Equal(sName, Find(Of TextBox)(f, "txtNameFull").Text, "full name on the card opened anew")
        Finally
            f.Close()
            StopAnswering()
            Central("UPDATE uchet_info SET namepol = @p0 WHERE NPP = 1", sOld)
        End Try
    End Sub

    ' A card whose full name is left empty is refused by the card's own check.
    <Test> Public Sub EmployerCardWithoutFullNameIsRefused()
        Dim sOld As String = CStr(Central("SELECT namepol FROM uchet_info WHERE NPP = 2"))
        StartAnswering(DialogResult.OK, DialogResult.No)
        Dim f As frmCardPOU = OpenEmployer(2, "POU1")
        Try
            Type(f, "txtNameFull", "")
            Click(f, "cmdSave")
            Check.That(Said.Contains("Не заполнено поле Наименование предприятия полное"), "the card names the empty field: " & Said)
            Check.Equal(sOld, Central("SELECT namepol FROM uchet_info WHERE NPP = 2"), "full name kept in the central database")
        Finally
            f.Close()
            StopAnswering()
        End Try
    End Sub

    ' An edited vacancy is saved through the service; its storage code "3 months" sets the end date
    ' three months after the placement date. A profession chosen in the picker is named after its
    ' group.
    <Test> Public Sub VacancyCardSaveReachesTheDatabase()
        Dim iOld As Integer = CInt(Central("SELECT kolvak FROM kadrvac WHERE idvacansy = 1"))
        Dim dEnd As Date = CDate(Central("SELECT date_end FROM kadrvac WHERE idvacansy = 1"))
        Dim sProf As String = CStr(Central("SELECT codprof FROM kadrvac WHERE idvacansy = 1"))
        Dim picker As Timer = ProfessionPicker("ухгалтер")
        StartAnswering()
        Dim f As frmCardVacancies = OpenVacancy(1)
        Try
            Check.Equal("00000$913M", f.KARTVAK_Row.prod_hran, "storage code of the vacancy")
            picker.Start()
            Click(f, "btnProf")
            Check.Equal("Специалисты ->202 Бухгалтер", Find(Of TextBox)(f, "txtProf").Text, "profession chosen in the picker")
            Type(f, "txtVsego", "7")
            Click(f, "cmdSave")
            Check.Equal(7, CInt(Central("SELECT kolvak FROM kadrvac WHERE idvacansy = 1")), "places in the central database; messages: " & Said)
            Check.Equal(DateAdd(DateInterval.Month, 3, f.KARTVAK_Row.date_add), CDate(Central("SELECT date_end FROM kadrvac WHERE idvacansy = 1")), "end date three months on")
            f.Close()
            f = OpenVacancy(1)
            Check.Equal("7", Find(Of TextBox)(f, "txtVsego").Text, "places on the card opened anew")
        Finally
            picker.Dispose()
            f.Close()
            StopAnswering()
            Central("UPDATE kadrvac SET kolvak = @p0, date_end = @p1, codprof = @p2 WHERE idvacansy = 1", iOld, dEnd, sProf)
        End Try
    End Sub

    ' A vacancy with no places is refused by the card's own check.
    <Test> Public Sub VacancyCardWithoutPlacesIsRefused()
        StartAnswering(DialogResult.OK, DialogResult.No)
        Dim f As frmCardVacancies = OpenVacancy(2)
        Try
            Type(f, "txtVsego", "0")
            Click(f, "cmdSave")
            Check.That(Said.Contains("Не заполнено поле Имеется мест."), "the card names the empty field: " & Said)
            Check.Equal(3, CInt(Central("SELECT kolvak FROM kadrvac WHERE idvacansy = 2")), "places kept in the central database")
        Finally
            f.Close()
            StopAnswering()
        End Try
    End Sub

    ' An edited seeker is saved through the service.
    <Test> Public Sub SeekerCardSaveReachesTheDatabase()
        Dim sAddress As String = "ул. Проверки, " & Now.Second
        Dim sOld As String = Utils.NzStr(Central("SELECT ADDRESS FROM modresreg WHERE NPP = 1"))
        StartAnswering()
        Dim f As frmKPU = OpenSeeker(1)
        Try
            Type(f, "txtAdres", sAddress)
            Click(f, "cmdSave")
            Check.Equal(sAddress, Central("SELECT ADDRESS FROM modresreg WHERE NPP = 1"), "address in the central database; messages: " & Said)
            f.Close()
            f = OpenSeeker(1)
            Check.Equal(sAddress, Find(Of TextBox)(f, "txtAdres").Text, "address on the card opened anew")
        Finally
            f.Close()
            StopAnswering()
            Central("UPDATE modresreg SET ADDRESS = @p0 WHERE NPP = 1", sOld)
        End Try
    End Sub

    ' A new seeker card saved without a surname is refused by the card's own check; with the surname
    ' given, it is saved though its creation date is left empty, which that check lets through.
    <Test> Public Sub SeekerCardAddedWithoutSurnameIsRefused()
        Dim sName As String = "Проверкина " & Now.Ticks
        Dim iCount As Integer = CInt(Central("SELECT COUNT(*) FROM modresreg"))
        StartAnswering(DialogResult.OK, DialogResult.No)
        Dim f As frmKPU = OpenSeeker(2)
        Try
            Click(f, "cmdAdd")
            Type(f, "txtFirstName", "Айгуль")
            Click(f, "cmdSave")
            Check.That(Said.Contains("Не заполнено поле Фамилия."), "the card names the empty field: " & Said)
            Check.Equal(iCount, CInt(Central("SELECT COUNT(*) FROM modresreg")), "no seeker added to the central database")
            Type(f, "txtLastName", sName)
            Type(f, "txtDATEBEG", "")
            f.KARTKPU_Row.GOROD = "19011"
            Click(f, "cmdSave")
            Check.Equal(1, CInt(Central("SELECT COUNT(*) FROM modresreg WHERE FAM = @p0 AND DATEBEG IS NULL", sName)), "the seeker without a creation date in the central database; messages: " & Said)
        Finally
            f.Close()
            StopAnswering()
            Central("DELETE FROM modresreg WHERE FAM = @p0", sName)
        End Try
    End Sub

    ' A seeker whose surname is erased is refused by the card's own check.
    <Test> Public Sub SeekerCardWithErasedSurnameIsRefused()
        StartAnswering(DialogResult.OK, DialogResult.No)
        Dim f As frmKPU = OpenSeeker(2)
        Try
            Type(f, "txtLastName", "")
            Click(f, "cmdSave")
            Check.That(Said.Contains("Не заполнено поле Фамилия."), "the card names the empty field: " & Said)
            Check.Equal("Петрова", Central("SELECT FAM FROM modresreg WHERE NPP = 2"), "surname kept in the central database")
        Finally
            f.Close()
            StopAnswering()
        End Try
    End Sub

    ' A seeker whose creation date is set later than today is refused with the card's message alone.
    <Test> Public Sub SeekerCardCreatedAfterTodayIsRefused()
        Dim dOld As Date = CDate(Central("SELECT DATEBEG FROM modresreg WHERE NPP = 2"))
        StartAnswering(DialogResult.OK, DialogResult.No)
        Dim f As frmKPU = OpenSeeker(2)
        Try
            Type(f, "txtDATEBEG", Today.AddDays(1).ToString("dd.MM.yyyy"))
            Click(f, "cmdSave")
            Check.Equal("Дата создания записи не может быть больше текущей даты", Said, "the card's messages")
            Check.Equal(dOld, CDate(Central("SELECT DATEBEG FROM modresreg WHERE NPP = 2")), "creation date kept in the central database")
        Finally
            f.Close()
            StopAnswering()
        End Try
    End Sub

    ' An edited resume is saved through the service, its end date following the storage code.
    <Test> Public Sub ResumeCardSaveReachesTheDatabase()
        Dim sProf As String = "Программист " & Now.Second
        Dim sOld As String = CStr(Central("SELECT UTPROF FROM resume WHERE NPP = 1"))
        Dim dEnd As Date = CDate(Central("SELECT DATEEND FROM resume WHERE NPP = 1"))
        Dim iStag As Integer = CInt(Central("SELECT STAG FROM resume WHERE NPP = 1"))
        StartAnswering()
        Dim f As frmResume = OpenResume(1)
        Try
            Type(f, "txtUtoch", sProf)
            f.RESUME_Row.prod_hran = "00000$916M"
            Click(f, "cmdSave")
            Check.Equal(sProf, Central("SELECT UTPROF FROM resume WHERE NPP = 1"), "profession in the central database; messages: " & Said)
            Check.Equal(DateAdd(DateInterval.Month, 6, f.RESUME_Row.DATEBEG), CDate(Central("SELECT DATEEND FROM resume WHERE NPP = 1")), "end date six months on")
            Check.Equal(iStag, CInt(Central("SELECT STAG FROM resume WHERE NPP = 1")), "experience kept")
        Finally
            f.Close()
            StopAnswering()
            Central("UPDATE resume SET UTPROF = @p0, DATEEND = @p1 WHERE NPP = 1", sOld, dEnd)
        End Try
    End Sub

    ' Unchanged, a resume card closes with Выход after its contact tab was shown, whether its seeker
    ' has a birth date (resume 1) or none (resume 2).
    <Test> Public Sub UnchangedResumeCardsCloseFromTheContactTab()
        Central("UPDATE modresreg SET DATERG = NULL WHERE NPP = 2")
        StartAnswering(DialogResult.Cancel, DialogResult.Cancel)
        Dim cards As New List(Of frmResume)
        Try
            For Each iNPP As Integer In {1, 2}
                cards.Add(OpenResume(iNPP))
                cards.Last().TabControl1.SelectedTab = cards.Last().TabPage2
                Application.DoEvents()
                Click(cards.Last(), "cmdClose")
                Check.That(cards.Last().IsDisposed AndAlso Not Said.Contains("Сохранить изменения?"), "resume " & iNPP & " closes without asking: " & Said)
            Next
        Finally
            cards.ForEach(Sub(f) f.Dispose())
            StopAnswering()
            Central("UPDATE modresreg SET DATERG = '1990-09-01' WHERE NPP = 2")
        End Try
    End Sub

    ' Select all marks the seeker's archived professions (-1); restore takes every marked one, and
    ' the save brings it back among the seeker's professions.
    <Test> Public Sub SeekerArchiveSelectAllRestoresOnSave()
        Dim iArchived As Integer = CInt(Central("SELECT COUNT(*) FROM archiv_res WHERE CODREG = 1"))
        Check.That(iArchived > 0, "the seeker has archived professions")
        StartAnswering()
        Dim f As frmKPU = OpenSeeker(1)
        Try
            Dim tabs As TabControl = Find(Of TabControl)(f, "TabControl1")
            tabs.SelectedTab = tabs.TabPages("TabPage6")
            Application.DoEvents()
            Click(f, "btnSel_All")
            Click(f, "btnRestArch")
            Check.That(Said.Contains("дополнительно " & iArchived & " желаемых"), "every marked row is restored: " & Said)
            Click(f, "cmdSave")
            Check.Equal(0, CInt(Central("SELECT COUNT(*) FROM archiv_res WHERE CODREG = 1")), "archive emptied; messages: " & Said)
            Check.Equal(iArchived, CInt(Central("SELECT COUNT(*) FROM resume WHERE CODREG = 1 AND DATEBEG < '2010-01-01'")), "the archived professions are the seeker's again")
        Finally
            f.Close()
            StopAnswering()
            Central("INSERT INTO archiv_res SELECT * FROM resume WHERE CODREG = 1 AND DATEBEG < '2010-01-01'")
            Central("DELETE FROM resume WHERE CODREG = 1 AND DATEBEG < '2010-01-01'")
        End Try
    End Sub

    ' A name typed on the card and not yet left asks to be saved when the navigator moves on.
    <Test> Public Sub LeavingAChangedCardAsksToSave()
        Dim sOld As String = CStr(Central("SELECT namekr FROM uchet_info WHERE NPP = 1"))
        StartAnswering(DialogResult.No)
        Dim ds As DalreTroService.WDS_TORTEDEX = obj_Shared.oService.uchet_infoFillFree("SELECT uchet_info.*, 0 AS FL_SEL FROM uchet_info WHERE NPP IN (1, 2) ORDER BY NPP")
        Dim f As New frmCardPOU(ds.uchet_info, "POU1")
        f.Show()
        Application.DoEvents()
        Try
            f.ActiveControl = Find(Of TextBox)(f, "txtNameShort")
            f.ActiveControl.Text = "Другое имя"
            f.BindingNavigatorMoveNextItem.PerformClick()
            Application.DoEvents()
            Check.That(Said.Contains("Сохранить изменения?"), "the card asks to save: " & Said)
            Check.Equal(2, f.KARTPOU_Row.NPP, "the card moved on after No")
            Check.Equal(sOld, Central("SELECT namekr FROM uchet_info WHERE NPP = 1"), "nothing saved after No")
        Finally
            f.Close()
            StopAnswering()
        End Try
    End Sub

    ' From a list, the card opens on the marked rows only; with the marks then taken off, opened
    ' again, on all rows, from the resume list and from the seeker list.
    <Test> Public Sub ListOpensTheCardOnTheMarkedRows()
        StartAnswering()
        Dim f As New frmResume_tab(obj_Shared.oService.tabresumeFillFree("SELECT resume.*, 1 AS FL_SEL FROM resume WHERE NPP IN (1, 2) ORDER BY NPP").tabresume)
        f.Show()
        Application.DoEvents()
        Dim k As New frmKPU_tabl(obj_Shared.oService.modresregFillFree("SELECT modresreg.*, 0 AS FL_SEL FROM modresreg WHERE NPP IN (1, 2) ORDER BY NPP").modresreg, "SOISK1")
        k.Show()
        Dim card As frmResume = Nothing
        Dim seeker As frmKPU = Nothing
        Try
            Click(f, "btnUnSel_ALL")
            f.DS_RESUME.tabresume.FindByNPP(2).FL_SEL = -1
            Click(f, "btnEdit")
            card = Application.OpenForms.OfType(Of frmResume)().Last()
            Check.Equal(1, card.RESUMEBindingSource.Count, "one marked row on the card")
            Check.Equal(2, card.RESUME_Row.NPP, "the marked resume")
            card.Close()
            Click(f, "btnUnSel_ALL")
            Click(f, "btnEdit")
            card = Application.OpenForms.OfType(Of frmResume)().LastOrDefault()
            Check.Equal(2, card?.RESUMEBindingSource.Count, "rows on the resume card opened with no mark; messages: " & Said)
            k.DS_KPU.modresreg.FindByNPP(2).FL_SEL = -1
            Click(k, "btnEdit")
            PelreTec.My.MyProject.Forms.frmMain.MdiChildren.OfType(Of frmKPU)().Last().Close()
            Click(k, "btnUnSel_ALL")
            Click(k, "btnEdit")
            seeker = PelreTec.My.MyProject.Forms.frmMain.MdiChildren.OfType(Of frmKPU)().LastOrDefault()
            Check.Equal(2, seeker?.KARTKPUBindingSource.Count, "rows on the seeker card opened with no mark; messages: " & Said)
        Finally
            If card IsNot Nothing Then card.Dispose()
            If seeker IsNot Nothing Then seeker.Dispose()
            f.Close()
            k.Close()
            StopAnswering()
        End Try
    End Sub

    ' Добавить in the vacancy list of an employer without vacancies opens a new vacancy of that
    ' employer; saved, it is the employer's in the central database, and the card then closes.
    <Test> Public Sub EmployerListAddsAVacancy()
        Dim iLast As Integer = CInt(Central("SELECT MAX(idvacansy) FROM kadrvac"))
        StartAnswering()
        Dim p As frmCardPOU = OpenEmployer(3, "POU2")
        Try
            Dim f As frmCardVacancies = VacancyFromList(p, "btnAdd")
            Check.Equal(p.KARTPOU_Row.namekr, Find(Of TextBox)(f, "txtPou").Text, "employer on the new vacancy")
            Check.Equal("", Find(Of TextBox)(f, "txtNAME_PROEKT").Text, "no project")
            f.KARTVAK_Row.codprof = "201"
            f.KARTVAK_Row.prod_hran = "00000$911M"
            Type(f, "txtVsego", "2")
            Click(f, "cmdSave")
            Check.Equal(2, CInt(Central("SELECT kolvak FROM kadrvac WHERE NPP = 3 AND idvacansy > @p0", iLast)), "places of the employer's new vacancy; messages: " & Said)
            f.Close()
            Check.That(f.IsDisposed AndAlso Not Said.Contains("Сохранить изменения?"), "the saved card closes without asking: " & Said)
        Finally
            p.Close()
            StopAnswering()
            Central("DELETE FROM kadrvac WHERE idvacansy > @p0", iLast)
        End Try
    End Sub

    ' A vacancy changed and saved from its employer's list stays shown on its card, which then
    ' closes with Выход.
    <Test> Public Sub EmployerListVacancySavedStaysShown()
        Dim iVak As Integer = CopyRow("kadrvac", "idvacansy", 1, "NPP = 3")
        StartAnswering()
        Dim p As frmCardPOU = OpenEmployer(3, "POU2")
        Try
            Dim f As frmCardVacancies = VacancyFromList(p, "btnEdit")
            Type(f, "txtVsego", "5")
            Click(f, "cmdSave")
            Check.Equal(5, CInt(Central("SELECT kolvak FROM kadrvac WHERE idvacansy = @p0", iVak)), "places in the central database; messages: " & Said)
            Check.That(f.KARTVAK_Row IsNot Nothing AndAlso f.KARTVAK_Row.kolvak = 5, "the saved vacancy on its card: " & f.BindingNavigatorCountItem.Text)
            Click(f, "cmdClose")
            Check.That(f.IsDisposed AndAlso Not Said.Contains("Ошибка") AndAlso Not Said.Contains("Сохранить изменения?"), "the card closes without asking: " & Said)
        Finally
            p.Close()
            StopAnswering()
            Central("DELETE FROM kadrvac WHERE idvacansy = @p0", iVak)
        End Try
    End Sub

    ' A desired profession added on the seeker card, its sphere chosen in the picker and its combo
    ' cells chosen by name, is saved with the codes of those names.
    <Test> Public Sub SeekerCardAddsADesiredProfession()
        Dim sProf As String = "Бухгалтер " & Now.Ticks
        Dim picker As Timer = ProfessionPicker("ухгалтер")
        StartAnswering()
        Dim f As frmKPU = OpenSeeker(2)
        Dim grid As DataGridView = Find(Of DataGridView)(f, "gdPROF")
        Try
            f.TabControl1.SelectedTab = f.TabPage5
            Click(f, "cmdProfAdd")
            grid.CurrentCell = grid.CurrentRow.Cells("btnPROF_NAME")
            picker.Start()
            PressKey(grid, Keys.Space)
            Choose(grid.CurrentRow.Cells("UTPROFDataGridViewTextBoxColumn"), sProf)
            Choose(grid.CurrentRow.Cells("cmbGraf"), "Сменный график")
            Choose(grid.CurrentRow.Cells("cmbPostojan"), "Сезонная")
            Choose(grid.CurrentRow.Cells("cmbprod_hran"), "1 месяц")
            Click(f, "cmdSave")
            Check.Equal("202 00000$593 00000$553", Central("SELECT CONCAT_WS(' ', COD, TYPEJ, SHEDULE) FROM resume WHERE UTPROF = @p0", sProf), "sphere and codes in the central database; messages: " & Said)
            Check.Equal(1, CInt(Central("SELECT COUNT(*) FROM resume WHERE UTPROF = @p0 AND DATEEND = DATE_ADD(DATEBEG, INTERVAL 1 MONTH)", sProf)), "end date a month on")
        Finally
            picker.Dispose()
            f.Close()
            StopAnswering()
            Central("DELETE FROM resume WHERE UTPROF = @p0", sProf)
        End Try
    End Sub

    ' A seeker card opened from the list on its marked row has no row once the list's marks are
    ' taken off; Сохранить then saves the marks changed.
    <Test> Public Sub SeekerCardLeftWithoutARowSaves()
        StartAnswering()
        Dim k As New frmKPU_tabl(obj_Shared.oService.modresregFillFree("SELECT modresreg.*, 0 AS FL_SEL FROM modresreg WHERE NPP IN (1, 2) ORDER BY NPP").modresreg, "SOISK1")
        k.Show()
        Dim seeker As frmKPU = Nothing
        Try
            ' Marked and opened as Просмотр of the list does, outside the main window.
            k.DS_KPU.modresreg.FindByNPP(2).FL_SEL = -1
            k.DS_KPU.modresreg.AcceptChanges()
            k.KARTKPUBindingSource.Filter = "FL_SEL <> 0"
            seeker = New frmKPU(k.DS_KPU, k.KARTKPUBindingSource, "SOISK1")
            seeker.Show()
            Click(k, "btnUnSel_ALL")
            Click(seeker, "cmdSave")
            Check.That(seeker.KARTKPU_Row Is Nothing AndAlso Said.EndsWith("охранено."), "the card without a row saves: " & Said)
        Finally
            If seeker IsNot Nothing Then seeker.Dispose()
            k.Close()
            StopAnswering()
        End Try
    End Sub

    ' Unchanged, a seeker card with higher education shown on another tab and an agency card
    ' without a birth date, on its service tab, close with Выход without asking.
    <Test> Public Sub UnchangedSeekerAndAgencyCardsClose()
        StartAnswering(DialogResult.Cancel, DialogResult.Cancel)
        Dim f As frmKPU = OpenSeeker(1)
        Dim a As New frmKPU(obj_Shared.oService.modresregFillFree("SELECT modresreg.*, 0 AS FL_SEL FROM modresreg WHERE NPP = 3").modresreg, "SOISK2")
        a.Show()
        Try
            Click(f, "cmdClose")
            a.TabControl1.SelectedTab = a.TabPage4
            Click(a, "cmdClose")
            Check.That(f.IsDisposed AndAlso a.IsDisposed AndAlso Not Said.Contains("Сохранить изменения?"), "both cards close without asking: " & Said)
        Finally
            f.Dispose()
            a.Dispose()
            StopAnswering()
        End Try
    End Sub

    ' Two languages with their levels are added on the vacancy card as the user enters the grid's
    ' new row, saved to the central table of vacancy languages, and one deleted and saved again. With
    ' two saved languages and with one, a row added and deleted stays gone when another is clicked.
    <Test> Public Sub VacancyCardAddsAndDeletesLanguages()
        StartAnswering()
        Dim f As frmCardVacancies = OpenVacancy(3)
        Dim grid As DataGridView = Find(Of DataGridView)(f, "gdJAZ")
        Try
            f.SSTab1.SelectedTab = CType(grid.Parent, TabPage)
            grid.Focus()
            For Each pair As String() In {New String() {"Казахский", "Свободно"}, New String() {"Английский", "Со словарём"}}
                ClickAt(grid, grid.GetCellDisplayRectangle(0, grid.NewRowIndex, False))
                Choose(grid.Rows(grid.NewRowIndex - 1).Cells("cmbLANG"), pair(0))
                Choose(grid.Rows(grid.NewRowIndex - 1).Cells("cmbVLJAZ"), pair(1))
            Next
            Click(f, "cmdSave")
            Check.Equal("00000$461 1, 00000$463 2", Central("SELECT GROUP_CONCAT(CONCAT(LANG, ' ', LEVEL) ORDER BY NPP SEPARATOR ', ') FROM inyaz WHERE CODVAC = 3"), "languages in the central database; messages: " & Said)
            Check.Equal("Казахский", grid.Rows(0).Cells("cmbLANG").FormattedValue, "the grid shows the language's name")
            DeleteAnAddedLanguageRow(grid)
            Click(f, "cmdSave")
            Check.That(grid.Rows.Count = 3 AndAlso Said.EndsWith("Изменений не было"), "two languages and the new row left: " & grid.Rows.Count & "; messages: " & Said)
            grid.Rows(0).Selected = True
            PressKey(grid, Keys.Delete)
            Click(f, "cmdSave")
            Check.Equal("00000$463 2", Central("SELECT GROUP_CONCAT(CONCAT(LANG, ' ', LEVEL)) FROM inyaz WHERE CODVAC = 3"), "one language left; messages: " & Said)
            DeleteAnAddedLanguageRow(grid)
            Click(f, "cmdSave")
            Check.That(grid.Rows.Count = 2 AndAlso Said.EndsWith("Изменений не было"), "one language and the new row left: " & grid.Rows.Count & "; messages: " & Said)
        Finally
            f.Close()
            StopAnswering()
            Central("DELETE FROM inyaz WHERE CODVAC = 3")
        End Try
    End Sub

    ' On the seeker card with two saved languages, then with one, a language row added and left
    ' empty is deleted, its row header clicked, the grid taking the keys a click after a message box
    ' gives it; it stays gone when another row is clicked, and the card has nothing to save.
    <Test> Public Sub SeekerCardDeletesAnEmptyLanguageRow()
        Central("INSERT INTO inyazres (CODRES, LANG, LEVEL, DATEIZ, DATEBEG, uid) VALUES (2, '00000$463', '1', '2010-03-05', '2010-03-05', 1), (2, '00000$461', '2', '2010-03-05', '2010-03-05', 1)")
        StartAnswering()
        Dim f As frmKPU = OpenSeeker(2)
        Dim grid As DataGridView = Find(Of DataGridView)(f, "gdJAZ")
        Try
            f.TabControl1.SelectedTab = CType(grid.Parent, TabPage)
            Click(f, "cmdSave")
            DeleteAnAddedLanguageRow(grid)
            Check.That(grid.ContainsFocus, "the grid clicked takes the keys; messages: " & Said)
            Click(f, "cmdSave")
            Check.That(grid.Rows.Count = 3 AndAlso Said.EndsWith("Изменений не было"), "two language rows and the new row left: " & grid.Rows.Count & "; messages: " & Said)
            grid.Rows(0).Selected = True
            PressKey(grid, Keys.Delete)
            Click(f, "cmdSave")
            DeleteAnAddedLanguageRow(grid)
            Click(f, "cmdSave")
            Check.That(grid.Rows.Count = 2 AndAlso Said.EndsWith("Изменений не было"), "one language row and the new row left: " & grid.Rows.Count & "; messages: " & Said)
            Check.Equal("00000$461 2", Central("SELECT GROUP_CONCAT(CONCAT(LANG, ' ', LEVEL)) FROM inyazres WHERE CODRES = 2"), "the language in the central database; messages: " & Said)
        Finally
            f.Dispose()
            StopAnswering()
            Central("DELETE FROM inyazres WHERE CODRES = 2")
        End Try
    End Sub

    ' An employer card of all employers, whose media box lists the offices, closes with Выход
    ' without asking after a save, its service tab shown; so does vacancy 2, without a specialty,
    ' left unchanged on another tab.
    <Test> Public Sub SavedEmployerAndUnchangedVacancyCardsClose()
        Dim sOld As String = CStr(Central("SELECT phonek FROM uchet_info WHERE NPP = 2"))
        StartAnswering(DialogResult.OK, DialogResult.Cancel, DialogResult.Cancel)
        Dim p As frmCardPOU = OpenEmployer(2, "POU")
        Dim v As frmCardVacancies = OpenVacancy(2)
        Try
            Type(p, "txtPhone1", "+7 7172 222229")
            Click(p, "cmdSave")
            p.TabControl1.SelectedIndex = 2
            Click(p, "cmdClose")
            v.SSTab1.SelectedIndex = 1
            Click(v, "cmdClose")
            Check.That(p.IsDisposed AndAlso v.IsDisposed AndAlso Not Said.Contains("Сохранить изменения?"), "both cards close without asking: " & Said)
        Finally
            p.Dispose()
            v.Dispose()
            StopAnswering()
            Central("UPDATE uchet_info SET phonek = @p0 WHERE NPP = 2", sOld)
        End Try
    End Sub

    ' Deleting the only vacancy, employer or seeker shown in a card closes the card; the vacancy takes
    ' its language along, the employer its vacancies and their languages; a seeker goes from any tab.
    <Test> Public Sub DeletedCardsTakeTheirRowsAndClose()
        Dim iNPP As Integer = CInt(Central("INSERT INTO uchet_info (uid, namepol, namekr, pou_type, region, gorod, address, datebeg) VALUES (1, 'ТОО ""Снос""', 'Снос', '1', '19010', '19011', 'ул. Абая, 9', CURDATE()); SELECT LAST_INSERT_ID()"))
        Dim ids As New List(Of Integer)
        For i As Integer = 1 To 3
            ids.Add(CInt(Central("INSERT INTO kadrvac (uid, NPP, codprof, kolvak, date_add, date_end) VALUES (1, @p0, '201', 1, CURDATE(), CURDATE()); SELECT LAST_INSERT_ID()", iNPP)))
            Central("INSERT INTO inyaz (CODVAC, LANG, `LEVEL`, DATEIZ, DATEBEG) VALUES (@p0, '00000$463', '1', CURDATE(), CURDATE())", ids.Last)
        Next
        Dim kpus As New List(Of Integer)
        StartAnswering()
        Dim cards As New List(Of Form)
        Try
            cards.Add(OpenVacancy(ids(0)))
            Click(cards(0), "cmdDelete")
            Check.Equal(0, CInt(Central("SELECT COUNT(*) FROM inyaz WHERE CODVAC = @p0", ids(0))), "the deleted vacancy's language; messages: " & Said)
            cards.Add(OpenEmployer(iNPP, "POU1"))
            Click(cards(1), "cmdDelete")
            Check.Equal(0, CInt(Central("SELECT COUNT(*) FROM kadrvac WHERE NPP = @p0", iNPP)), "the employer's vacancies; messages: " & Said)
            Check.Equal(0, CInt(Central("SELECT COUNT(*) FROM inyaz WHERE CODVAC IN (@p0, @p1)", ids(1), ids(2))), "their languages")
            Dim iTabs As Integer
            Do
                kpus.Add(CopyRow("modresreg", "NPP", 2, "DATERG = NULL, uchet_npp = NULL"))
                Dim f As frmKPU = OpenSeeker(kpus.Last)
                cards.Add(f)
                iTabs = f.TabControl1.TabCount
                f.TabControl1.SelectedIndex = kpus.Count - 1
                Click(f, "cmdDelete")
                Check.Equal(0, CInt(Central("SELECT (SELECT COUNT(*) FROM uchet_info WHERE NPP = @p0) + (SELECT COUNT(*) FROM modresreg WHERE NPP = @p1)", iNPP, kpus.Last)), "rows left in the central database, tab " & kpus.Count & "; messages: " & Said)
            Loop Until kpus.Count = iTabs
            Check.That(cards.All(Function(f) f.IsDisposed) AndAlso Not Said.Contains("Ошибка"), "the cards closed: " & Said)
        Finally
            cards.ForEach(Sub(f) f.Dispose())
            StopAnswering()
            Central("DELETE FROM inyaz WHERE CODVAC = @p0; CALL crud_kadrvac_del_by_NPP(@p1); DELETE FROM uchet_info WHERE NPP = @p1", ids(0), iNPP)
            kpus.ForEach(Sub(i) Central("DELETE FROM modresreg WHERE NPP = @p0", i))
        End Try
    End Sub

    ' The employer card opened from the list shows the employer's archived vacancy.
    <Test> Public Sub EmployerCardFromTheListShowsTheArchive()
        StartAnswering()
        Dim ds As DalreTroService.WDS_TORTEDEX = obj_Shared.oService.uchet_infoFillFree("SELECT uchet_info.*, 0 AS FL_SEL FROM uchet_info WHERE NPP = 1")
        Dim f As New frmCardPOU(ds, New BindingSource(ds, "uchet_info"), "POU1")
        f.Show()
        Try
            f.TabControl1.SelectedTab = f.TabPage2
            Application.DoEvents()
            Check.Equal(1, f.KARTVAKBindingSource.Count, "archived vacancies on the card; messages: " & Said)
        Finally
            f.Close()
            StopAnswering()
        End Try
    End Sub

    ' A seeker and a media card added with F3 from the search window are saved with the portal
    ' mark the search finds as ДА, and then close with Выход without asking.
    <Test> Public Sub NewSeekerAndMediaCardsSavedClose()
        Dim iLast As Integer = CInt(Central("SELECT MAX(NPP) FROM modresreg"))
        StartAnswering()
        Dim searches As New List(Of frmSearch)
        Dim cards As New List(Of frmKPU)
        Try
            For Each sGroup As String In {"SOISK1", "SOISK3"}
                Dim s As frmSearch = SearchTests.NewSearch(sGroup)
                s.Show()
                searches.Add(s)
                s.cmdAddNew.PerformClick()
                Dim f As frmKPU = Application.OpenForms.OfType(Of frmKPU)().Last()
                cards.Add(f)
                Type(f, "txtLastName", "Сейткали")
                Type(f, "txtFirstName", "Динара")
                If sGroup = "SOISK3" Then
                    Type(f, "txtNamePol", "Газета ""Столица""")
                    Type(f, "txtNamekr", "Столица")
                    f.KARTKPU_Row._REGION = "19011"
                Else
                    f.KARTKPU_Row.GOROD = "19011"
                End If
                Click(f, "cmdSave")
                Click(f, "cmdClose")
            Next
            Check.Equal(2, CInt(Central("SELECT COUNT(*) FROM modresreg WHERE NPP > @p0 AND FL_VO = 1", iLast)), "new cards with the portal mark; messages: " & Said)
            Check.That(cards.All(Function(f) f.IsDisposed) AndAlso Not Said.Contains("Сохранить изменения?"), "both cards close without asking: " & Said)
        Finally
            cards.ForEach(Sub(f) f.Dispose())
            searches.ForEach(Sub(s) s.Close())
            StopAnswering()
            Central("DELETE FROM modresreg WHERE NPP > @p0", iLast)
        End Try
    End Sub

End Class
