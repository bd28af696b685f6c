Imports System.Reflection

''' <summary>
''' The search window (frmSearch) opened as the Картотеки menu opens it: conditions typed into its
''' grid, the SQL its search builds and counts through the service, and the field scheme and sort
''' it keeps for the next window.
''' </summary>
Public Class SearchTests

    ''' <summary>
    ''' One timer serves every helper: each start assigns a new Timer, and because the field is
    ''' WithEvents, the new timer is wired to m_Timer_Tick and the one it replaces is unwired. The
    ''' tick gets to run only while a click or key press sits inside a message loop, such as a modal
    ''' dialog's.
    ''' </summary>
    Private WithEvents m_Timer As Timer
    ''' <summary>
    ''' Filled by the tick from the "what to open" dialog. Find resets it to Nothing and m_lCount to
    ''' -1, so these values mean the dialog never appeared.
    ''' </summary>
    Private m_sSql As String
    Private m_lCount As Integer
    ''' <summary>
    ''' Holds the texts of the dialogs the tick answered. Reopen and Find clear it, but TypeValue
    ''' does not, so a check after TypeValue sees everything shown since the window opened.
    ''' </summary>
    Private m_Messages As New List(Of String)
    ''' <summary>
    ''' Chooses the button the tick presses on the "what to open" dialog: cmdTab when True (opens
    ''' the list window), cmdFind otherwise. Tests that set it clear it in Finally, because later
    ''' searches in the same test would otherwise open lists too.
    ''' </summary>
    Private m_bTable As Boolean

    ''' <summary>
    ''' The runner makes a new instance for each test, so every test sets these shared values again
    ''' before opening a window: the service at the local host, web-service mode and user 1. They
    ''' stay in obj_Shared after the test.
    ''' </summary>
    Public Sub New()
        obj_Shared.oService = New DalreTroService.DalreTro
        obj_Shared.oService.Url = "http://localhost:8085/DalreTro.asmx"
        obj_Shared.g_WEB_SERVICE = obj_Shared.WEB_SERVICE.Yes
        obj_Shared.DefaultSettings_UID = 1
    End Sub

#Region "Helpers"

    ''' <summary>Opens the window for a group the way frmMain's menu does, with the user's saved conditions dropped first.</summary>
    Private Function OpenSearch(ByVal sGroup As String) As frmSearch
        ' The saved rows are keyed by group and by the user name cut by User(). Dropping them
        ' makes the window start from the group's default lines and scheme. Values are written
        ' into the statement because Local takes no parameters.
        Local("DELETE FROM ZAPRDATA WHERE COD_GROUP = '" & sGroup & "' AND CODINSP = '" & User() & "'")
        Local("DELETE FROM SORTDATA WHERE COD_GROUP = '" & sGroup & "' AND CODINSP = '" & User() & "'")
        Return Reopen(sGroup)
    End Function

    ''' <summary>The window of a group with the temporary table names frmMain's menu gives it, not yet shown.</summary>
    Friend Shared Function NewSearch(ByVal sGroup As String) As frmSearch
        ' Reading frm.Handle creates the window's handle before Show. Putting it into both names
        ' keeps two open windows apart: group "VAK" with handle 12345 gives "TMPVAK12345" and
        ' "TMPTMP12345".
        Dim frm As New frmSearch
        frm.m_sGroupName = sGroup
        frm.m_sTempTab = "TMP" + sGroup + CStr(frm.Handle)
        frm.SEC_TMP = "TMPTMP" + CStr(frm.Handle)
        frm.m_bAdd = False
        Return frm
    End Function

    ''' <summary>
    ''' Unlike OpenSearch, this keeps what an earlier window saved.
    ''' SchemeAndSortAreKeptForTheNextWindow relies on that.
    ''' </summary>
    Private Function Reopen(ByVal sGroup As String) As frmSearch
        Dim frm As frmSearch = NewSearch(sGroup)
        m_Messages.Clear()
        ' The timer runs through Show and DoEvents, so any box raised while the window loads is
        ' answered and recorded in m_Messages instead of blocking the test.
        m_Timer = New Timer With {.Interval = 100}
        m_Timer.Start()
        frm.Show()
        Application.DoEvents()
        m_Timer.Stop()
        Return frm
    End Function

    Private Shared Function User() As String
        ' Strings.Left returns a shorter name whole, so only names longer than 13 characters are
        ' cut. OpenSearch deletes the saved rows under this same cut name.
        Return Strings.Left(Environment.UserName, 13)
    End Function

    ' The OleDb parameter type is ambiguous here (System.Data and the program's stand-in), so values are written in.
    Private Shared Sub Local(ByVal sSql As String)
        OleDbHelper.ExecuteNonQuery(obj_Shared.ConnectionString, CommandType.Text, sSql)
    End Sub

    ''' <summary>A count straight from the central database, which the other tests also add vacancies to.</summary>
    Private Shared Function Central(ByVal sSql As String) As Integer
        ' CInt narrows the count MySQL returns. Update, insert and delete statements are also sent
        ' through here. ExecuteScalar gives Nothing for them, CInt makes that 0, and callers
        ' ignore it.
        Using conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.kadinternetConnectionString1)
            conn.Open()
            Using cmd As New MySql.Data.MySqlClient.MySqlCommand(sSql, conn)
                Return CInt(cmd.ExecuteScalar())
            End Using
        End Using
    End Function

    Private Shared Function RowOf(ByVal frm As frmSearch, ByVal sField As String, Optional ByVal nth As Integer = 1) As Integer
        ' Row 0 is the header. Column 9 holds each line's field name, and nth picks among repeated
        ' lines of one field. For example, after cmdAddLine, oplatafrom has two lines, and nth = 2
        ' skips the first match. If no line matches, the result is -1.
        For r As Integer = 1 To frm.fgQ.Rows - 1
            If frm.fgQ.get_TextMatrix(r, 9) = sField Then
                nth -= 1
                If nth = 0 Then Return r
            End If
        Next
        Return -1
    End Function

    ''' <summary>Types a value into the condition cell of a field's line and presses Enter, as the user does.</summary>
    Private Sub TypeValue(ByVal frm As frmSearch, ByVal sField As String, ByVal sValue As String, Optional ByVal nth As Integer = 1)
        ' Column 6 is the condition cell. MSHFlexGridEdit with Space opens txtEdit over it, and
        ' the text is set straight into the editor.
        frm.fgQ.Row = RowOf(frm, sField, nth)
        frm.fgQ.Col = 6
        frm.MSHFlexGridEdit(frm.fgQ, frm.txtEdit, Keys.Space)
        frm.txtEdit.Text = sValue
        ' Enter may raise a modal box, for example the one for a wrong date. The timer answers it
        ' and records its text, so the call returns.
        m_Timer = New Timer With {.Interval = 100}
        m_Timer.Start()
        frm.txtEdit_KeyDown(frm.txtEdit, New KeyEventArgs(Keys.Enter))
        Application.DoEvents()
        m_Timer.Stop()
    End Sub

    ''' <summary>Hands each character to the control's own key press, as typing does.</summary>
    Private Sub PressKeys(ByVal ctl As Control, ByVal sKeys As String)
        ' Control.OnKeyPress is protected, so it is called by reflection. That runs the control's
        ' own KeyPress handlers for each character, as typing does. No KeyDown or KeyUp is raised.
        For Each c As Char In sKeys
            GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, New Object() {New KeyPressEventArgs(c)})
        Next
    End Sub

    ''' <summary>Runs the search; the "what to open" dialog is answered with a new query, after its SQL and count are read.</summary>
    Private Function Find(ByVal frm As frmSearch) As String
        m_sSql = Nothing
        m_lCount = -1
        m_Messages.Clear()
        ' The click returns only after the "what to open" dialog it raises is closed. The tick
        ' reads the SQL and count from that dialog and then presses one of its buttons. If no
        ' dialog appears, the result stays Nothing and the count stays -1.
        m_Timer = New Timer With {.Interval = 100}
        m_Timer.Start()
        frm.cmdFind.PerformClick()
        m_Timer.Stop()
        Return m_sSql
    End Function

    ' Mono's SendKeys sends to the window that holds the X input focus, taken for a form.
    Private Declare Function XSetInputFocus Lib "libX11.so.6" (ByVal display As IntPtr, ByVal window As IntPtr, ByVal revertTo As Integer, ByVal time As IntPtr) As Integer

    ''' <summary>Gives the X input focus to a window, as a closed window leaves it to its parent; 1 (PointerRoot) is the start's.</summary>
    Private Shared Sub FocusX(ByVal window As IntPtr)
        ' The X display of Mono's X11 driver sits in a private static field, read here by
        ' reflection. In XSetInputFocus, 2 is RevertToParent, and IntPtr.Zero passes CurrentTime
        ' as the time.
        Dim driver As Type = GetType(Form).Assembly.GetType("System.Windows.Forms.XplatUIX11")
        XSetInputFocus(CType(driver.GetField("DisplayHandle", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing), IntPtr), window, 2, IntPtr.Zero)
    End Sub

    Private Sub m_Timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles m_Timer.Tick
        ' Only the first visible matching form is answered per tick, so stacked dialogs are
        ' handled one tick apart. Exit For right after each answer leaves the loop before the
        ' collection, which the click may change, is read again.
        For Each f As Form In Application.OpenForms
            If TypeOf f Is frmWhatOpen AndAlso f.Visible Then
                Dim frmWhat As frmWhatOpen = DirectCast(f, frmWhatOpen)
                ' The count shown by the dialog and its SQL with the ORDER BY part are what the
                ' tests check.
                m_sSql = frmWhat.m_strSql & frmWhat.m_strOrderBy
                m_lCount = frmWhat.m_intRec
                If m_bTable Then frmWhat.cmdTab.PerformClick() Else frmWhat.cmdFind.PerformClick()
                Exit For
            ElseIf f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                ' Message boxes are found by type name, and their text is read from the private
                ' field msgbox_text. Setting DialogResult ends the modal loop.
                m_Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.DialogResult = DialogResult.OK
                Exit For
            ElseIf TypeOf f Is ThreadExceptionDialog AndAlso f.Visible Then
                m_Messages.Add(f.Text)
                ' Ignore lets the window go on after an unhandled exception. The dialog's title is
                ' recorded, so checks for "no message" fail on it.
                f.DialogResult = DialogResult.Ignore
                Exit For
            End If
        Next
    End Sub

