Imports System.IO
Imports System.Reflection

''' <summary>
''' Start, sign-in and settings: the login dialog's branches and the office settings' checks, driven
''' through the program's own forms.
''' </summary>
Public Class StartTests
    ''' <summary>
    ''' Every sign-in in these tests types this service address into the login dialog, so all of
    ''' them go to the same endpoint.
    ''' </summary>
    Private Const SERVICE_URL As String = "http://localhost:8085/DalreTro.asmx"
    ''' <summary>
    ''' OFFICE is set before each sign-in and restored by ForgetOtherOffice. OTHER_OFFICE is the
    ''' code the settings tests save and then delete from CL_TOTAL.
    ''' </summary>
    Private Const OFFICE As String = "19010"
    Private Const OTHER_OFFICE As String = "75011"

    ''' <summary>
    ''' The database is expected beside the test binaries. The old-version test works on a copy of
    ''' it, so this file is not changed.
    ''' </summary>
    Private ReadOnly m_DbPath As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DalreTro104.MDB")

    ''' <summary>Runs the action, closing each message box it opens; returns their texts.</summary>
    Private Function Messages(ByVal action As Action) As List(Of String)
        ' The texts are kept in the order their boxes were closed. The list is empty when the
        ' action raised no box.
        Dim texts As New List(Of String)
        ' The timer ticks every 100 ms on the UI thread. A modal message box pumps messages while
        ' the action is blocked in it, so the tick can find and close the box.
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms
                                        If f.GetType().Name = "MessageBoxForm" Then
                                            ' The private msgbox_text field is read by reflection.
                                            ' When the form has no such field, the window caption
                                            ' is taken instead.
                                            Dim fi As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                            texts.Add(If(fi Is Nothing, f.Text, CStr(fi.GetValue(f))))
                                            f.Close()
                                            ' Only one box is closed per tick. Leaving the loop
                                            ' also stops the enumeration of OpenForms right after
                                            ' Close has changed that collection.
                                            Exit For
                                        End If
                                    Next
                                End Sub
        closer.Start()
        Try
            action()
        Finally
            ' The timer is stopped even when the action throws, so a leftover timer cannot close
            ' boxes raised by a later test.
            closer.Stop()
            closer.Dispose()
        End Try
        Return texts
    End Function

    ''' <summary>Fills the login dialog and presses OK; the dialog is left open for the checks.</summary>
    Private Function SignIn(ByVal sBasePath As String, ByVal sUser As String, ByVal sPass As String, ByRef texts As List(Of String)) As frmLogin
        Dim frm As New frmLogin
        frm.Show()
        frm.txtBasePath.Text = sBasePath
        ' The base password field is always cleared, so only the path, service user and service
        ' password vary between tests.
        frm.txtPassword.Text = ""
        frm.tbServPath.Text = SERVICE_URL
        frm.tbServUser.Text = sUser
        frm.tbServPass.Text = sPass
        ' Only boxes raised by the OK click are collected. They reach the caller through the ByRef
        ' list, while the still-open form is returned so its DialogResult can be checked.
        texts = Messages(Sub() frm.btnOK.PerformClick())
        Return frm
    End Function

    ''' <summary>
    ''' Every sign-in test calls this in its Finally block, so no login dialog stays open after a
    ''' failed check.
    ''' </summary>
    Private Sub CloseLogin(ByVal frm As frmLogin)
        ' Closing without OK before any sign-in ends the program, so the dialog is closed as OK.
        frm.DialogResult = DialogResult.OK
        frm.Close()
    End Sub

    Private Sub UseDatabase(ByVal sPath As String)
        ' The Jet OLE DB connection uses the given file with an empty database password. The
        ' old-version test switches it to a copied file for clsParam and then switches it back.
        My.MySettings.Default.Set_DalreTro_ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & sPath & ";Jet OLEDB:Database Password=;"
    End Sub

    <Test()> Public Sub SignInWithTheRightPassword()
        UseDatabase(m_DbPath)
        ' This office code is what the status-bar check expects the main form to show after
        ' sign-in.
        obj_Shared.DefaultSettings_CODUOZ = OFFICE
        Dim texts As List(Of String) = Nothing
        Dim frm As frmLogin = SignIn(m_DbPath, "operator", "operator", texts)
        Try
            Check.Equal(0, texts.Count, "no message on sign-in: " & String.Join(" | ", texts))
            Check.Equal(DialogResult.OK, frm.DialogResult, "the dialog ends with OK")
            Check.That(obj_Shared.oService IsNot Nothing, "the service client is shared")
            ' The service is expected to map the operator account to user id 1, which is also the
            ' id the header and full-access checks rely on.
            Check.Equal(1, obj_Shared.DefaultSettings_UID, "user id from the service")
            Check.That(obj_Shared.IsFullAccess, "user 1 has full access")
            Check.That(My.MyProject.Forms.frmMain.ToolStripStatusRegistered.Text.StartsWith("Орган занятости : "), "status bar shows the office: " & My.MyProject.Forms.frmMain.ToolStripStatusRegistered.Text)
            Check.That(My.MyProject.Forms.frmMain.Text.Contains("Пользователь: 1."), "header shows the user: " & My.MyProject.Forms.frmMain.Text)
        Finally
            CloseLogin(frm)
        End Try
    End Sub

    <Test()> Public Sub SignInRefusedWithAWrongPassword()
        UseDatabase(m_DbPath)
        obj_Shared.DefaultSettings_CODUOZ = OFFICE
        ' The shared client from earlier sign-ins is set aside and cleared, so the check can show
        ' that a refused sign-in leaves it Nothing. It is restored in Finally for later tests.
        Dim oSignedIn As DalreTroService.DalreTro = obj_Shared.oService
        obj_Shared.oService = Nothing
        Dim texts As List(Of String) = Nothing
        Dim frm As frmLogin = SignIn(m_DbPath, "operator", "wrong", texts)
        Try
            Check.That(texts.Contains("Ошибка авторизации пользователя"), "refused: " & String.Join(" | ", texts))
            Check.That(frm.DialogResult <> DialogResult.OK, "the dialog stays open")
            Check.That(obj_Shared.oService Is Nothing, "no service client after a refused sign-in")
        Finally
            CloseLogin(frm)
            obj_Shared.oService = oSignedIn
        End Try
    End Sub

    <Test()> Public Sub SignInWithAMissingFile()
        ' The path sits in a directory that should not exist. The message must repeat this exact
        ' path.
        Dim sMissing As String = Path.Combine(Path.GetTempPath(), "no-such-dir", "DalreTro104.MDB")
        Dim texts As List(Of String) = Nothing
        Dim frm As frmLogin = SignIn(sMissing, "operator", "operator", texts)
        Try
            Check.Equal(1, texts.Count, "one message")
            Check.Equal("Файл не найден: " & sMissing, texts(0), "missing file message")
        Finally
            CloseLogin(frm)
        End Try
    End Sub

    <Test()> Public Sub SignInToAnOldDatabaseVersion()
        ' A new GUID in the name keeps repeated runs from clashing over the same temporary file.
        Dim sOld As String = Path.Combine(Path.GetTempPath(), "start-old-" & Guid.NewGuid().ToString("N") & ".MDB")
        File.Copy(m_DbPath, sOld)
        Try
            UseDatabase(sOld)
            Dim oParam As New clsParam
            ' While the connection points at the copy, clsParam writes version 1.03 into that
            ' copy's settings.
            oParam(mdlConst.enTAB_NASTR.PAR_BD_VERSION) = "1.03"
            ' The setting is pointed back here, so the only way the old copy is reached is the
            ' path typed into the dialog.
            UseDatabase(m_DbPath)
            Dim texts As List(Of String) = Nothing
            Dim frm As frmLogin = SignIn(sOld, "operator", "operator", texts)
            Try
                Check.Equal(1, texts.Count, "one message: " & String.Join(" | ", texts))
                Check.That(texts(0).Contains("Версия БД: 1.03"), "version message: " & texts(0))
                Check.That(frm.DialogResult <> DialogResult.OK, "not signed in")
            Finally
                CloseLogin(frm)
            End Try
        Finally
            ' The copy is deleted even when a check or the sign-in fails.
            File.Delete(sOld)
        End Try
    End Sub

    ''' <summary>Opens the office settings, picks an office, fills the fields, and presses Save.</summary>
    Private Function SaveSettings(ByVal sCODUOZ As String, ByVal sEmail As String, ByVal sTimeOut As String) As List(Of String)
        UseDatabase(m_DbPath)
        Dim frm As New frmUO_Settings_local
        Try
            ' The form is shown inside Messages, so any box raised while it loads is also
            ' collected and closed.
            Return Messages(Sub()
                                frm.Show()
                                frm.cmbELNOLIN.SelectedValue = sCODUOZ
                                frm.txtName.Text = "Центр занятости"
                                frm.txtEmail.Text = sEmail
                                frm.txtTimeOut.Text = sTimeOut
                                frm.bSave.PerformClick()
                            End Sub)
        Finally
            ' The form is closed even when the action or a check throws.
            frm.Close()
        End Try
    End Function

    <Test()> Public Sub SettingsRefuseARegionHeading()
        ' This five-character value, padded with trailing spaces, is expected to be refused as a
        ' region heading rather than saved as an office.
        Dim texts As List(Of String) = SaveSettings("75   ", "cz@example.kz", "120")
        Check.Equal("Нельзя выбирать заголовок (название региона)", String.Join(" | ", texts), "a region heading is not an office")
    End Sub

    <Test()> Public Sub SettingsRefuseABadEmail()
        Dim texts As List(Of String) = SaveSettings(OTHER_OFFICE, "no-at-sign", "120")
        Check.Equal("Ошибка в написании E-mail.", String.Join(" | ", texts), "e-mail refused")
    End Sub

    <Test()> Public Sub SettingsRaiseAShortTimeout()
        Try
            ' A timeout of 30 is below the minimum. The form is expected to warn, raise it to 90
            ' and still save, which gives exactly two messages in that order.
            Dim texts As List(Of String) = SaveSettings(OTHER_OFFICE, "cz@example.kz", "30")
            Check.That(texts.Count = 2 AndAlso texts(0).StartsWith("Минимальное значение Таймаута") AndAlso texts(1).Contains("Сохранено"), "timeout raised, then saved: " & String.Join(" | ", texts))
            Check.Equal(90, My.MySettings.Default.CommandTimeoutSetting, "timeout kept at the minimum")
            ' Both the stored setting and the shared value in use must read 90, not the 30 that
            ' was typed.
            Check.Equal(90, obj_Shared.g_iCommandTimeout, "timeout in use")
            Check.Equal(OTHER_OFFICE, obj_Shared.DefaultSettings_CODUOZ, "office kept")
        Finally
            ' This removes the row saved for OTHER_OFFICE and puts OFFICE back, even when the
            ' checks fail.
            ForgetOtherOffice()
        End Try
    End Sub

    ''' <summary>Drops the other office's settings that a test saved, and signs the office back.</summary>
    Private Sub ForgetOtherOffice()
        ' The table adapter's connection is used, so the delete reaches the same database the
        ' settings form saved to. The "?" placeholder is positional, as OLE DB expects.
        Dim conn = New DS_CLTableAdapters.cl_totalTableAdapter().Connection
        conn.Open()
        Dim cmd = conn.CreateCommand()
        cmd.CommandText = "DELETE FROM CL_TOTAL WHERE CODUOZ = ?"
        Dim prm = cmd.CreateParameter()
        prm.Value = OTHER_OFFICE
        cmd.Parameters.Add(prm)
        cmd.ExecuteNonQuery()
        conn.Close()
        obj_Shared.DefaultSettings_CODUOZ = OFFICE
    End Sub

    <Test()> Public Sub SettingsKeptForTheNextStart()
        Dim texts As List(Of String) = Nothing
        ' A successful sign-in comes first, so the service user is already in the settings when
        ' they are saved and read back.
        CloseLogin(SignIn(m_DbPath, "operator", "operator", texts))
        Try
            texts = SaveSettings(OTHER_OFFICE, "cz@example.kz", "135")
            Check.That(texts.Count = 1 AndAlso texts(0).Contains("Сохранено"), "saved: " & String.Join(" | ", texts))
            ' Saved as at the program's exit (SaveMySettingsOnExit), then read as at its next start.
            My.MySettings.Default.Save()
            ' A fresh MySettings instance loads what Save wrote, rather than the values held in
            ' memory by Default.
            Dim nextStart As New My.MySettings
            Check.Equal(135, nextStart.CommandTimeoutSetting, "timeout at the next start")
            Check.Equal("operator", nextStart.Service_Connection_user, "service user at the next start")
        Finally
            ' The timeout is reset to 90 in memory, in the saved settings and in the shared value,
            ' so later tests start from the minimum.
            My.MySettings.Default.CommandTimeoutSetting = 90
            My.MySettings.Default.Save()
            obj_Shared.g_iCommandTimeout = 90
            ForgetOtherOffice()
        End Try
    End Sub
End Class
