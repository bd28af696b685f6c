' Lets the user pick one report from a fixed list and opens a parameter form set up for it.
' Loading fills the list; the select button, a double-click or Enter calls RunReport, which reads
' the report code from the selected item's text or from a stored short code. RunReport maps that
' code to an encoded report path and a set of flags, and CallReport builds, configures and shows a
' frmORepParam with the matching date, region, grouping, sort and archive controls.
' ConfigRunReport lets other code run a report by short code; the code and name it stores stay in
' the fields and override the list selection afterwards.
Imports System.Data
Imports System.Data.OleDb
Imports ClassShared.clsShared

Public Class frmChoiceReport

    ''' <summary>
    ''' Set only by ConfigRunReport, for example "04" or "05.1". Once set, it chooses the report in
    ''' RunReport instead of the list item and is never cleared.
    ''' </summary>
    Dim m_report_shortname As String = Nothing ' короткое наименование отчёта
    ''' <summary>
    ''' Used with the short code to build the parameter form's title. A string compared with Nothing
    ''' using &lt;&gt; treats an empty string as Nothing, so an empty name falls back to the list
    ''' item text.
    ''' </summary>
    Dim m_report_name As String = Nothing ' наименование отчёта
    ''' <summary>
    ''' Main form passed in through ConfigRunReport. It stays Nothing when the report is started
    ''' from the list, so setMDI is then skipped.
    ''' </summary>
    Dim m_f_Main As frmMain

    ''' <summary>
    ''' Tells CallReport which date controls to show on the parameter form. RunReport only ever
    ''' passes DATE2 or DATE1_DATE2.
    ''' </summary>
    Public Enum CHOICE_PERIOD
        DATE2 ' только дата-окончания
        DATE1_DATE2 'дата начала-окончания периода
        YEAR 'год
        NODATE 'дат нет. Нужно объявлять-только год
    End Enum

    ''' <summary>
    ''' RunReport depends on the item format fixed here: a leading space, then a two-digit code
    ''' followed by a dot and a space, or a four-character code such as "03.1" followed by a space.
    ''' </summary>
    Private Sub frmChoiceReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Shows the report server address from the application settings.
        txtReportServer.Text = My.MySettings.Default.Service_Report_Server

        ListBox1.Items.Add(" 01. Сведения о возрасте интернет соискателей")
        ListBox1.Items.Add(" 02. Сведения об уровне образованиия интернет соискателей")
        ListBox1.Items.Add(" 03. Сведения о количестве резюме и наличии вакансий на дату")
        ListBox1.Items.Add(" 03.1 Сведения о количестве размещенных вакансий и резюме за период")
        ListBox1.Items.Add(" 03.2 Сведения о количестве размещенных вакансий и резюме за период по типам источников информации за период")
        ListBox1.Items.Add(" 03.3 Сведения о количестве размещенных вакансий и резюме за период по типам источников информации на дату")
        ListBox1.Items.Add(" 04. Сведения о соотношении количества вакансий и резюме в разрезе профессий")
        ListBox1.Items.Add(" 05. Сведения о количестве размещенных вакансий в разрезе профессий")
        ListBox1.Items.Add(" 05.1 Сведения о количестве размещенных вакансий в разрезе профессий за период")
        ListBox1.Items.Add(" 06. Сведения о количестве  резюме по регионам в разрезе профессий")
        ListBox1.Items.Add(" 06.1 Сведения о количестве резюме по регионам в разрезе профессий за период")
        ListBox1.Items.Add(" 07. Сведения о соотношении резюме и вакансий по регионам в разрезе профессий")
        ListBox1.Items.Add(" 08. Информация, опубликованная на портале Работа")
        ListBox1.Items.Add(" 09. Информация портала Работа о вакансиях и предприятиях")
    End Sub

    Private Sub cmdSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelect.Click
        RunReport()
    End Sub

    ''' <summary>
    ''' The name is the encoded report path handed to the parameter form's constructor together with
    ''' bUid. The flags choose which optional controls are shown: bArhiv sets the archive checkbox,
    ''' bGr the grouping box, bSort the sort box and elnolin the region box.
    ''' </summary>
    Private Sub CallReport(ByVal name As String, ByVal tip As CHOICE_PERIOD, Optional ByVal bArhiv As Boolean = True, Optional ByVal bGr As Boolean = False, Optional ByVal bSort As Boolean = False, Optional ByVal elnolin As Boolean = False, Optional ByVal bUid As Boolean = True)
        Dim frmParentReport As frmORepParam
        Dim command As String

        ' The new form shares this form's MDI parent.
        frmParentReport = New frmORepParam(name, bUid)
        frmParentReport.MdiParent = Me.MdiParent
        If m_f_Main IsNot Nothing Then
            frmParentReport.setMDI(m_f_Main)
        End If
        ' The title is appended to the form's own caption text. For example, short code "04" with
        ' name "Сведения" adds "04. Сведения"; without a name, the whole selected list item is
        ' added. With neither set, the ToString call on a missing selection throws.
        If m_report_name <> Nothing Then
            frmParentReport.Text &= m_report_shortname & ". " & m_report_name
        Else
            frmParentReport.Text &= Me.ListBox1.SelectedItem.ToString
        End If

        frmParentReport.StartPosition = FormStartPosition.CenterScreen
        command = ""
        If elnolin Then
            frmParentReport.cmbCODUOZ.Visible = True
            ' The region list is every clcz row whose coduoz ends in three spaces, plus one extra
            ' row with code "00". TOP 1 limits that extra row to one copy, and its label starts
            ' with spaces so it sorts ahead of the other names. The combo shows NAME_RUS and
            ' returns cod as its value.
            command = "Select AllCz.cod, NAME_RUS FROM (SELECT coduoz AS cod, NAME_RUS FROM clcz where right(coduoz,3)='   ' UNION ALL SELECT TOP 1 '00' AS cod, '     Республика' AS NAME_RUS FROM clcz as clcz1) AS AllCz ORDER BY AllCz.NAME_RUS"
            frmParentReport.cmbCODUOZ.DataSource = OleDbHelper.ExecuteDataset(obj_Shared.ConnectionString, CommandType.Text, command).Tables(0)
            frmParentReport.cmbCODUOZ.DisplayMember = "NAME_RUS"
            frmParentReport.cmbCODUOZ.ValueMember = "cod"
        Else
            frmParentReport.cmbCODUOZ.Visible = False
            frmParentReport.lblELNOLIN.Visible = False
        End If

        ' DATE2 relabels the end-date field as an "as of" date, sets it to today and hides the
        ' start date. YEAR shows only the year box. NODATE hides the year box and both dates.
        If tip = CHOICE_PERIOD.DATE2 Then
            frmParentReport.lblDateK.Text = "На дату"
            frmParentReport.mskDATE_K.Text = Today()
            frmParentReport.mskDATE_N.Visible = False
            frmParentReport.lblDateN.Visible = False
        ElseIf tip = CHOICE_PERIOD.YEAR Then
            frmParentReport.txtYear.Visible = True
            frmParentReport.lblYear.Visible = True
            frmParentReport.mskDATE_N.Visible = False
            frmParentReport.lblDateN.Visible = False
            frmParentReport.mskDATE_K.Visible = False
            frmParentReport.lblDateK.Visible = False
        ElseIf tip = CHOICE_PERIOD.NODATE Then
            frmParentReport.txtYear.Visible = False
            frmParentReport.lblYear.Visible = False
            frmParentReport.mskDATE_N.Visible = False
            frmParentReport.lblDateN.Visible = False
            frmParentReport.mskDATE_K.Visible = False
            frmParentReport.lblDateK.Visible = False
        ElseIf tip = CHOICE_PERIOD.DATE1_DATE2 Then
            ' A period report keeps both date fields visible. Only the end date gets a default of
            ' today; the start date is left as the form provides it.
            frmParentReport.mskDATE_K.Text = Today()
        End If

        If bArhiv = True Then
            frmParentReport.chkArhiv.Visible = True
        End If

        If bSort Then
            frmParentReport.cmbSort.Visible = True
            frmParentReport.lblSort.Visible = True
            ' Only the value member is set here. The list contents for the sort and grouping boxes
            ' are not filled in this method.
            frmParentReport.cmbSort.ValueMember = "NAME_KR"
        End If

        If bGr Then
            frmParentReport.cmbGr.Visible = True
            frmParentReport.lblGr.Visible = True
            frmParentReport.cmbGr.ValueMember = "NAME_KR"
        End If

        ' This line runs for every report, so the archive checkbox ends up visible exactly when
        ' bArhiv is True.
        frmParentReport.chkArhiv.Visible = bArhiv

        ' Shown without a dialog, so this method returns at once and each call opens a separate
        ' parameter form.
        frmParentReport.Show()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        RunReport()
    End Sub

    ''' <summary>
    ''' Entry point for callers outside this form. Any exception from building or showing the
    ''' parameter form is caught and shown as a warning box instead of being passed on.
    ''' </summary>
    Public Sub ConfigRunReport(ByVal sSelected As String, ByVal sSelectedName As String, ByVal fmMain As frmMain)
        Try
            m_report_shortname = sSelected
            m_report_name = sSelectedName
            m_f_Main = fmMain
            RunReport()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Ошибка!")
        End Try
    End Sub

    Private Sub RunReport()
        ' A report can run either from a list selection or from a stored short code. With neither,
        ' the user is asked to choose a report.
        If Me.ListBox1.SelectedIndices.Count > 0 Or m_report_shortname <> Nothing Then
            Dim sChoice As String = Nothing

            ' With no list item, the short code decides which branch runs. A code without a dot,
            ' such as "04", goes to the two-digit branch. A code with a dot, such as "05.1", gives
            ' "" and goes to the sub-report branch.
            If Me.ListBox1.SelectedItem Is Nothing Then
                If InStr(m_report_shortname, ".") = 0 Then
                    sChoice = " "
                Else
                    sChoice = ""
                End If
            Else
                ' The fifth character tells the two code forms apart. In " 01. Сведения…" it is a
                ' space, while in " 03.1 Сведения…" it is "1".
                sChoice = Mid(Me.ListBox1.SelectedItem.ToString, 5, 1)
            End If

            If sChoice = " " Then
                Dim sTypeReport As String = Nothing
                If m_report_shortname <> Nothing Then
                    sTypeReport = m_report_shortname
                Else
                    ' For " 04. Сведения…", the two characters from position 2 give "04".
                    sTypeReport = Mid(Me.ListBox1.SelectedItem.ToString, 2, 2)
                End If
                ' Each case passes flags in the order tip, bArhiv, bGr, bSort, elnolin, bUid. For
                ' example, "04" turns all of them on, while "08" and "09" turn them all off. A
                ' code with no matching case opens nothing.
                Select Case sTypeReport
                    Case "01"
                        CallReport("%2f01.+%d0%a1%d0%b2%d0%b5%d0%b4%d0%b5%d0%bd%d0%b8%d1%8f+%d0%be+%d0%b2%d0%be%d0%b7%d1%80%d0%b0%d1%81%d1%82%d0%b5+%d0%b8%d0%bd%d1%82%d0%b5%d1%80%d0%bd%d0%b5%d1%82+%d1%81%d0%be%d0%b8%d1%81%d0%ba%d0%b0%d1%82%d0%b5%d0%bb%d0%b5%d0%b9", CHOICE_PERIOD.DATE2, True, False, False, False, True)
                    Case "02"
                        CallReport("%2f02.+%d0%a1%d0%b2%d0%b5%d0%b4%d0%b5%d0%bd%d0%b8%d1%8f+%d0%be%d0%b1+%d1%83%d1%80%d0%be%d0%b2%d0%bd%d0%b5+%d0%be%d0%b1%d1%80%d0%b0%d0%b7%d0%be%d0%b2%d0%b0%d0%bd%d0%b8%d0%b8%d1%8f+%d0%b8%d0%bd%d1%82%d0%b5%d1%80%d0%bd%d0%b5%d1%82+%d1%81%d0%be%d0%b8%d1%81%d0%ba%d0%b0%d1%82%d0%b5%d0%bb%d0%b5%d0%b9", CHOICE_PERIOD.DATE2, True, False, False, False, True)
                    Case "03"
                        CallReport("%2f03.+%d0%a1%d0%b2%d0%b5%d0%b4%d0%b5%d0%bd%d0%b8%d1%8f+%d0%be+%d0%ba%d0%be%d0%bb%d0%b8%d1%87%d0%b5%d1%81%d1%82%d0%b2%d0%b5+%d1%80%d0%b5%d0%b7%d1%8e%d0%bc%d0%b5+%d0%b8+%d0%b2%d0%b0%d0%ba%d0%b0%d0%bd%d1%81%d0%b8%d0%b9+%d0%bd%d0%b0+%d0%b4%d0%b0%d1%82%d1%83", CHOICE_PERIOD.DATE2, True, False, False, False, True)
                    Case "04"
                        CallReport("%2f04.+%d0%a1%d0%b2%d0%b5%d0%b4%d0%b5%d0%bd%d0%b8%d1%8f+%d0%be+%d1%81%d0%be%d0%be%d1%82%d0%bd%d0%be%d1%88%d0%b5%d0%bd%d0%b8%d0%b8+%d0%ba%d0%be%d0%bb%d0%b8%d1%87%d0%b5%d1%81%d1%82%d0%b2%d0%b0+%d0%b2%d0%b0%d0%ba%d0%b0%d0%bd%d1%81%d0%b8%d0%b9+%d0%b8+%d1%80%d0%b5%d0%b7%d1%8e%d0%bc%d0%b5+%d0%b2+%d1%80%d0%b0%d0%b7%d1%80%d0%b5%d0%b7%d0%b5+%d0%bf%d1%80%d0%be%d1%84%d0%b5%d1%81%d1%81%d0%b8%d0%b9", CHOICE_PERIOD.DATE2, True, True, True, True, True)
                    Case "05"
                        CallReport("%2f05.+%d0%a1%d0%b2%d0%b5%d0%b4%d0%b5%d0%bd%d0%b8%d1%8f+%d0%be+%d0%ba%d0%be%d0%bb%d0%b8%d1%87%d0%b5%d1%81%d1%82%d0%b2%d0%b5+%d1%80%d0%b0%d0%b7%d0%bc%d0%b5%d1%89%d0%b5%d0%bd%d0%bd%d1%8b%d1%85+%d0%b2%d0%b0%d0%ba%d0%b0%d0%bd%d1%81%d0%b8%d0%b9+%d0%b2+%d1%80%d0%b0%d0%b7%d1%80%d0%b5%d0%b7%d0%b5+%d0%bf%d1%80%d0%be%d1%84%d0%b5%d1%81%d1%81%d0%b8%d0%b9", CHOICE_PERIOD.DATE2, True, True, True, False, True)
                    Case "06"
                        CallReport("%2f06.+%d0%a1%d0%b2%d0%b5%d0%b4%d0%b5%d0%bd%d0%b8%d1%8f+%d0%be+%d0%ba%d0%be%d0%bb%d0%b8%d1%87%d0%b5%d1%81%d1%82%d0%b2%d0%b5++%d1%80%d0%b5%d0%b7%d1%8e%d0%bc%d0%b5+%d0%bf%d0%be+%d1%80%d0%b5%d0%b3%d0%b8%d0%be%d0%bd%d0%b0%d0%bc+%d0%b2+%d1%80%d0%b0%d0%b7%d1%80%d0%b5%d0%b7%d0%b5+%d0%bf%d1%80%d0%be%d1%84%d0%b5%d1%81%d1%81%d0%b8%d0%b9", CHOICE_PERIOD.DATE2, True, True, True, False, True)
                    Case "07"
                        CallReport("%2f07.+%d0%a1%d0%b2%d0%b5%d0%b4%d0%b5%d0%bd%d0%b8%d1%8f+%d0%be+%d1%81%d0%be%d0%be%d1%82%d0%bd%d0%be%d1%88%d0%b5%d0%bd%d0%b8%d0%b8+%d1%80%d0%b5%d0%b7%d1%8e%d0%bc%d0%b5+%d0%b8+%d0%b2%d0%b0%d0%ba%d0%b0%d0%bd%d1%81%d0%b8%d0%b9+%d0%bf%d0%be+%d1%80%d0%b5%d0%b3%d0%b8%d0%be%d0%bd%d0%b0%d0%bc+%d0%b2+%d1%80%d0%b0%d0%b7%d1%80%d0%b5%d0%b7%d0%b5+%d0%bf%d1%80%d0%be%d1%84%d0%b5%d1%81%d1%81%d0%b8%d0%b9", CHOICE_PERIOD.DATE2, True, True, True, False, True)
                    Case "08"
                        CallReport("%2f08.+%d0%98%d0%bd%d1%84%d0%be%d1%80%d0%bc%d0%b0%d1%86%d0%b8%d1%8f+%d0%be%d0%bf%d1%83%d0%b1%d0%bb%d0%b8%d0%ba%d0%be%d0%b2%d0%b0%d0%bd%d0%bd%d0%b0%d1%8f+%d0%bd%d0%b0+%d0%bf%d0%be%d1%80%d1%82%d0%b0%d0%bb%d0%b5+%d0%a0%d0%b0%d0%b1%d0%be%d1%82%d0%b0", CHOICE_PERIOD.DATE2, False, False, False, False, False)
                    Case "09"
                        CallReport("%2f09.+%d0%98%d0%bd%d1%84%d0%be%d1%80%d0%bc%d0%b0%d1%86%d0%b8%d1%8f+%d0%bf%d0%be%d1%80%d1%82%d0%b0%d0%bb%d0%b0+%d0%a0%d0%b0%d0%b1%d0%be%d1%82%d0%b0+%d0%be+%d0%b2%d0%b0%d0%ba%d0%b0%d0%bd%d1%81%d0%b8%d1%8f%d1%85+%d0%b8+%d0%bf%d1%80%d0%b5%d0%b4%d0%bf%d1%80%d0%b8%d1%8f%d1%82%d0%b8%d1%8f%d1%85", CHOICE_PERIOD.DATE2, False, False, False, False, False)
                End Select
            Else
                Dim sTypeReport As String = Nothing
                If m_report_shortname <> Nothing Then
                    sTypeReport = m_report_shortname
                Else
                    ' For " 05.1 Сведения…", the four characters from position 2 give "05.1".
                    sTypeReport = Mid(Me.ListBox1.SelectedItem.ToString, 2, 4)
                End If
                ' Reports 03.1, 05.1 and 06.1 ask for a start and end date. Report 03.3 asks for a
                ' single "as of" date, like the two-digit reports.
                Select Case sTypeReport
                    Case "03.1"
                        CallReport("%2f03.1+%d0%a1%d0%b2%d0%b5%d0%b4%d0%b5%d0%bd%d0%b8%d1%8f+%d0%be+%d0%ba%d0%be%d0%bb%d0%b8%d1%87%d0%b5%d1%81%d1%82%d0%b2%d0%b5+%d1%80%d0%b0%d0%b7%d0%bc%d0%b5%d1%89%d0%b5%d0%bd%d0%bd%d1%8b%d1%85+%d0%b2%d0%b0%d0%ba%d0%b0%d0%bd%d1%81%d0%b8%d0%b9+%d0%b8+%d1%80%d0%b5%d0%b7%d1%8e%d0%bc%d0%b5+%d0%b7%d0%b0+%d0%bf%d0%b5%d1%80%d0%b8%d0%be%d0%b4", CHOICE_PERIOD.DATE1_DATE2, True, False, False, False, True)
                    Case "03.2"
                        CallReport("%2f03.2+%u0421%u0432%u0435%u0434%u0435%u043d%u0438%u044f+%u043e+%u0432%u0430%u043a%u0430%u043d%u0441%u0438%u044f%u0445+%u0438+%u0440%u0435%u0437%u044e%u043c%u0435+%u043f%u043e+%u0442%u0438%u043f%u0430%u043c+%u0438%u0441%u0442%u043e%u0447%u043d%u0438%u043a%u043e%u0432+%u0438%u043d%u0444%u043e%u0440%u043c%u0430%u0446%u0438%u0438", CHOICE_PERIOD.DATE1_DATE2, True, False, False, False, False)
                    Case "03.3"
                        CallReport("%2f03.3+%d0%a1%d0%b2%d0%b5%d0%b4%d0%b5%d0%bd%d0%b8%d1%8f+%d0%be+%d0%b2%d0%b0%d0%ba%d0%b0%d0%bd%d1%81%d0%b8%d1%8f%d1%85+%d0%b8+%d1%80%d0%b5%d0%b7%d1%8e%d0%bc%d0%b5+%d0%bf%d0%be+%d1%82%d0%b8%d0%bf%d0%b0%d0%bc+%d0%b8%d1%81%d1%82%d0%be%d1%87%d0%bd%d0%b8%d0%ba%d0%be%d0%b2+%d0%b8%d0%bd%d1%84%d0%be%d1%80%d0%bc%d0%b0%d1%86%d0%b8%d0%b8+%d0%bd%d0%b0+%d0%b4%d0%b0%d1%82%d1%83", CHOICE_PERIOD.DATE2, True, False, False, False, False)
                    Case "05.1"
                        CallReport("%2f05.1+%d0%a1%d0%b2%d0%b5%d0%b4%d0%b5%d0%bd%d0%b8%d1%8f+%d0%be+%d0%ba%d0%be%d0%bb%d0%b8%d1%87%d0%b5%d1%81%d1%82%d0%b2%d0%b5+%d1%80%d0%b0%d0%b7%d0%bc%d0%b5%d1%89%d0%b5%d0%bd%d0%bd%d1%8b%d1%85+%d0%b2%d0%b0%d0%ba%d0%b0%d0%bd%d1%81%d0%b8%d0%b9+%d0%b2+%d1%80%d0%b0%d0%b7%d1%80%d0%b5%d0%b7%d0%b5+%d0%bf%d1%80%d0%be%d1%84%d0%b5%d1%81%d1%81%d0%b8%d0%b9+%d0%b7%d0%b0+%d0%bf%d0%b5%d1%80%d0%b8%d0%be%d0%b4", CHOICE_PERIOD.DATE1_DATE2, True, True, True, False, True)
                    Case "06.1"
                        CallReport("%2f06.1+%d0%a1%d0%b2%d0%b5%d0%b4%d0%b5%d0%bd%d0%b8%d1%8f+%d0%be+%d0%ba%d0%be%d0%bb%d0%b8%d1%87%d0%b5%d1%81%d1%82%d0%b2%d0%b5+%d1%80%d0%b5%d0%b7%d1%8e%d0%bc%d0%b5+%d0%bf%d0%be+%d1%80%d0%b5%d0%b3%d0%b8%d0%be%d0%bd%d0%b0%d0%bc+%d0%b2+%d1%80%d0%b0%d0%b7%d1%80%d0%b5%d0%b7%d0%b5+%d0%bf%d1%80%d0%be%d1%84%d0%b5%d1%81%d1%81%d0%b8%d0%b9+%d0%b7%d0%b0+%d0%bf%d0%b5%d1%80%d0%b8%d0%be%d0%b4", CHOICE_PERIOD.DATE1_DATE2, True, True, True, False, True)
                End Select

            End If
        Else
            MessageBox.Show("Выберите отчет")
        End If
    End Sub

    Private Sub ListBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ListBox1.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)

        ' Character code 13 is Enter, so pressing Enter on the list works like the select button.
        If KeyAscii = 13 Then
            RunReport()
        End If
    End Sub

    Private Sub btnConStr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConStr.Click
    End Sub
End Class
