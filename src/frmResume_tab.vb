' Shows a table of search results in a grid where rows can be ticked through FL_SEL, and opens
' frmResume detail forms over the same dataset and binding source. The constructor replaces the
' form's table contents with the passed table and binds it. Before a detail form opens, pending
' edits are committed and accepted. If any rows are ticked, the binding source is filtered down to
' those rows. Every detail form receives the same m_Stack object that this form pushed itself
' onto.
Imports System.ComponentModel
Public Class frmResume_tab
    ''' <summary>
    ''' One stack object is handed to each frmResume this form opens, so all forms in the chain see
    ''' the same pushes.
    ''' </summary>
    Public m_Stack As New Stack
    ''' <summary>
    ''' Commits a mark just ticked in the grid before the marked rows are read
    ''' (ContainerControl.Validate is not implemented under Mono).
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        ' The grid is ended first so a just-ticked cell reaches the row; the binding source then
        ' commits the row so a later Select on FL_SEL counts it.
        DataGridView1.EndEdit()
        RESUMEBindingSource.EndEdit()
        Return True
    End Function
    ' Текущая строка связанного набора данных
    Private ReadOnly Property RESUME_Row() As DalreTroService.WDS_TORTEDEX.tabresumeRow
        Get
            Return Utils.BindingSourceCurrentRow(RESUMEBindingSource)
        End Get
    End Property
    Public Sub New(ByVal ASearchTable As DalreTroService.WDS_TORTEDEX.tabresumeDataTable)
        ' Этот вызов является обязательным для конструктора форм Windows.
        InitializeComponent()
        ' Добавьте все инициализирующие действия после вызова InitializeComponent().
        m_Stack.Push(Me)

        ' Замена данных в таблице
        DS_RESUME.EnforceConstraints = False
        ' Clearing before Merge leaves only the passed rows, and the constraints switched off
        ' above keep Merge from failing on constraint checks.
        DS_RESUME.tabresume.Clear()
        DS_RESUME.tabresume.Merge(ASearchTable)

        ' Связывание с BindingSource
        RESUMEBindingSource.DataSource = DS_RESUME.tabresume


    End Sub
    ' Просмотр
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Me.Validate()
        ' When nothing is ticked, any filter left from an earlier view is dropped, so all rows are
        ' shown again.
        If DS_RESUME.tabresume.Select("FL_SEL <> 0").Length = 0 Then
            RESUMEBindingSource.RemoveFilter()
        End If
        If Me.RESUME_Row IsNot Nothing Then
            Try
                If DS_RESUME.GetChanges() IsNot Nothing Then
                    Me.RESUMEBindingSource.EndEdit()
                    ' AcceptChanges marks every row unchanged, so a later GetChanges reports only
                    ' edits made after this point.
                    DS_RESUME.tabresume.AcceptChanges()
                End If
                ' For example, if 3 of 10 rows are ticked, the binding source exposes only those 3
                ' to the detail form.
                If DS_RESUME.tabresume.Select("FL_SEL <> 0").Length <> 0 Then
                    RESUMEBindingSource.Filter = "FL_SEL <> 0"
                End If

                Dim newfrmResume As frmResume = Nothing
                Dim newfrmSearch As frmSearch = Nothing
                ' Проверка наличия форм в стеке
                For Each oForm As Form In m_Stack.ToArray
                    If TypeOf oForm Is frmResume Then
                        newfrmResume = oForm
                    End If
                    If TypeOf oForm Is frmSearch Then
                        newfrmSearch = oForm
                    End If
                Next
                ' Passing this form's dataset and binding source means the detail form works on
                ' the same rows and position, and its edits show in this grid.
                newfrmResume = New frmResume(DS_RESUME, RESUMEBindingSource)
                newfrmResume.MdiParent = Me.MdiParent
                newfrmResume.m_Stack = Me.m_Stack
                newfrmResume.Show()
                ' Bounds are set after Show so the new form sits exactly over this one.
                newfrmResume.SetBounds(Me.Left, Me.Top, Me.Width, Me.Height)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            MsgBox("Отсутствует запись")
        End If
    End Sub
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
    Private Sub frmResume_tab_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call CLS()
        DS_RESUME.EnforceConstraints = False
        AddHandler RESUMEBindingSource.PositionChanged, AddressOf RESUMEBindingSource_PositionChanged
    End Sub
    Private Sub RESUMEBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
    ' очистка данных
    Private Sub CLS()

    End Sub
    ' Добавление
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            If DS_RESUME.GetChanges() IsNot Nothing Then
                Me.RESUMEBindingSource.EndEdit()
                DS_RESUME.tabresume.AcceptChanges()
            End If

            Dim newfrmResume As frmResume = Nothing
            newfrmResume = New frmResume(DS_RESUME, RESUMEBindingSource)
            newfrmResume.MdiParent = Me.MdiParent
            newfrmResume.m_Stack = Me.m_Stack
            newfrmResume.Show()
            newfrmResume.SetBounds(Me.Left, Me.Top, Me.Width, Me.Height)

            ' Unlike the view path, no FL_SEL filter is applied here before the add starts on the
            ' new form.
            newfrmResume.cmdAddClick()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btnSel_All_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSel_All.Click
        ' Отметить все
        Dim rRESUME As DalreTroService.WDS_TORTEDEX.tabresumeRow
        ' The loop runs over the table rather than the binding source, so rows hidden by a filter
        ' are ticked too.
        For Each rRESUME In Me.DS_RESUME.tabresume
            rRESUME.FL_SEL = True
        Next
    End Sub
    Private Sub btnUnSel_ALL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnSel_ALL.Click
        ' Снять отметки
        Dim rRESUME As DalreTroService.WDS_TORTEDEX.tabresumeRow
        For Each rRESUME In Me.DS_RESUME.tabresume
            rRESUME.FL_SEL = False
        Next
    End Sub
    Private Sub DataGridView1_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        ' Handling this event replaces the grid's default error dialog. Only an ArgumentException
        ' reads the row's underlying value.
        If TypeOf e.Exception Is ArgumentException Then
            Dim textBoxContents As String = CType(RESUMEBindingSource.List(e.RowIndex), DataRowView).Item(DataGridView1.Columns(e.ColumnIndex).DataPropertyName).ToString().Trim()
        End If
    End Sub
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
    End Sub
End Class
