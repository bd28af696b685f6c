''' <summary>
''' Classifier pickers, the message report and the server reports, through their windows as the
''' program opens them.
''' </summary>
Public Class CatalogsTests

    ' Closes the message boxes a path under test opens, and keeps their texts.
    Private ReadOnly m_Messages As New List(Of String)
    Private WithEvents m_Closer As Timer

    Private Sub CloseMessageBoxes(ByVal sender As Object, ByVal e As EventArgs) Handles m_Closer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            ' The main window's Load asks for the sign-in; the test is already signed in.
            If TypeOf f Is frmLogin Then f.DialogResult = DialogResult.OK
            If f.GetType().Name = "MessageBoxForm" Then
                Dim fText As Reflection.FieldInfo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                m_Messages.Add(If(fText Is Nothing, f.Text, CStr(fText.GetValue(f))))
                f.Close()
            End If
        Next
    End Sub

    Private Sub StartClosingMessageBoxes()
        m_Messages.Clear()
        m_Closer = New Timer With {.Interval = 200}
        m_Closer.Start()
    End Sub

    Private Sub StopClosingMessageBoxes()
        m_Closer.Stop()
        m_Closer.Dispose()
    End Sub

    ' The picker of the vacancy card and the search window: the search tab finds by part of a name,
    ' and OK hands the chosen code and name back.
    <Test> Public Sub ProfPickerSearchHandsBackCodeAndName()
        Dim f As New frmGetProf(Utils.MAY_SELECT_GROUP_IN_CLASS.No)
        f.Show()
        Try
            f.tbProf.SelectedIndex = 1
            f.txtSearch_tab.Text = "рограммис"
            f.btnSearch_tab.PerformClick()
            Check.Equal(1, f.DataGridView3.Rows.Count, "rows found by part of the name")
            f.cmdOK.PerformClick()
            Check.Equal(DialogResult.OK, f.DialogResult, "the picker's answer")
            Check.Equal("201", f.ProfCod, "code handed back")
            Check.Equal("201 Программист", f.ProfDeCod, "name handed back")
        Finally
            f.Dispose()
        End Try
    End Sub

    ' OK with nothing found asks to choose and hands nothing back.
    <Test> Public Sub ProfPickerWithNothingChosenHandsNothingBack()
        Dim f As New frmGetProf(Utils.MAY_SELECT_GROUP_IN_CLASS.No)
        f.Show()
        StartClosingMessageBoxes()
        Try
            f.tbProf.SelectedIndex = 1
            f.txtSearch_tab.Text = "нет такой профессии"
            f.btnSearch_tab.PerformClick()
            f.cmdOK.PerformClick()
            Check.That(f.DialogResult <> DialogResult.OK, "no OK answer")
            Check.Equal(Nothing, f.ProfCod, "no code handed back")
            Check.Equal("Выберите значение", m_Messages.FirstOrDefault(), "message")
        Finally
            StopClosingMessageBoxes()
            f.Dispose()
        End Try
    End Sub

    Private Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        Dim conn = New DS_TORTEDEXTableAdapters.REPORTMEMOTableAdapter().Connection
        conn.Open()
        Try
            Dim cmd = conn.CreateCommand()
            cmd.CommandText = sql
            For Each v As Object In values
                Dim p = cmd.CreateParameter()
                p.Value = v
                cmd.Parameters.Add(p)
            Next
            cmd.ExecuteNonQuery()
        Finally
            conn.Close()
        End Try
    End Sub

    ' Отчёт сообщений as the main menu opens it: edit one message, move to the other and delete it,
    ' save through TestService; the local database holds the edit and not the deleted row. A message
    ' added then is saved once and gets its key; saving again finds nothing to save.
    <Test> Public Sub MessageReportSavesEditAndDelete()
        Dim sIns As String = "INSERT INTO REPORTMEMO (CODUOZ, NAME, DATEIZ, [TEXT]) VALUES ('19010', ?, ?, ?)"
        Execute("DELETE FROM REPORTMEMO WHERE NAME IN ('Старое', 'Новое', 'Добавленное')")
        Execute(sIns, "Старое", New Date(2020, 1, 1), "удалить")
        Execute(sIns, "Новое", New Date(2099, 1, 1), "исходный текст")

        Dim f As New frmReportMemo(TestService.REPORTMEMOFillFree("SELECT * FROM REPORTMEMO "))
        f.Show()
        StartClosingMessageBoxes()
        Try
            Check.Equal("исходный текст", f.txtTEXT.Text, "the newest message comes first")
            f.txtTEXT.Text = "исправленный текст"
            f.txtTEXT.DataBindings("Text").WriteValue()
            f.BindingNavigatorMoveLastItem.PerformClick()
            Check.Equal("удалить", f.txtTEXT.Text, "moved to the older message")
            f.BindingNavigatorDeleteItem.PerformClick()
            f.btnSAVE.PerformClick()
            Check.Equal("Cохранено.", m_Messages.FirstOrDefault(), "save message")

            m_Messages.Clear()
            Dim added As DataRowView = CType(f.REPORTMEMOBindingSource.AddNew(), DataRowView)
            added("CODUOZ") = "19010" : added("NAME") = "Добавленное" : added("DATEIZ") = New Date(2099, 1, 2) : added("TEXT") = "новый текст" : added.EndEdit()
            f.btnSAVE.PerformClick()
            Check.Equal("Cохранено.", m_Messages.FirstOrDefault(), "save message of the added message")
            Dim rows() As DataRow = f.DS_CL1.REPORTMEMO.Select("NAME = 'Добавленное'")
            Check.Equal(1, rows.Length, "the added message stays in the window")
            Check.Equal(TestService.REPORTMEMOFillFree("SELECT * FROM REPORTMEMO WHERE NAME = 'Добавленное'")(0).CODREP, rows(0)("CODREP"), "with the database's key")
            f.btnSAVE.PerformClick()
            Check.Equal("Изменений не было", m_Messages.LastOrDefault(), "second save")
        Finally
            StopClosingMessageBoxes()
            f.Dispose()
        End Try

        Dim dt As DS_TORTEDEX.REPORTMEMODataTable = TestService.REPORTMEMOFillFree("SELECT * FROM REPORTMEMO ")
        Check.Equal(1, dt.Select("NAME = 'Новое' AND [TEXT] = 'исправленный текст'").Length, "edited message saved")
        Check.Equal(0, dt.Select("NAME = 'Старое'").Length, "deleted message gone")
        Check.Equal(1, dt.Select("NAME = 'Добавленное'").Length, "added message saved once")
    End Sub

    ' Серверные отчеты as the main menu opens them: a report chosen in the list, its parameters, and
    ' Выполнить opens the report window on the URL that the report server stand-in answers.
    Private Function RunReport(ByVal main As frmMain, ByVal iItem As Integer, ByVal bArhiv As Boolean) As String
        Dim frm As New frmChoiceReport
        frm.MdiParent = main
        frm.Show()
        frm.ListBox1.SelectedIndex = iItem
        frm.cmdSelect.PerformClick()
        Dim p As frmORepParam = main.MdiChildren.OfType(Of frmORepParam)().Single()
        p.chkArhiv.Checked = bArhiv
        p.btnExecute.PerformClick()
        Dim r As frm_Reports = main.MdiChildren.OfType(Of frm_Reports)().Single()
        Dim sUrl As String = r.txtPath.Text
        r.Close()
        frm.Close()
        Using wc As New Net.WebClient With {.Encoding = Text.Encoding.UTF8}
            Return wc.DownloadString(sUrl)
        End Using
    End Function

    <Test> Public Sub ServerReportUrlsCarryEachReportsParameters()
        Dim sConn As String = obj_Shared.ConnectionString
        Dim main As New frmMain
        StartClosingMessageBoxes()
        Try
            main.Show()
            My.MySettings.Default.Set_DalreTro_ConnectionString = sConn
            Dim sToday As String = CStr(Today())
            Dim sPage As String = RunReport(main, 0, False)
            Check.That(sPage.Contains("<span id=""report"">/01. Сведения о возрасте интернет соискателей</span>"), "report 01 named: " & sPage)
            Check.That(sPage.Contains("<td>dat2</td><td>" & sToday & "</td>"), "report 01 date")
            Check.That(sPage.Contains("<td>isArhiv</td><td> 0</td>"), "report 01 archive flag")
            Check.That(sPage.Contains("<td>puid</td><td>" & obj_Shared.DefaultSettings_UID & "</td>"), "report 01 user")
            Check.That(Not sPage.Contains("ELNOLIN"), "report 01 has no region")

            sPage = RunReport(main, 6, True)
            Check.That(sPage.Contains("<span id=""report"">/04. Сведения о соотношении количества вакансий и резюме в разрезе профессий</span>"), "report 04 named: " & sPage)
            Check.That(sPage.Contains("<td>isArhiv</td><td> 1</td>"), "report 04 archive flag")
            Check.That(sPage.Contains("<td>ELNOLIN</td><td>00</td>"), "report 04 region")
            Check.That(sPage.Contains("<td>gr</td><td>1</td>"), "report 04 detail")
            Check.That(sPage.Contains("<td>sort</td><td>COD</td>"), "report 04 sort")
        Finally
            StopClosingMessageBoxes()
            main.Dispose()
            My.MySettings.Default.Set_DalreTro_ConnectionString = sConn
        End Try
    End Sub

End Class
