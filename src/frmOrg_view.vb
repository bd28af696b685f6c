' Shows a grid of uchet_info rows, either merged in from a search result or left empty, and lets
' the user mark rows and open them in a frmCardPOU card or a report chooser. Rows are marked by
' setting FL_SEL to a nonzero value. The add, edit and report buttons first commit pending grid
' edits and accept changes. Then the add and edit buttons filter the shared binding source to the
' marked rows, so the card works through that same dataset and view. Each form pushes itself onto
' m_Stack on load and pops on close, and cards receive the same stack instance.
Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Imports Utils
Imports System.Windows.Forms
Imports ClassShared

Friend Class frmOrg_view
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Shared with every card opened from here by reference, so pushes and pops from all of them
    ''' land on one stack.
    ''' </summary>
    Public m_Stack As New Stack
    ''' <summary>
    ''' Commits a mark just ticked in the grid before the marked rows are read
    ''' (ContainerControl.Validate is not implemented under Mono).
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        dgvPOU.EndEdit()
        KartpouBindingSource.EndEdit()
        Return True
    End Function
    Private SearchTable As DalreTroService.WDS_TORTEDEX.uchet_infoDataTable
    Private m_sGroupName As String
    Public enDB_LOCATION As DB_LOCATION = DB_LOCATION.WEB

    ''' <summary>
    ''' Current row of the binding source cast to a typed row; the edit and report buttons check it
    ''' for Nothing before going on.
    ''' </summary>
    Private ReadOnly Property Kartpou_Row() As DalreTroService.WDS_TORTEDEX.uchet_infoRow
        Get
            Kartpou_Row = CType(BindingSourceCurrentRow(KartpouBindingSource), DalreTroService.WDS_TORTEDEX.uchet_infoRow)
        End Get
    End Property
    ''' <summary>
    ''' Search-result constructor; enDB_LOCATION keeps its WEB default, so the form gets the system
    ''' back color.
    ''' </summary>
    Public Sub New(ByVal ASearchTable As DalreTroService.WDS_TORTEDEX.uchet_infoDataTable, ByVal sGroupName As String)

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        m_sGroupName = sGroupName
        ' Turned off so merged rows are not rejected by the dataset's constraints.
        WDS_TORTEDEX1.EnforceConstraints = False
        SearchTable = ASearchTable
    End Sub
    ''' <summary>
    ''' SearchTable stays Nothing and m_sGroupName is not set here, so fil_grid merges only an empty
    ''' table.
    ''' </summary>
    Public Sub New(ByVal oDB_LOCATION As DB_LOCATION)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        enDB_LOCATION = oDB_LOCATION
        WDS_TORTEDEX1.EnforceConstraints = False
    End Sub

    Private Sub frmOrg_view_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        m_Stack.Pop()
    End Sub

    Private Sub frmOrg_view_Load(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Balanced by the Pop in FormClosed; the order of pushes follows the order in which forms
        ' load.
        m_Stack.Push(Me)
        CLS()
        ComboColumnsByCode(dgvPOU)
        fil_grid()
        ' Any location other than WEB gets COLOR_BUFFER, which tells the two sources apart on
        ' screen.
        Me.BackColor = IIf(enDB_LOCATION = DB_LOCATION.WEB, System.Drawing.SystemColors.Control, COLOR_BUFFER)
    End Sub
    Private Sub CLS()
        Dim sSQL As String = "SELECT COD, NAME_RUS FROM CLPOU_TYPE"
        ' Type lookup is read from the database on every load, while the second combo binds to the
        ' already loaded CL_SPHERE table.
        Me.cmbTypePOU.DataSource = OleDbHelper.ExecuteDataset(obj_Shared.ConnectionString, CommandType.Text, sSQL).Tables(0)
        Me.cmbTypePOU.ValueMember = "COD"
        Me.cmbTypePOU.DisplayMember = "NAME_RUS"

        Me.cmbviddejt.DataSource = obj_Shared.CL_SPHERE
        Me.cmbviddejt.ValueMember = "COD"
        Me.cmbviddejt.DisplayMember = "NAME_KR_R"
    End Sub


    Public Sub fil_grid()
        If Not (SearchTable Is Nothing) Then
            ' Rows are cleared first so a repeat call does not stack a second copy of the search
            ' result.
            WDS_TORTEDEX1.uchet_info.Rows.Clear()
            WDS_TORTEDEX1.uchet_info.Merge(SearchTable)
        Else
            Dim tempTable As DalreTroService.WDS_TORTEDEX.uchet_infoDataTable = New DalreTroService.WDS_TORTEDEX.uchet_infoDataTable()
            WDS_TORTEDEX1.uchet_info.Merge(tempTable)
        End If
    End Sub


    Private Sub btnSel_All_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSel_All.Click
        For Each row As DalreTroService.WDS_TORTEDEX.uchet_infoRow In WDS_TORTEDEX1.uchet_info
            ' -1 is the mark value; every filter here tests only FL_SEL <> 0.
            row.FL_SEL = -1
        Next
    End Sub


    Private Sub btnUnSel_ALL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnSel_ALL.Click

        For Each row As DalreTroService.WDS_TORTEDEX.uchet_infoRow In WDS_TORTEDEX1.uchet_info
            row.FL_SEL = 0
        Next
    End Sub

    Private Sub btnExit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub



    Private Sub frmOrg_view_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        System.Windows.Forms.Help.ShowHelp(Me, "dalretro.chm", HelpNavigator.KeywordIndex, "Картотека предприятий")
    End Sub


    Private Sub dgvPOU_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvPOU.DataError
        If TypeOf e.Exception Is ArgumentException Then
            Dim Value As String = CType(Me.KartpouBindingSource.List(e.RowIndex), DataRowView)(dgvPOU.Columns(e.ColumnIndex).DataPropertyName).ToString.Trim
        End If
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub


    'Вернуть предпреятие в картотеку
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        ' GetChanges returns Nothing when nothing changed; otherwise edits are committed and
        ' accepted so row states are reset before the card sees the data.
        If Not (Me.WDS_TORTEDEX1.GetChanges) Is Nothing Then
            KartpouBindingSource.EndEdit()
            Me.WDS_TORTEDEX1.uchet_info.AcceptChanges()
        End If
        ' With at least one marked row, the card navigates only marked rows; with none, the
        ' earlier filter, if any, is left in place.
        If (Me.WDS_TORTEDEX1.uchet_info.Select("FL_SEL <> 0").Length <> 0) Then
            KartpouBindingSource.Filter = "FL_SEL <> 0"
        End If
        Dim frmCardPOU1 = New frmCardPOU(WDS_TORTEDEX1, KartpouBindingSource, m_sGroupName)
        frmCardPOU1.m_Stack = m_Stack
        OpenKart(frmCardPOU1)

        ' Called after OpenKart has shown the card, so the add action runs on a visible form.
        frmCardPOU1.cmdAddClick()


    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Me.Validate()
        ' Clears a filter left by an earlier open when nothing is marked now. Example: of 3 rows,
        ' 1 marked gives a count of 1, the filter is set below, and the card shows that single
        ' row.
        If Me.WDS_TORTEDEX1.uchet_info.Select("FL_SEL <> 0").Length = 0 Then
            KartpouBindingSource.RemoveFilter()
        End If
        If Not Me.Kartpou_Row Is Nothing Then
            If Not (Me.WDS_TORTEDEX1.GetChanges) Is Nothing Then

                KartpouBindingSource.EndEdit()
                Me.WDS_TORTEDEX1.uchet_info.AcceptChanges()
            End If
            If (Me.WDS_TORTEDEX1.uchet_info.Select("FL_SEL <> 0").Length <> 0) Then
                KartpouBindingSource.Filter = "FL_SEL <> 0"

            End If
            Dim frmCardPOU1 = New frmCardPOU(WDS_TORTEDEX1, KartpouBindingSource, m_sGroupName)
            frmCardPOU1.m_Stack = m_Stack
            OpenKart(frmCardPOU1)

        Else
            MsgBox("Записей нет")
        End If
    End Sub
    Private Sub OpenKart(ByVal fCardPOU As frmCardPOU)
        ' Listed names fall through silently; any other value shows a message, yet the card still
        ' opens.
        Select Case m_sGroupName
            Case Is = "POU", "POU1", "POU2", "POU3", "POU3_3"
            Case Else
                MsgBox("Неожиданная ошибка. m_sGroupName = " & m_sGroupName)
        End Select
        fCardPOU.MdiParent = frmMain
        fCardPOU.Text = Me.Text
        fCardPOU.Show()
        ' Bounds are set after Show so the card lies exactly over this list window.
        fCardPOU.SetBounds(Me.Left, Me.Top, Me.Width, Me.Height)
        fCardPOU.BringToFront()
    End Sub


    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        Me.Validate()
        If Not Me.Kartpou_Row Is Nothing Then
            If Not (Me.WDS_TORTEDEX1.GetChanges) Is Nothing Then
                KartpouBindingSource.EndEdit()
                Me.WDS_TORTEDEX1.uchet_info.AcceptChanges()
            End If

            Dim fChoiseReport = New frmChoiseReport1()
            fChoiseReport.m_strFormName = "POU"
            ' The whole table is passed, not the filtered binding source view.
            fChoiseReport.m_DataTable = Me.WDS_TORTEDEX1.uchet_info
            fChoiseReport.MdiParent = Me.MdiParent
            fChoiseReport.Show()
        Else
            MsgBox("Нет записей")
        End If
    End Sub


End Class
