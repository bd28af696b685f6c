Partial Friend Class frmCardPOU
    Public m_Stack As New Stack()
    ''' <summary>
    ''' Validates every field, so that a value still being typed reaches its row before the card
    ''' checks for changes (ContainerControl.Validate is not implemented under Mono).
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        Return ValidateChildren()
    End Function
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
