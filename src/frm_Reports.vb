''' <summary>
''' Shows web pages in the WebBrowser control: Go opens the address typed in txtPath, while Prev and
''' Next step back and forward through its history.
''' </summary>
Public Class frm_Reports

    Private Sub bGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bGo.Click
        WebBrowser_Main.Navigate(txtPath.Text)
    End Sub

    Private Sub btn_Prev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Prev.Click
        WebBrowser_Main.GoBack()
    End Sub

    Private Sub btn_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Next.Click
        WebBrowser_Main.GoForward()
    End Sub
End Class
