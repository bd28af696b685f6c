Imports System.Environment
Friend Class frmLogin
    Public Sub New()

        ' Этот вызов является обязательным для конструктора формы.
        InitializeComponent()


    End Sub
    ''' <summary>
    ''' Closing without OK before any service client is shared ends the whole program at once, so
    ''' the password is not saved then. In every other case the typed database password is written
    ''' to the registry, even on Cancel.
    ''' </summary>
    Private Sub frmDB_config_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If DialogResult <> System.Windows.Forms.DialogResult.OK Then
            If oService Is Nothing Then End
        End If
        set_RegSetting("Jet OLEDB:Database Password", , txtPassword.Text)
    End Sub

    Private Sub frmDB_config_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Help.ShowHelp(Me, "help.chm", HelpNavigator.KeywordIndex, "Настройка")
    End Sub

    ''' <summary>
    ''' Prefills the form: the database path is the startup folder plus a fixed file name, and both
    ''' passwords are read back from the registry where OK and FormClosed store them.
    ''' </summary>
    Private Sub frmLogIn_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Path As String = Application.StartupPath
        txtBasePath.Text = Path & "\DalreTro104.MDB"
        txtUserID.Text = UserName
        txtPassword.Text = get_RegSetting("Jet OLEDB:Database Password")

        ' The client regime picks which service endpoint is offered, and the user can edit it
        ' before pressing OK.
        If g_CLIENT_REGIME = CLIENT_REGIME.RAB Then
            tbServPath.Text = "http://service-a.example/ElnolinService/Elnolin.asmx"
        Else
            tbServPath.Text = "http://service-b.example/ElnolinService/Elnolin.asmx"
        End If
        tbServUser.Text = My.MySettings.Default.Service_Connection_user
        tbServPass.Text = get_RegSetting("Service_Connection_pass")

    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBrowse.Click

        ' A chosen file that has vanished clears the path box, so a missing file is never kept as
        ' the path.
        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            If Not FileExists(OpenFileDialog1.FileName) Then
                MsgBox("База данных не найдена!", MsgBoxStyle.Exclamation, "Ошибка подключения к БД!")
                txtBasePath.Text = ""
            Else
                txtBasePath.Text = OpenFileDialog1.FileName
            End If
        End If

    End Sub

    ''' <summary>
    ''' OK does its checks in order: the local file, the local database version, the office
    ''' settings, the service reply, the service and remote versions, and the saved local version.
    ''' Any failure exits early with DialogResult unset, so the form stays open.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try

            Dim sVERS As String
            Dim CONNECT_STR As String


            If Not FileExists(txtBasePath.Text) Then
                MsgBox("Файл не найден: " & txtBasePath.Text)
                Exit Sub
            End If
            CONNECT_STR = "SELECT PARDECODE FROM TABNASTR WHERE PARCOD = 'VERS'"
            ' The connection is built from the typed path and password, not from saved settings. A
            ' wrong file or password therefore fails here, before anything is stored.
            sVERS = NzStr(OleDbHelper.ExecuteScalar( _
            "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & txtBasePath.Text & ";Jet OLEDB:Database Password=" & txtPassword.Text & ";", _
            System.Data.CommandType.Text, _
            CONNECT_STR))

            ' Both sides are compared as numbers, so "1.040" passes, while an empty value gives 0
            ' and fails.
            If Val("1.04") <> Val(sVERS) Then
                MsgBox("Для работы модуля требуется версия БД (базы данных) 1.04" & vbCrLf & _
                       "В файле " & txtBasePath.Text & " Версия БД: " & sVERS & vbCrLf & _
                       "Требуется загрузить и установить новую версию приложения.", MsgBoxStyle.Exclamation, "Версия приложения устарела.")
                Exit Sub
            End If

            If Not FileExists(txtBasePath.Text) Then
                MsgBox("База данных не найдена!", MsgBoxStyle.Exclamation, "Ошибка подключения к БД!")
                txtBasePath.Text = ""
                Exit Sub
            Else
                With My.MySettings.Default
                    ' The connection string is saved only after the version check passes.
                    .Set_DalreTro_ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
                                                      txtBasePath.Text & ";Jet OLEDB:Database Password=" & _
                                                      txtPassword.Text & ";"
                End With
            End If

            set_RegSetting("PathToDataBase", , txtBasePath.Text)

            ' The status bar shows the path as read back from the registry, not the text box.
            frmMain.ToolStripStatusLabelPath.Text = get_RegSetting("PathToDataBase")


            set_RegSetting("Jet OLEDB:Database Password", , txtPassword.Text)

            ' The office code must be numeric. If the settings dialog still leaves it unset, the
            ' stored connection string and path are cleared so the next start does not reuse them.
            If Not IsNumeric(DefaultSettings_CODUOZ) Then
                MsgBox("Параметры уполномоченного органа не установлены. Выполните настройки в меню 'Параметры УО'")
                Dim dFrmUO_Settings As frmUO_Settings_local = New frmUO_Settings_local
                dFrmUO_Settings.ShowDialog()

                If Not IsNumeric(DefaultSettings_CODUOZ) Then
                    MsgBox("Параметры уполномоченного органа не установлены. Дальнейшая работа невозможна.")

                    My.MySettings.Default.Set_DalreTro_ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source="
                    set_RegSetting("PathToDataBase", , "")
                    Application.Exit()
                    ' Ends here, as Cancel does in FormClosed: no sign-in without an office.
                    End
                End If
            End If

            Login(txtUserID.Text, txtPassword.Text)
            ' The client becomes the shared one only once signed in, so Cancel after a refused
            ' sign-in still ends the program.
            Dim oSrv As New DalreTroService.DalreTro
            oSrv.Url = tbServPath.Text

            Dim CODUOZ As String = Nothing
            ' CODUOZ, RDBVER and Report_Server are read after the call, so they act as outputs.
            ' RDBVER starts as "*.**", so if it comes back unchanged the 1.04 check below fails.
            Dim RDBVER As String = "*.**" ' <-- версия удалённой базы данных
            Dim Report_Server As String = Nothing
            Dim UID As String = tbServUser.Text
            Dim ServVERS As String = oSrv.HelloWorld(UID, tbServPass.Text, CODUOZ, RDBVER, Report_Server)

            ' In VB a string equals Nothing when it is empty, so an empty reply also counts as no
            ' answer.
            If ServVERS = Nothing Then
                MsgBox("Web-сервис не отвечает", MsgBoxStyle.Information)
                Exit Sub
            ElseIf ServVERS = "Param1" Then
                MsgBox("Ошибка авторизации пользователя", MsgBoxStyle.Information)
                Exit Sub
            End If

            My.MySettings.Default.Service_Report_Server = Report_Server

            ' An empty code from the service leaves the local office code as it was and only
            ' blanks the status label.
            If CODUOZ <> Nothing Then
                DefaultSettings_CODUOZ = CODUOZ
                frmMain.ToolStripStatusRegistered.Text = "Орган занятости : " & DefaultSettings_CODUOZ
            Else
                frmMain.ToolStripStatusRegistered.Text = ""

            End If

            ' The user ID and access flag are set before the version checks, so they stay set even
            ' if a check below exits.
            DefaultSettings_UID = UID
            ' Underscores wrap both the list and the ID so only whole entries match. With the list
            ' "adm_boss", the ID "boss" gives "_boss_" and matches, but "bo" gives "_bo_" and does
            ' not.
            If InStr(1, "_" & FULL_ACCESS_UID & "_", "_" & DefaultSettings_UID & "_") > 0 Then
                IsFullAccess = True
            Else
                IsFullAccess = False
            End If


            If ServVERS <> "1.04" Then
                MsgBox("Требуется версия WEB-СЕРВИСА 1.04, установлена версия " & ServVERS & vbCrLf & _
                       "Требуется загрузить и установить новую версию приложения.", MsgBoxStyle.Information, "Версия приложения устарела.")
                Exit Sub
            End If


            If RDBVER <> "1.04" Then
                MsgBox("Требуется версия УДАЛЁННОЙ БД 1.04, установлена версия " & RDBVER & vbCrLf & _
                       "Требуется загрузить и установить новую версию приложения.", MsgBoxStyle.Information, "Версия приложения устарела.")
                Exit Sub
            End If
            ' This check uses the shared ConnectionString, not the one built from the text boxes.
            ' If the query yields Nothing, ToString throws and the Catch reports it.
            Dim vers As String = OleDbHelper.ExecuteScalar(ConnectionString, CommandType.Text, "SELECT ParDecode from TABNASTR WHERE ParCod = 'VERS'").ToString
            If vers <> "1.04" Then
                MsgBox("Требуется версия ЛОКАЛЬНОЙ БД 1.04, установлена версия " & vers & vbCrLf & _
                      "Требуется загрузить и установить новую версию приложения.", MsgBoxStyle.Information, "Версия приложения устарела.")
                Exit Sub
            End If

            ' The client is shared only after every check passes, which is what lets FormClosed
            ' skip End.
            oService = oSrv
            My.MySettings.Default.Service_Connection_path = tbServPath.Text
            My.MySettings.Default.Service_Connection_user = tbServUser.Text
            set_RegSetting("Service_Connection_pass", , tbServPass.Text)

            WriteCL_UOZtoHeader()

            ' Setting DialogResult closes the form, and FormClosed then saves the password again.
            DialogResult = Windows.Forms.DialogResult.OK


        Catch ex As Exception
            ' Any exception, including a failed service call, is only shown. The form stays open
            ' for another try.
            MsgBox(ex.Message)

        End Try
    End Sub
End Class