#End Region

    <Test()> Public Sub FindCountsTextNumberAndDateConditions()
        ' The Russian regional settings the program starts with: "," is their decimal separator.
        Dim oCulture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("ru-RU")
        Dim frm As frmSearch = OpenSearch("VAK")
        Try
            ' The fields come from the local search tables. A missing field would make RowOf
            ' return -1.
            Check.That(RowOf(frm, "doljnost") > 0 And RowOf(frm, "namekr") > 0, "the grid holds the group's fields from the local search metadata")
            TypeValue(frm, "doljnost", "021001")
            TypeValue(frm, "oplatafrom", "120000")
            ' The date is typed in the day.month.year form that STR_TO_DATE is given.
            TypeValue(frm, "date_add", "03.03.2010")
            Dim sSql As String = Find(frm)
            Check.Equal("", String.Join(" | ", m_Messages), "no message")
            Check.That(sSql.StartsWith("SELECT DISTINCT kadrvac.* FROM kadrvac"), "the select of the vacancy register: " & sSql)
            ' Text conditions are wrapped in IFNULL and written as N'' literals, number conditions
            ' are written bare, and date conditions go through STR_TO_DATE.
            Check.That(sSql.Contains("(IFNULL(kadrvac.doljnost,'') = N'021001')"), "the text condition: " & sSql)
            Check.That(sSql.Contains("(kadrvac.oplatafrom = 120000)"), "the number condition: " & sSql)
            Check.That(sSql.Contains("STR_TO_DATE('03.03.2010', "), "the date condition: " & sSql)
            Check.Equal(1, m_lCount, "vacancies with that position, pay and date")

            ' Typing again into the same line replaces its condition. Because Find resets the
            ' count to -1, a 0 proves the dialog was shown with no rows.
            TypeValue(frm, "doljnost", "000000")
            Find(frm)
            Check.Equal(0, m_lCount, "no vacancy with that position")
        Finally
            frm.Close()
            ' The runner runs every test on this one thread, so the culture is put back for the
            ' tests that follow.
            Threading.Thread.CurrentThread.CurrentCulture = oCulture
        End Try
    End Sub

    <Test()> Public Sub BadDateIsRefused()
        Dim frm As frmSearch = OpenSearch("VAK")
        Try
            ' Month 13 does not exist, so the date is refused on Enter, and the box is closed by
            ' the tick.
            TypeValue(frm, "date_end", "31.13.2010")
            Check.Equal("Ошибочная дата !", String.Join(" | ", m_Messages), "the message")
            Check.Equal("", frm.fgQ.get_TextMatrix(frm.fgQ.Row, 6), "the date is not taken")
            ' Escape ends the edit before the window is closed.
            frm.txtEdit_KeyDown(frm.txtEdit, New KeyEventArgs(Keys.Escape))
        Finally
            frm.Close()
        End Try
    End Sub

    <Test()> Public Sub TextTypedAfterAClickIsTakenAsTyped()
        Dim frm As frmSearch = OpenSearch("VAK")
        Try
            frm.fgQ.Row = RowOf(frm, "utprof")
            frm.fgQ.Col = 6
            ' Typed and given up with Escape, then typed again after a click on the cell.
            For Each sTyped As String In New String() {"Прог", "Бух*"}
                frm.MSHFlexGridEdit(frm.fgQ, frm.txtEdit, Keys.Space)
                PressKeys(frm.txtEdit, sTyped)
                frm.txtEdit_KeyDown(frm.txtEdit, New KeyEventArgs(If(sTyped = "Прог", Keys.Escape, Keys.Enter)))
            Next
            Dim sSql As String = Find(frm)
            Check.That(sSql.Contains("'Бух%'"), "the condition as typed: " & sSql)
            ' The expected count is read from the central database, not fixed, so rows added by
            ' other tests do not break it.
            Check.Equal(Central("SELECT COUNT(*) FROM kadrvac WHERE utprof LIKE 'Бух%'"), m_lCount, "vacancies of that profession")
        Finally
            frm.Close()
        End Try
    End Sub

    <Test()> Public Sub TextTypedStraightOntoTheGridIsTakenAsTyped()
        ' The Russian regional settings, whose ANSI code page the grid's KeyAscii follows.
        Dim oCulture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("ru-RU")
        Dim frm As frmSearch = OpenSearch("VAK")
        Try
            frm.fgQ.Row = RowOf(frm, "utprof")
            frm.fgQ.Col = 6
            ' The first letter goes to the grid, which opens the editor; the rest to the editor.
            m_Timer = New Timer With {.Interval = 100}
            m_Timer.Start()
            ' The timer runs through these keys so that a box raised by them cannot block the
            ' test.
            PressKeys(frm.fgQ, "П")
            PressKeys(frm.txtEdit, "рог*")
            frm.txtEdit_KeyDown(frm.txtEdit, New KeyEventArgs(Keys.Enter))
            m_Timer.Stop()
            Dim sSql As String = Find(frm)
            Check.That(sSql.Contains("'Прог%'"), "the condition as typed: " & sSql)
            Check.Equal(Central("SELECT COUNT(*) FROM kadrvac WHERE utprof LIKE 'Прог%'"), m_lCount, "vacancies of that profession")
        Finally
            frm.Close()
            Threading.Thread.CurrentThread.CurrentCulture = oCulture
        End Try
    End Sub

    <Test()> Public Sub NotNegatesATextCondition()
        Dim frm As frmSearch = OpenSearch("VAK")
        Try
            TypeValue(frm, "doljnost", "021001")
            ' cmdNot negates the current line, which is the one TypeValue just left.
            frm.cmdNot.PerformClick()
            Dim sSql As String = Find(frm)
            Check.That(sSql.Contains("(NOT(IFNULL(kadrvac.doljnost,'') = N'021001'))"), "the condition is negated: " & sSql)
            ' The central count also uses IFNULL, so vacancies with no position count as "another
            ' position", as in the built condition.
            Check.Equal(Central("SELECT COUNT(*) FROM kadrvac WHERE IFNULL(doljnost, '') <> '021001'"), m_lCount, "vacancies with another position")
        Finally
            frm.Close()
        End Try
    End Sub

    <Test()> Public Sub AddedLineJoinsWithOrThenAnd()
        Dim frm As frmSearch = OpenSearch("VAK")
        Try
            frm.fgQ.Row = RowOf(frm, "oplatafrom")
            ' With the oplatafrom line current, cmdAddLine adds a second line for the same field.
            ' Either order of the two lines in the SQL is accepted.
            frm.cmdAddLine.PerformClick()
            TypeValue(frm, "oplatafrom", "90000", 1)
            TypeValue(frm, "oplatafrom", "150000", 2)
            Dim sSql As String = Find(frm)
            Check.That(sSql.Contains("(kadrvac.oplatafrom = 90000) OR (kadrvac.oplatafrom = 150000)") Or sSql.Contains("(kadrvac.oplatafrom = 150000) OR (kadrvac.oplatafrom = 90000)"), "a new line is joined with OR: " & sSql)
            Check.Equal(Central("SELECT COUNT(*) FROM kadrvac WHERE oplatafrom IN (90000, 150000)"), m_lCount, "vacancies with either pay")

            ' The current row is still the added line, so editing column 2 opens its relation
            ' choice, and optAnd changes it from OR to AND.
            frm.fgQ.Col = 2
            frm.MSHFlexGridEdit(frm.fgQ, frm.txtEdit, Keys.Space)
            frm.optAnd.Checked = True
            sSql = Find(frm)
            Check.That(sSql.Contains(" AND (kadrvac.oplatafrom = "), "the relation is changed to AND: " & sSql)
            Check.Equal(0, m_lCount, "no vacancy has both pays")
        Finally
            frm.Close()
        End Try
    End Sub

    <Test()> Public Sub ClassifierCodeComparesTheCode()
        ' A classifier field of the vacancy register: the profession code, decoded by sprprf.
        Local("INSERT INTO DB_FIELD (DBLINK_COD, NAME_FIELD, NAME_POLN, FIELD_TYPE, CL_NAME, MASK_LEN, FIELD_DEC, BASE_ALIAS, MAY_POISK, MAY_SORT) " & _
              "SELECT 'kadrvac', 'codprof', 'Код профессии', 'C', 'sprprf', 6, 0, 'kadrvac', 1, 0 FROM DB_LIST WHERE BASE_ALIAS = 'kadrvac' " & _
              "AND NOT EXISTS (SELECT * FROM DB_FIELD WHERE DBLINK_COD = 'kadrvac' AND NAME_FIELD = 'codprof')")
        Dim frm As frmSearch = OpenSearch("VAK")
        Try
            frm.fgQ.Row = RowOf(frm, "codprof")
            frm.fgQ.Col = 5
            ' Editing column 5 switches the line between code and name. "K" marks code.
            frm.MSHFlexGridEdit(frm.fgQ, frm.txtEdit, Keys.Space)
            Check.Equal("K", frm.fgQ.get_TextMatrix(frm.fgQ.Row, 5), "the line is switched to the code")
            TypeValue(frm, "codprof", "202")
            Dim sSql As String = Find(frm)
            Check.That(sSql.Contains("(kadrvac.codprof = '202')"), "the code is compared on the register: " & sSql)
            Check.Equal(Central("SELECT COUNT(*) FROM kadrvac WHERE codprof = '202'"), m_lCount, "vacancies of that profession")

            frm.fgQ.Col = 5
            ' The second switch compares the name instead. The register is left-joined to sprprf
            ' under the alias codprof1, and NAME_KR_R is matched.
            frm.MSHFlexGridEdit(frm.fgQ, frm.txtEdit, Keys.Space)
            TypeValue(frm, "codprof", "Бухгалтер")
            sSql = Find(frm)
            Check.That(sSql.Contains("LEFT OUTER JOIN sprprf codprof1 ON kadrvac.codprof = codprof1.COD"), "the classifier is joined: " & sSql)
            Check.Equal(Central("SELECT COUNT(*) FROM kadrvac INNER JOIN sprprf ON kadrvac.codprof = sprprf.COD WHERE sprprf.NAME_KR_R = 'Бухгалтер'"), m_lCount, "vacancies whose profession has that name")

            ' Back on the code, "<>" with a pattern leaves out the codes it matches.
            frm.fgQ.Col = 5
            frm.MSHFlexGridEdit(frm.fgQ, frm.txtEdit, Keys.Space)
            frm.fgQ.Col = 4
            frm.MSHFlexGridEdit(frm.fgQ, frm.txtEdit, Keys.Space)
            frm.cboEdit.Text = "<>"
            ' Column 4 holds the sign. EditKeyCodeCb with Enter takes "<>" from the combo. With a
            ' "*" pattern, "<>" becomes NOT LIKE. The double spaces in the expected text are as
            ' the window builds it.
            frm.EditKeyCodeCb(frm.fgQ, frm.cboEdit, Keys.Enter, 0)
            TypeValue(frm, "codprof", "202*")
            sSql = Find(frm)
            Check.That(sSql.Contains("(NOT(kadrvac.codprof  LIKE  '202%'))"), "the pattern is negated: " & sSql)
            Check.Equal(Central("SELECT COUNT(*) FROM kadrvac WHERE NOT codprof LIKE '202%'"), m_lCount, "vacancies of other professions")
        Finally
            frm.Close()
        End Try
    End Sub

    <Test()> Public Sub SchemeAndSortAreKeptForTheNextWindow()
        Dim frm As frmSearch = OpenSearch("VAK")
        Try
            ' Tab 1 is the field scheme. The unchecked phone field is saved out of it.
            frm.SSTab1.SelectedIndex = 1
            frm.lvwList.Items("uchet_infophonek").Checked = False
            frm.cmdSaveShem.PerformClick()
            frm.SSTab1.SelectedIndex = 2
            For Each sKey As String In New String() {"kadrvacoplatafrom", "kadrvacdate_add"}
                frm.lvwFields.Items(sKey).Focused = True
                frm.cmdAddSort.PerformClick()
            Next
            ' lvwList here holds the chosen sort fields in the order they were added. Item 1 is
            ' date_add, and cmdUp moves it first.
            frm.lvwList.Items(1).Focused = True
            frm.cmdUp.PerformClick()
            frm.cmdSaveSort.PerformClick()
        Finally
            frm.Close()
        End Try

        ' Reopen keeps the saved scheme and sort. The next OpenSearch of "VAK" in any test deletes
        ' them.
        frm = Reopen("VAK")
        Try
            Check.Equal(-1, RowOf(frm, "phonek"), "the unchecked field is left out of the grid")
            Check.That(RowOf(frm, "address") > 0, "the checked fields stay")
            Check.That(frm.picSort.Visible, "the sort mark is shown")
            Dim sSql As String = Find(frm)
            Check.That(sSql.EndsWith(" ORDER BY kadrvac.date_add,kadrvac.oplatafrom"), "the search is ordered by the saved sort: " & sSql)
            frm.SSTab1.SelectedIndex = 2
            Check.Equal("kadrvacdate_add", frm.lvwList.Items(0).Name, "first sort field")
            Check.Equal("kadrvacoplatafrom", frm.lvwList.Items(1).Name, "second sort field")
        Finally
            frm.Close()
        End Try
    End Sub

    <Test()> Public Sub TableFormListsTheEmployersAndOpensTheirCard()
        ' Activities picked on the card (Директор, Программист) beside the seeds' Руководители and Специалисты.
        Central("UPDATE uchet_info SET viddejt = IF(NPP = 3, '101', '201') WHERE NPP IN (3, 4)")
        Dim frm As frmSearch = OpenSearch("POU")
        Dim frmList As frmOrg_view = Nothing
        Try
            m_bTable = True
            Find(frm)
            Check.Equal("", String.Join(" | ", m_Messages), "no message")
            frmList = Application.OpenForms.OfType(Of frmOrg_view)().FirstOrDefault()
            Check.That(frmList IsNot Nothing, "the list window is open")
            Check.That(m_lCount > 0, "employers are found")
            Check.Equal(m_lCount, frmList.dgvPOU.Rows.Count, "the list shows every employer found")
            For Each row As DataGridViewRow In frmList.dgvPOU.Rows
                Dim sCode As String = row.Cells("cmbviddejt").Value.ToString
                ' A FormattedValue that differs from the stored code shows the combo column turned
                ' the code into a name. Rows without a code are skipped.
                Check.That(sCode = "" OrElse CStr(row.Cells("cmbviddejt").FormattedValue) <> sCode, "the list names activity " & sCode)
            Next
            Dim sListed As String = CStr(frmList.dgvPOU.CurrentRow.Cells("cmbviddejt").FormattedValue)
            ' btnEdit opens the card of the current row as a child of frmMain's default instance,
            ' which is where the card is looked up.
            frmList.btnEdit.PerformClick()
            ' The card opens in the main window, which this test does not show.
            Dim frmCard As frmCardPOU = PelreTec.My.MyProject.Forms.frmMain.MdiChildren.OfType(Of frmCardPOU)().FirstOrDefault()
            Check.That(frmCard IsNot Nothing, "the card of the current employer is open")
            If frmCard IsNot Nothing Then
                Check.That(sListed <> "" AndAlso sListed = frmCard.cmbVIDDEJT.Text, "the list names the activity as the card does: " & sListed & " / " & frmCard.cmbVIDDEJT.Text)
                frmCard.Close()
            End If
        Finally
            m_bTable = False
            If frmList IsNot Nothing Then frmList.Close()
            frm.Close()
            Central("UPDATE uchet_info SET viddejt = IF(NPP = 3, '100', '200') WHERE NPP IN (3, 4)")
        End Try
    End Sub

    <Test()> Public Sub TableFormListsTheSeekersOfAgenciesAndMedia()
        ' A media seeker (PASSWD 3) beside the seed's agency one (PASSWD 2).
        Central("INSERT INTO modresreg (NPP, FAM, REGION, GOROD, PASSWD, DATEIZ, DATEBEG, uid, namepol) VALUES (90, 'Газета', '19010', '19011', '3', '2010-03-08', '2010-03-08', 1, 'Вечерняя Астана')")
        Try
            For Each sGroup As String In New String() {"SOISK2", "SOISK3"}
                Dim frm As frmSearch = OpenSearch(sGroup)
                Dim frmList As frmKPU_tabl = Nothing
                Try
                    ' Reset in the inner Finally, because each loop pass opens a fresh search
                    ' window.
                    m_bTable = True
                    Find(frm)
                    Check.Equal("", String.Join(" | ", m_Messages), sGroup & ": no message")
                    frmList = PelreTec.My.MyProject.Forms.frmMain.MdiChildren.OfType(Of frmKPU_tabl)().FirstOrDefault()
                    Check.That(frmList IsNot Nothing, sGroup & ": the list window is open")
                    Check.That(m_lCount > 0, sGroup & ": seekers are found")
                    ' The list fills on showing, which waits for its MDI parent, the main window, not shown here.
                    frmList.fil_grid()
                    Check.Equal(m_lCount, frmList.DS_KPU.modresreg.Rows.Count, sGroup & ": the list holds every seeker found")
                Finally
                    m_bTable = False
                    If frmList IsNot Nothing Then frmList.Close()
                    frm.Close()
                End Try
            Next
        Finally
            Central("DELETE FROM modresreg WHERE NPP = 90")
        End Try
    End Sub

    <Test()> Public Sub ScheduleAndPermanenceNamesFindTheirResumes()
        ' One resume of part-time, seasonal work for the while of the test, of another specialty than its seeker's (1201012).
        Central("INSERT INTO resume (NPP, CODREG, UTPROF, COD, TYPEJ, SHEDULE, DATEBEG, uid, COD_SPEC) VALUES (90, 1, 'Оператор', '201', '00000$592', '00000$553', '2010-03-05', 1, '5В070300')")
        Dim frm As frmSearch = OpenSearch("RES")
        Dim frmList As frmResume_tab = Nothing
        Try
            TypeValue(frm, "TYPEJ", "Неполный рабочий день")
            TypeValue(frm, "SHEDULE", "Сезонная")
            Dim sSql As String = Find(frm)
            Check.That(sSql.Contains("LEFT OUTER JOIN cl_total TYPEJ"), "the names are compared through the classifier: " & sSql)
            Check.Equal(1, m_lCount, "the resume of that schedule and permanence")

            ' The same conditions are searched again, this time answered with cmdTab, which opens
            ' the resume list.
            m_bTable = True
            Find(frm)
            frmList = PelreTec.My.MyProject.Forms.frmMain.MdiChildren.OfType(Of frmResume_tab)().FirstOrDefault()
            Check.That(frmList IsNot Nothing, "the list window is open")
            ' The grid fills on showing, which waits for its MDI parent, the main window, not shown here; its rows are read.
            Check.Equal("5В070300  Информационные системы", frmList.DS_RESUME.tabresume(0).deSPEC, "the list names the resume's own specialty")
        Finally
            m_bTable = False
            If frmList IsNot Nothing Then frmList.Close()
            frm.Close()
            Central("DELETE FROM resume WHERE NPP = 90")
        End Try
    End Sub

    <Test()> Public Sub ConditionCellOpensItsEditorAndListWhereverTheXFocusIs()
        Dim frm As frmSearch = OpenSearch("VAK")
        Try
            ' The grid gets the X input focus, so keys sent by the window reach a form of this
            ' test. The Finally block puts the starting focus back.
            FocusX(frm.fgQ.Handle)
            frm.fgQ.Row = RowOf(frm, "graf")
            frm.fgQ.Col = 6
            m_Timer = New Timer With {.Interval = 100}
            m_Timer.Start()
            frm.MSHFlexGridEdit(frm.fgQ, frm.txtEdit, Keys.Space)
            ' cmdTempCombo opens the value list of the current condition cell over the editor.
            frm.cmdTempCombo.PerformClick()
            Application.DoEvents()
            Check.That(frm.txtEdit.Visible And frm.lvwList.Visible, "the editor and the list of schedules are open")
            frm.txtEdit_KeyDown(frm.txtEdit, New KeyEventArgs(Keys.Escape))
            ' The sign cell opens its list of signs.
            frm.fgQ.Col = 4
            frm.MSHFlexGridEdit(frm.fgQ, frm.txtEdit, Keys.Space)
            Application.DoEvents()
            ' The timer ran through the editor and the sign list, so any box they raised is in
            ' m_Messages.
            m_Timer.Stop()
            Check.Equal("", String.Join(" | ", m_Messages), "no message")
            Check.That(frm.cboEdit.Visible, "the list of signs is open")
            frm.fgQ.Focus()

            ' A yes/no value picked from its list is taken at once.
            frm.fgQ.Row = RowOf(frm, "fl_visible")
            frm.fgQ.Col = 6
            frm.cmdTempCombo.PerformClick()
            frm.lvwList.Items(0).Focused = True
            ' A carriage return pressed on the list takes the focused value into the cell without
            ' a further Enter.
            PressKeys(frm.lvwList, vbCr)
            Check.Equal(frm.lvwList.Items(0).Text, frm.fgQ.get_TextMatrix(frm.fgQ.Row, 6), "the yes/no value is taken")
        Finally
            FocusX(New IntPtr(1))
            frm.Close()
        End Try
    End Sub

End Class
