Partial Friend Class frmCardPOU
    Public m_Stack As New Stack()
    Private m_sGroupName As String
    Private m_IsDS_POUChanged As Boolean = False

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
        ' Reading My.Forms.frmMain creates its default instance if none exists yet.
        MdiParent = My.Forms.frmMain
        StartPosition = FormStartPosition.CenterScreen
    End Sub
End Class
