''' <summary>
''' About box: the program's title, version and copyright from the assembly information.
''' </summary>
Public NotInheritable Class frmSplashScreen

    Private Sub frmSplashScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With My.Application.Info
            lblTitle.Text = .Title
            lblVersion.Text = "Версия " & .Version.ToString
            lblCopyright.Text = .Copyright
        End With
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
