Partial Friend Class frmCardPOU
    Public m_Stack As New Stack()
    ''' <summary>
    ''' Writes the field being typed in to its row before the card checks for changes, as
    ''' Validate does in Windows Forms (ContainerControl.Validate is not implemented under Mono).
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        If ActiveControl Is Nothing Then Return True
        Try
            For Each b As Binding In ActiveControl.DataBindings
                b.WriteValue()
            Next
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' An emptied box stores DBNull, as in Windows Forms (Mono parses the empty text, which a
    ''' number or date column refuses).
    ''' </summary>
    Private Sub EmptyTextAsNull(ByVal c As Control)
        For Each b As Binding In c.DataBindings
            AddHandler b.Parse, Sub(s, e) If TypeOf e.Value Is String AndAlso CStr(e.Value) = "" Then e.Value = DBNull.Value
        Next
        For Each ch As Control In c.Controls
            EmptyTextAsNull(ch)
        Next
    End Sub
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
