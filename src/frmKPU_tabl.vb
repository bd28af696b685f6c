Imports PelreTec.DalreTroService.WDS_TORTEDEX
Imports PelreTec.Utils

Friend Class frmKPU_tabl

    ''' <summary>
    ''' Shared stack of open forms: Load pushes this form and FormClosed pops the top entry, and the
    ''' same stack object is handed to each frmKPU opened from here, so pushes and pops must stay
    ''' paired.
    ''' </summary>
    Public m_Stack As New Stack
    ''' <summary>
    ''' Commits a mark just ticked in the grid before the marked rows are read
    ''' (ContainerControl.Validate is not implemented under Mono).
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        ' Ending the grid edit first moves the cell value into its row view, then the binding
        ' source's EndEdit commits that row, so Select("FL_SEL <> 0") in the button handlers sees
        ' the latest tick.
        dgvKPU.EndEdit()
        KARTKPUBindingSource.EndEdit()
        Return True
    End Function

    ''' <summary>
    ''' Rows supplied by the caller; fil_grid merges them into DS_KPU.modresreg.
    ''' </summary>
    Private SearchTable As modresregDataTable
    ''' <summary>
    ''' Group code passed to each frmKPU and checked in OpenKart; a value outside its Select Case
    ''' branches shows an error message, but the card still opens.
    ''' </summary>
    Private m_sGroupName As String

    ''' <summary>
    ''' The click handlers treat Nothing here as an empty list and show a message instead of opening
    ''' anything.
    ''' </summary>
    Private ReadOnly Property KARTKPU_Row() As modresregRow
        Get
            Return BindingSourceCurrentRow(Me.KARTKPUBindingSource)
        End Get
    End Property

    ''' <summary>
    ''' Fixed to WEB, so Load always picks the system control color rather than COLOR_BUFFER.
    ''' </summary>
    Dim enDB_LOCATION As DB_LOCATION = DB_LOCATION.WEB

    Public Sub New(ByVal ASearchTable As modresregDataTable, ByVal sGroupName As String)

        InitializeComponent()

        m_sGroupName = sGroupName

        ' With constraints off, merging or editing rows that break the typed table's keys or
        ' non-null columns does not throw.
        DS_KPU.EnforceConstraints = False

        SearchTable = ASearchTable
    End Sub

    Private Sub frmKPU_tabl_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Pops the top entry, which is this form only if every form pushed after it has already
        ' closed.
        m_Stack.Pop()
    End Sub

    Private Sub frmOrg_view_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        m_Stack.Push(Me)

        CLS()
        ComboColumnsByCode(dgvKPU)
        fil_grid()
        Me.BackColor = IIf(enDB_LOCATION = DB_LOCATION.WEB, System.Drawing.SystemColors.Control, COLOR_BUFFER)
    End Sub

    Private Sub CLS()
        Dim SQLstring As String

        ' Both combos store COD and show NAME_RUS; the second list is read straight from
        ' CLKPU_TYPE with a text query.
        Me.cmbEDUCAT.DataSource = obj_Shared.CL_TOTAL("$24")
        Me.cmbEDUCAT.ValueMember = "COD"
        Me.cmbEDUCAT.DisplayMember = "NAME_RUS"

        SQLstring = "SELECT COD, NAME_RUS FROM CLKPU_TYPE"
        Me.cmbPASSWD.DataSource = OleDbHelper.ExecuteDataset(obj_Shared.ConnectionString, CommandType.Text, SQLstring).Tables(0)

        Me.cmbPASSWD.ValueMember = "COD"
        Me.cmbPASSWD.DisplayMember = "NAME_RUS"

    End Sub

    Public Sub fil_grid()
        ' Clearing before the merge keeps rows absent from SearchTable from lingering; with no
        ' SearchTable, an empty table is merged and existing rows are left as they are.
        If Not (SearchTable Is Nothing) Then
            Me.DS_KPU.modresreg.Rows.Clear()
            Me.DS_KPU.modresreg.Merge(SearchTable)
        Else
            Dim SearchTable As modresregDataTable = New modresregDataTable
            Me.DS_KPU.modresreg.Merge(SearchTable)
        End If
    End Sub

    Private Sub btnSel_All_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSel_All.Click
        Dim objDRow As modresregRow
        For Each objDRow In Me.DS_KPU.modresreg
            ' Marked rows hold -1 and unmarked rows hold 0; the filters only test FL_SEL <> 0.
            objDRow.FL_SEL = -1
        Next
    End Sub

    Private Sub btnUnSel_ALL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnSel_ALL.Click
        Dim objDRow As modresregRow
        For Each objDRow In Me.DS_KPU.modresreg
            objDRow.FL_SEL = 0
        Next
    End Sub

    Private Sub frmOrg_view_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Help.ShowHelp(Me, "dalretro.chm", HelpNavigator.KeywordIndex, "Картотека Источник резюме")
    End Sub

    Private Sub dgvKPU_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvKPU.DataError
        ' Handling this event keeps the grid from showing its default error dialog for a value it
        ' cannot display.
        If TypeOf e.Exception Is ArgumentException Then
            Dim sVALUE As String = CType(Me.KARTKPUBindingSource.List(e.RowIndex), System.Data.DataRowView).Item(Me.dgvKPU.Columns.Item(e.ColumnIndex).DataPropertyName).ToString.Trim
        End If
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Me.Validate()
        ' With no marked rows, any earlier filter is dropped so the current row comes from the
        ' full list; with marks, the filter is set again below so the card sees only the marked
        ' rows.
        If Me.DS_KPU.modresreg.Select("FL_SEL <> 0").Length = 0 Then
            KARTKPUBindingSource.RemoveFilter()
        End If

        If KARTKPU_Row Is Nothing Then
            MsgBox("Записей нет")
        Else
            ' AcceptChanges turns all pending edits, ticks included, into unchanged rows, so
            ' GetChanges returns Nothing afterwards; nothing here writes them to a database.
            If Me.DS_KPU.GetChanges Is Nothing Then

            Else

                Me.KARTKPUBindingSource.EndEdit()
                Me.DS_KPU.modresreg.AcceptChanges()

            End If
            'Дл€ сохранени€ последнего измененного ранее наложенного фильтра
            If Me.DS_KPU.modresreg.Select("FL_SEL <> 0").Length <> 0 Then
                KARTKPUBindingSource.Filter = "FL_SEL <> 0"
            End If
            ' The card receives this form's own dataset and binding source objects rather than
            ' copies of the rows.
            Dim frmOpen As New frmKPU(Me.DS_KPU, KARTKPUBindingSource, m_sGroupName)
            frmOpen.m_Stack = m_Stack
            OpenKart(frmOpen)
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Me.Validate()

        If Me.DS_KPU.GetChanges Is Nothing Then

        Else

            Me.KARTKPUBindingSource.EndEdit()
            Me.DS_KPU.modresreg.AcceptChanges()

        End If
        'Дл€ сохранени€ последнего измененного ранее наложенного фильтра
        If Me.DS_KPU.modresreg.Select("FL_SEL <> 0").Length <> 0 Then
            KARTKPUBindingSource.Filter = "FL_SEL <> 0"
        End If
        Dim frmOpen As New frmKPU(Me.DS_KPU, KARTKPUBindingSource, m_sGroupName)
        frmOpen.m_Stack = m_Stack
        OpenKart(frmOpen)
        ' Called only after OpenKart has shown the card and set its bounds.
        frmOpen.cmdAddClick()
    End Sub

    Private Sub OpenKart(ByVal fCardKPU As frmKPU)
        ' The SOISK codes open the card as is; the two codes below also copy the current row's
        ' namepol into the card's label.
        Select Case m_sGroupName
            Case "SOISK", "SOISK1", "SOISK2", "SOISK3"

            Case "SOISK2_5", "SOISK3_6"
                If KARTKPU_Row IsNot Nothing Then
                    fCardKPU.lblNameInfo.Text = KARTKPU_Row.namepol
                End If

            Case Else
                MsgBox("Неожиданная ошибка. m_sGroupName = " & m_sGroupName)
        End Select

        fCardKPU.MdiParent = frmMain
        fCardKPU.Text = Me.Text
        fCardKPU.Show()
        ' Set after Show, placing the card exactly over this list form.
        fCardKPU.SetBounds(Me.Left, Me.Top, Me.Width, Me.Height)
        fCardKPU.BringToFront()

    End Sub

    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        Me.Validate()

        If KARTKPU_Row Is Nothing Then
            MsgBox("Нет записей")
        Else

            If Me.DS_KPU.GetChanges Is Nothing Then

            Else
                Me.KARTKPUBindingSource.EndEdit()
                Me.DS_KPU.modresreg.AcceptChanges()
            End If

            ' The report chooser gets the whole modresreg table, not only the marked or filtered
            ' rows, under the form name "POU".
            Dim frmChoice As New frmChoiseReport1
            frmChoice.m_strFormName = "POU"
            frmChoice.m_DataTable = Me.DS_KPU.modresreg
            frmChoice.MdiParent = Me.MdiParent
            frmChoice.Show()
        End If
    End Sub

End Class
