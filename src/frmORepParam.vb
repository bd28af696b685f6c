''' <summary>
''' Collects report parameters from whichever input controls are visible and builds a report-server
''' URL from them. The URL is then opened in a browser child window inside the main MDI window. The
''' constructor fixes the base link and whether user identity is sent, and setMDI may optionally
''' supply the main window. Load fills in defaults and the two combo lists. The Execute click checks
''' the inputs, appends one query parameter per visible control, opens the report and closes this
''' form.
''' </summary>
Public Class frmORepParam
    Private sName_Report As String
    Private m_f_Main As frmMain
    Private m_bUid As Boolean
    ''' <summary>
    ''' The constructor appends the report name directly to this setting with no separator, so the
    ''' setting must already end where the name belongs.
    ''' </summary>
    Private m_sLink As String = My.Settings.Service_Report_Server

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub


    Public Sub New(ByVal sReportName As String, ByVal bUid As Boolean)
        InitializeComponent()
        m_bUid = bUid
        m_sLink = m_sLink & sReportName
        sName_Report = sReportName
    End Sub
    ''' <summary>
    ''' Optional; if it is never called, OpenReport falls back to this form's MdiParent, which it
    ''' then casts to frmMain.
    ''' </summary>
    Public Sub setMDI(ByVal fmMain As frmMain)
        m_f_Main = fmMain
    End Sub

    Private Sub btnExecute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExecute.Click

        ' Works on a copy so that an early Exit Sub leaves m_sLink intact for another attempt.
        Dim sLink = m_sLink

        ' A hidden date control adds nothing and raises no message; a visible one must be valid or
        ' execution stops here.
        If mskDATE_N.Visible And Utils.IsValidDate(mskDATE_N.Text) Then
            sLink = sLink & "&dat1=" & mskDATE_N.Text
        ElseIf mskDATE_N.Visible Then
            MsgBox("Заполните дату начала", MsgBoxStyle.Information, "Отчеты")
            Exit Sub
        End If

        If mskDATE_K.Visible And Utils.IsValidDate(mskDATE_K.Text) Then
            sLink = sLink & "&dat2=" & mskDATE_K.Text
        ElseIf mskDATE_K.Visible Then
            MsgBox("Заполните дату", MsgBoxStyle.Information, "Отчеты")
            Exit Sub
        End If

        If cmbCODUOZ.Visible Then
            sLink = sLink & "&ELNOLIN=" & cmbCODUOZ.SelectedValue
        End If

        If cmbGr.Visible Then
            sLink = sLink & "&gr=" & cmbGr.SelectedValue
        End If

        If cmbSort.Visible Then
            sLink = sLink & "&sort=" & cmbSort.SelectedValue
        End If

        ' This check runs only when the start date is shown. It reads both fields with CDate, so
        ' an end date one day before the start shows a message and opens nothing.
        If mskDATE_N.Visible Then
            If CDate(mskDATE_K.Text) < (CDate(mskDATE_N.Text)) Then
                MsgBox("Дата конца периода не должна быть меньше даты начала", MsgBoxStyle.Information, "Отчеты")
                Exit Sub
            End If
        End If

        If (chkArhiv.Visible) Then
            ' Str keeps a leading space for the sign, so the value sent is " 1" or " 0".
            sLink = sLink & "&isArhiv=" & Str(IIf(chkArhiv.CheckState = CheckState.Unchecked, 0, 1))
        End If
        ' When enabled, the link also carries the user id, the full-access flag and the connection
        ' user name.
        If m_bUid Then
            sLink = sLink & "&puid=" & obj_Shared.DefaultSettings_UID

            sLink = sLink & "&IsFullAccess=" & Str(IIf(obj_Shared.IsFullAccess, 1, 0))
            sLink = sLink & "&NameUid=" & My.Settings.Service_Connection_user
        End If

        ' These are Reporting Services URL-access options: render the report immediately and hide
        ' the parameter toolbar.
        sLink = sLink & "&rs:Command=Render"
        sLink = sLink & "&rc:Parameters=False"
        OpenReport(sLink)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Hides the viewer's navigation controls and shows the report as an MDI child filling the
    ''' parent's client area. That area excludes the menu, the status bar and 4 pixels: a 1000x700
    ''' client area with a 24 px menu and 22 px status bar gives 996x650.
    ''' </summary>
    Private Sub OpenReport(ByVal sLink As String)
        Dim frmRep As New frm_Reports
        With frmRep
            .txtPath.Visible = False
            .btn_Next.Visible = False
            .btn_Prev.Visible = False
            .bGo.Visible = False
            .txtPath.Text = sLink
            .WebBrowser_Main.Navigate(sLink)
            If m_f_Main IsNot Nothing Then
                .MdiParent = m_f_Main
                .Show()
                .SetBounds(0, 0, m_f_Main.ClientRectangle.Width - 4, m_f_Main.ClientRectangle.Height - m_f_Main.MainMenu.Height - m_f_Main.sbStatusBar.Height - 4)
            Else
                ' Used when setMDI was never called.
                .MdiParent = Me.MdiParent
                Dim f As frmMain = CType(Me.MdiParent, frmMain)
                .Show()
                .SetBounds(0, 0, f.ClientRectangle.Width - 4, f.ClientRectangle.Height - f.MainMenu.Height - f.sbStatusBar.Height - 4)
            End If
        End With
    End Sub
    ''' <summary>
    ''' Pressing Esc (character code 27) clears the field.
    ''' </summary>
    Private Sub mskDATE_N_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles mskDATE_N.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If KeyAscii = 27 Then
            Me.mskDATE_N.Text = CStr(Nothing)
        End If
    End Sub
    Private Sub mskDATE_K_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles mskDATE_K.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If KeyAscii = 27 Then
            Me.mskDATE_K.Text = CStr(Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Text that is two characters long once spaces are removed counts as empty and is accepted.
    ''' Unparseable dates and years before 1900 cancel validation, so focus stays on the field. A
    ''' valid date is rewritten through CDate into its normalised form.
    ''' </summary>
    Private Sub mskDATE_N_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles mskDATE_N.Validating

        ErrorProvider1.SetError(Me.mskDATE_N, Nothing)
        If Replace(mskDATE_N.Text, " ", Nothing).Length = 2 Then
            ErrorProvider1.Clear()
        ElseIf Not Utils.IsValidDate(mskDATE_N.Text) Then
            e.Cancel = True
            ErrorProvider1.SetError(Me.mskDATE_N, "Неправильная дата")
        ElseIf DateAndTime.Year(mskDATE_N.Text) < 1900 Then
            e.Cancel = True
            ErrorProvider1.SetError(Me.mskDATE_N, "Неправильная дата")
        Else
            mskDATE_N.Text = CDate(mskDATE_N.Text)
        End If

    End Sub

    ''' <summary>
    ''' Follows the same rules as the start-date validation.
    ''' </summary>
    Private Sub mskDATE_K_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles mskDATE_K.Validating
        ErrorProvider1.SetError(Me.mskDATE_K, Nothing)
        If Replace(mskDATE_K.Text, " ", Nothing).Length = 2 Then
            ErrorProvider1.Clear()
        ElseIf Not Utils.IsValidDate(mskDATE_K.Text) Then
            e.Cancel = True
            ErrorProvider1.SetError(Me.mskDATE_K, "Неправильная дата")
        ElseIf DateAndTime.Year(mskDATE_K.Text) < 1900 Then
            e.Cancel = True
            ErrorProvider1.SetError(Me.mskDATE_K, "Неправильная дата")
        Else
            mskDATE_K.Text = CDate(mskDATE_K.Text)
        End If
    End Sub

    ''' <summary>
    ''' The start date defaults to 1 January of the current year. The combo bindings expect the
    ''' table from ManualTable to have NAME_KR and COD columns.
    ''' </summary>
    Private Sub frmORepParam_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim dtSort As DataTable
        Dim dtGr As DataTable

        If mskDATE_N.Visible Then mskDATE_N.Text = "01.01." + CStr(DateAndTime.Year(Now)).ToString()
        If txtYear.Visible Then txtYear.Text = DateAndTime.Year(Now)

        ' SelectedValue later picks entries by these first elements, "COD" and "1".
        Dim sSort()() As String = {New String() {"NAME", "Наименование (в алфавитном порядке)"}, New String() {"COD", "Код "}}
        dtSort = Utils.ManualTable(sSort)
        cmbSort.DataSource = dtSort
        cmbSort.DisplayMember = "NAME_KR"
        cmbSort.ValueMember = "COD"

        Dim sGr()() As String = {New String() {"1", "Сфера деятельности"}, New String() {"2", "Специализация"}}
        dtGr = Utils.ManualTable(sGr)
        cmbGr.DataSource = dtGr
        cmbGr.DisplayMember = "NAME_KR"
        cmbGr.ValueMember = "COD"

        If cmbSort.Visible Then cmbSort.SelectedValue = "COD"
        If cmbGr.Visible Then cmbGr.SelectedValue = "1"

        If chkArhiv.Visible Then
            chkArhiv.Checked = False
        End If
    End Sub

End Class
