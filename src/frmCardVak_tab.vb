' Shows vacancy rows, copied from a search result, in a grid where the user can tick rows through
' the FL_SEL column. From there it opens a vacancy card form (to edit or add) or a report chooser.
' Before opening either, it commits pending grid edits and accepts the dataset changes. Open forms
' share m_Stack: this form pushes itself on construction and pops on close. The same stack,
' dataset and binding source are handed to each card form it opens.
Imports ClassShared.Utils
Public Class frmCardVak_tab

    Dim m_sGroupName As String  'наименование группы  буфер DataGridView1
    ''' <summary>
    ''' Chain of open forms shared with the card forms this form opens, so they can see which forms
    ''' called them.
    ''' </summary>
    Public m_Stack As New Stack
    ''' <summary>
    ''' Commits a mark just ticked in the grid before the marked rows are read
    ''' (ContainerControl.Validate is not implemented under Mono).
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        ' The grid must end its edit first so the ticked cell reaches the row view; only then does
        ' the binding source's EndEdit commit it into the DataRow.
        DataGridView1.EndEdit()
        KARTVAKBindingSource.EndEdit()
        Return True
    End Function

    ''' <summary>
    ''' Row at the binding source's current position; callers treat Nothing as an empty list.
    ''' </summary>
    Private ReadOnly Property KARTVAK_Row() As PelreTec.DalreTroService.WDS_TORTEDEX.kadrvacRow
        Get
            Return Utils.BindingSourceCurrentRow(KARTVAKBindingSource)
        End Get
    End Property
    Public ReadOnly Property KARTPOU_Row() As DalreTroService.WDS_TORTEDEX.uchet_infoRow
        Get
            Return Utils.BindingSourceCurrentRow(KARTPOUBindingSource)
        End Get
    End Property

    'в адресном режиме для сохранение условий сортировки
    Public Sub New(ByVal ASearchTable As DalreTroService.WDS_TORTEDEX.kadrvacDataTable, ByVal sGroupName As String)
        InitializeComponent()
        m_sGroupName = sGroupName

        m_Stack.Push(Me)

        ' Constraints are turned off so that merging partial search rows cannot throw; Clear then
        ' Merge replaces any earlier contents with a copy of ASearchTable.
        Me.DS_VAK1.EnforceConstraints = False
        Me.DS_VAK1.kadrvac.Clear()
        Me.DS_VAK1.kadrvac.Merge(ASearchTable)

        Me.KARTVAKBindingSource.DataSource = Me.DS_VAK1.kadrvac
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Me.Validate()
        ' With no ticked rows, any filter from an earlier call is dropped, so the current-row
        ' check below sees the whole list.
        If DS_VAK1.kadrvac.Select("FL_SEL <> 0").Length = 0 Then
            KARTVAKBindingSource.RemoveFilter()
        End If

        If KARTVAK_Row Is Nothing Then
            MsgBox("Отсутствует запись")
            Exit Sub
        End If

        Try
            'сохранение изменений
            If DS_VAK1.GetChanges IsNot Nothing Then
                KARTVAKBindingSource.EndEdit()
                ' AcceptChanges only marks the rows unchanged in memory, so the next GetChanges
                ' returns Nothing; nothing is written elsewhere.
                DS_VAK1.kadrvac.AcceptChanges()
            End If

            ' Length converts to Boolean, so any nonzero count is true. For example, with 3 ticked
            ' rows the binding source shows only those 3, and the card form browses just them.
            If DS_VAK1.kadrvac.Select("FL_SEL <> 0").Length Then
                KARTVAKBindingSource.Filter = "FL_SEL <> 0"
            End If

            Dim fmCardVacancies As frmCardVacancies = Nothing
            Dim fmSearch As frmSearch = Nothing
            For Each m_Form As Form In m_Stack.ToArray
                If TypeOf m_Form Is frmCardVacancies Then
                    fmCardVacancies = m_Form
                End If

                If TypeOf m_Form Is frmSearch Then
                    fmSearch = m_Form
                End If
            Next

            ' The card form gets this form's dataset and binding source, so moving between records
            ' there also moves this grid's position.
            fmCardVacancies = New frmCardVacancies(Me.DS_VAK1, Me.KARTVAKBindingSource, m_sGroupName)
            'если был вызван на картотечном поиске то на открываемой форме кнопку Выбрать предприятие
            For Each m_Form As Form In m_Stack.ToArray
                ' A frmCardPOU anywhere in the chain shows the label and disables the button on
                ' the new card.
                If TypeOf m_Form Is frmCardPOU Then
                    fmCardVacancies.lblVakForPou.Visible = True
                    fmCardVacancies.btnGetPou.Enabled = False
                End If
            Next
            fmCardVacancies.MdiParent = Me.MdiParent
            fmCardVacancies.m_Stack = m_Stack
            fmCardVacancies.Show()
            ' SetBounds runs after Show and places the card exactly over this form.
            fmCardVacancies.SetBounds(Left, Top, Width, Height)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub frmCardVak_tab_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Removes the top entry of the stack, pairing with the Push in the constructor.
        m_Stack.Pop()
    End Sub

    Private Sub frmCardVak_tab_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CLS()
        DS_VAK1.EnforceConstraints = False
        AddHandler Me.KARTVAKBindingSource.PositionChanged, AddressOf KARTVAKBindingSource_PositionChanged
    End Sub

    Private Sub KARTVAKBindingSource_PositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CLS()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            'сохранение изменений
            If DS_VAK1.GetChanges IsNot Nothing Then
                KARTVAKBindingSource.EndEdit()
                DS_VAK1.kadrvac.AcceptChanges()
            End If

            Dim fmCardVacancies As New frmCardVacancies(Me.DS_VAK1, Me.KARTVAKBindingSource, m_sGroupName)
            fmCardVacancies.MdiParent = Me.MdiParent
            fmCardVacancies.m_Stack = m_Stack
            fmCardVacancies.Show()
            fmCardVacancies.SetBounds(Left, Top, Width, Height)
            'включ. добавление
            'ЭТО НЕ ЯВЛ. АНАЛОГОМ
            fmCardVacancies.cmdAddClick(Utils.VAK_ANALOG.No)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub btnSel_All_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSel_All.Click
        For Each p_Row As DalreTroService.WDS_TORTEDEX.kadrvacRow In Me.DS_VAK1.kadrvac
            ' Ticked rows get -1 (VB True); the "FL_SEL <> 0" filter counts any nonzero value as
            ' ticked.
            p_Row.FL_SEL = -1
        Next
    End Sub

    Private Sub btnUnSel_ALL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnSel_ALL.Click
        For Each p_Row As DalreTroService.WDS_TORTEDEX.kadrvacRow In Me.DS_VAK1.kadrvac
            p_Row.FL_SEL = 0
        Next
    End Sub

    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        ' Commits the last tick before the current row is checked.
        Me.Validate()

        If KARTVAK_Row Is Nothing Then
            MsgBox("Нет записей")
            Exit Sub
        Else
            'сохранение изменений
            If DS_VAK1.GetChanges IsNot Nothing Then
                KARTVAKBindingSource.EndEdit()
                DS_VAK1.kadrvac.AcceptChanges()
            End If

            Dim fmChoiseReport As New frmChoiseReport1
            fmChoiseReport.m_strFormName = "VAK"
            ' The whole table is passed, unticked rows included, because the binding source filter
            ' does not apply to the table itself.
            fmChoiseReport.m_DataTable = Me.DS_VAK1.kadrvac
            fmChoiseReport.MdiParent = Me.MdiParent
            fmChoiseReport.Show()
        End If
    End Sub

    Private Sub DataGridView1_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        ' Handling this event keeps the grid from showing its default error dialog. For an
        ' ArgumentException, the bound cell's text is read from the row view through the column's
        ' DataPropertyName.
        If TypeOf (e.Exception) Is ArgumentException Then
            Dim value As String = CType(KARTVAKBindingSource.List(e.RowIndex), System.Data.DataRowView).Item(Me.DataGridView1.Columns.Item(e.ColumnIndex).DataPropertyName).ToString.Trim

        End If
    End Sub
End Class
