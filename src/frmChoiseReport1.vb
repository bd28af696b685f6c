' Report-choice dialog whose list depends on m_strFormName: "POU" and "VAK" each add one entry,
' and any other value leaves the list empty. Double-clicking a list item runs the same handler as
' the Select button.
Option Strict Off
Option Explicit On
Friend Class frmChoiseReport1
    Inherits System.Windows.Forms.Form

    Public m_strFormName As String
    Public m_DataTable As DataTable
    Public m_sSQL As String

    Private Sub frmChoisReport_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' m_strFormName must be set before the form is shown, because the list is built only once,
        ' on Load.
        Select Case Me.m_strFormName
            Case "POU"
                Me.ListBox1.Items.Add("Список Предприятий (ПОУ_01)")
            Case "VAK"
                Me.ListBox1.Items.Add("Список вакансий")

        End Select


    End Sub

    Private Sub cmdReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick

        cmdSelect_Click(sender, e)

    End Sub

    Private Sub cmdSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelect.Click



    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
