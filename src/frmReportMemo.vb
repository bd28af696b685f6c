' Edits a REPORTMEMO table held in the form's dataset. The constructor merges a supplied table in,
' and the binding source drives editing. Save, delete, print and close handlers act on the current
' rows. Each save path first commits pending edits and checks for changes, then calls
' REPORTMEMOCommonSave. That method sends only the changed rows to TestService and puts the
' returned table in place of the local added rows.
Imports ClassShared.relatUtils
Imports Microsoft.Office.Interop
Public Class frmReportMemo

    Private ReadOnly Property REPORTMEMO_Row() As DS_TORTEDEX.REPORTMEMORow
        Get
            Return BindingSourceCurrentRow(REPORTMEMOBindingSource)
        End Get
    End Property

#Region "   Save to DataBase"
    ''' <summary>
    ''' On No the changes are rejected and True lets the form close. On Cancel, or on an exception,
    ''' it returns False so closing is stopped. On Yes it returns the save result.
    ''' </summary>
    Private Function IsREPORTMEMOEndEdit() As Boolean
        Dim isCancel As Boolean = False : Validate() : REPORTMEMOBindingSource.EndEdit()
        Try
            If DS_CL1.REPORTMEMO.GetChanges() Is Nothing Then Return True
            Dim answer As MsgBoxResult = MsgBox("Сохранить изменения?", MsgBoxStyle.YesNoCancel, "Сохранение нормативов")
            If answer = MsgBoxResult.Yes Then Return REPORTMEMOCommonSave() Else _
            If answer = MsgBoxResult.Cancel Then isCancel = False Else _
            DS_CL1.REPORTMEMO.RejectChanges() : isCancel = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return isCancel
    End Function
    ''' <summary>
    ''' Returns True when nothing is pending and the save result on Yes. On No it returns False and
    ''' keeps the changes.
    ''' </summary>
    Private Function IsREPORTMEMOSaved() As Boolean
        Dim isCancel As Boolean = False : Validate() : REPORTMEMOBindingSource.EndEdit()
        If DS_CL1.REPORTMEMO.GetChanges() Is Nothing Then Return True
        Try
            Dim answer As MsgBoxResult = MsgBox("Сохранить изменения?", MsgBoxStyle.YesNo, _
                                       "Сохранение карточки")
            If answer = MsgBoxResult.Yes Then Return REPORTMEMOCommonSave() Else _
            isCancel = False
        Catch ex As Exception : MsgBox(ex.Message)
        End Try
        Return isCancel
    End Function
    ''' <summary>
    ''' Having no pending changes counts as success. An exception from the save is shown and yields
    ''' False.
    ''' </summary>
    Private Function REPORTMEMOSave() As Boolean
        Dim isSave As Boolean = False : Validate() : REPORTMEMOBindingSource.EndEdit()
        If DS_CL1.REPORTMEMO.GetChanges() IsNot Nothing Then
            Try : isSave = REPORTMEMOCommonSave()
            Catch ex As Exception : MsgBox(ex.Message) : End Try
        Else : MsgBox("Изменений не было") : isSave = True
        End If
        Return isSave
    End Function
    Private Function REPORTMEMOCommonSave() As Boolean
        Dim isSave As Boolean = False
        ' A failed check leaves the function with its default False, so nothing is sent.
        If Not IsREPORTMEMORequiredFields() Then Exit Function
        If Not IsREPORTMEMOLogicCheck() Then Exit Function

        Dim dtSql As DS_TORTEDEX.REPORTMEMODataTable, sMessage As String = Nothing
        ' A Nothing result means the service failed, with the reason in sMessage.
        dtSql = TestService.REPORTMEMOTableUpdate(DS_CL1.REPORTMEMO.GetChanges(), sMessage)
        If dtSql Is Nothing Then MsgBox(sMessage + vbCrLf + "    Данные не сохранены!") : Return False
        ' Local added rows are dropped and accepted before the merge. This lets the returned rows
        ' replace them rather than appear alongside them.
        For Each r As DataRow In DS_CL1.REPORTMEMO.Select(Nothing, Nothing, DataViewRowState.Added)
            r.Delete()
        Next : DS_CL1.REPORTMEMO.AcceptChanges()
        DS_CL1.REPORTMEMO.Merge(dtSql) : DS_CL1.REPORTMEMO.AcceptChanges()
        MsgBox("Cохранено.", MsgBoxStyle.Information, "Сохранение Справочника") : isSave = True
        Return True
    End Function

    Private Function IsREPORTMEMORequiredFields() As Boolean
        Return True
    End Function
    Private Function IsREPORTMEMOLogicCheck() As Boolean
        Return True
    End Function
#End Region
#Region "   Form Event"

    Private Sub frmLogTable_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not IsREPORTMEMOEndEdit() Then e.Cancel = True
    End Sub
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' The pending edit is committed before the current row is removed. The deletion stays
        ' pending until a save.
        Validate() : REPORTMEMOBindingSource.EndEdit() : REPORTMEMOBindingSource.RemoveCurrent()
    End Sub
    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        REPORTMEMOSave()
    End Sub

    Private Sub btnEXIT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEXIT.Click
        Me.Close()
    End Sub
#End Region
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If REPORTMEMO_Row Is Nothing Then MsgBox("Записей нет.") : Exit Sub
        Dim myWdObj As New frmPrintDoc
        Try
            myWdObj.txtDocument.Text = REPORTMEMO_Row.TEXT
            myWdObj.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
            ' Disposed in Finally because a form shown with ShowDialog is not disposed when it
            ' closes.
            myWdObj.Dispose()
        End Try
        Exit Sub
    End Sub

    Sub New(ByVal dtSql As DS_TORTEDEX.REPORTMEMODataTable)
        InitializeComponent() : DS_CL1.EnforceConstraints = False
        DS_CL1.REPORTMEMO.Merge(dtSql)
    End Sub
End Class
