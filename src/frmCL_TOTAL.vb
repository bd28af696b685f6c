''' <summary>
''' Lists row totals one class at a time. On load, the cl_total table is filled first and then cls
''' loads the combo. The combo holds CL_CLASS rows whose SYSNAME contains 'V', ordered by prefix.
''' Picking a class filters the binding source to rows whose PREFIX equals the chosen CL_PREFIX.
''' </summary>
Public Class frmCL_TOTAL

    Private Sub frmCL_TOTAL_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub frm_CL_TOTAL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CL_TOTALTableAdapter.Fill(Me.CL.cl_total)
        cls()
    End Sub
    Public Sub cls()
        Dim s As String, ds As DataSet
        ' Mid(CL_PREFIX,2) drops the prefix's first character, so prefix "V12" with name "Stock"
        ' displays as "Stock  (12)".
        s = "SELECT CL_PREFIX, CL_RNAME +'  ('+Mid(CL_PREFIX,2)+')' AS deCl_RNAME " _
            & "FROM CL_CLASS " _
            & "WHERE InStr([SYSNAME],'V')>0 " _
            & "ORDER BY CL_PREFIX "
        ds = OleDbHelper.ExecuteDataset(obj_Shared.ConnectionString, CommandType.Text, s)
        Me.cmbClass.ValueMember = "CL_PREFIX"
        Me.cmbClass.DisplayMember = "deCl_RNAME"
        Me.cmbClass.DataSource = ds.Tables(0)
    End Sub

    Private Sub cmbClass_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbClass.SelectedIndexChanged
        Me.CLTOTALBindingSource.Filter = "PREFIX='" & Me.cmbClass.SelectedValue.ToString & "'"
    End Sub

    Private Sub btnEXIT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEXIT.Click
        Me.Close()
    End Sub
End Class
