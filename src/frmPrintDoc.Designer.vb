<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintDoc
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtDocument = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'txtDocument
        '
        Me.txtDocument.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDocument.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.txtDocument.Location = New System.Drawing.Point(0, 0)
        Me.txtDocument.Multiline = True
        Me.txtDocument.Name = "txtDocument"
        Me.txtDocument.ReadOnly = True
        Me.txtDocument.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtDocument.Size = New System.Drawing.Size(792, 566)
        Me.txtDocument.TabIndex = 0
        '
        'frmPrintDoc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.txtDocument)
        Me.Name = "frmPrintDoc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Документ"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtDocument As System.Windows.Forms.TextBox
End Class
