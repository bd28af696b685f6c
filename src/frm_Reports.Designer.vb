<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Reports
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btn_Prev = New System.Windows.Forms.Button
        Me.btn_Next = New System.Windows.Forms.Button
        Me.txtPath = New System.Windows.Forms.TextBox
        Me.bGo = New System.Windows.Forms.Button
        Me.WebBrowser_Main = New System.Windows.Forms.WebBrowser
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.bGo)
        Me.Panel1.Controls.Add(Me.txtPath)
        Me.Panel1.Controls.Add(Me.btn_Next)
        Me.Panel1.Controls.Add(Me.btn_Prev)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(792, 30)
        Me.Panel1.TabIndex = 0
        '
        'btn_Prev
        '
        Me.btn_Prev.Location = New System.Drawing.Point(3, 3)
        Me.btn_Prev.Name = "btn_Prev"
        Me.btn_Prev.Size = New System.Drawing.Size(30, 23)
        Me.btn_Prev.TabIndex = 0
        Me.btn_Prev.Text = "<"
        Me.btn_Prev.UseVisualStyleBackColor = True
        '
        'btn_Next
        '
        Me.btn_Next.Location = New System.Drawing.Point(36, 3)
        Me.btn_Next.Name = "btn_Next"
        Me.btn_Next.Size = New System.Drawing.Size(30, 23)
        Me.btn_Next.TabIndex = 1
        Me.btn_Next.Text = ">"
        Me.btn_Next.UseVisualStyleBackColor = True
        '
        'txtPath
        '
        Me.txtPath.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPath.Location = New System.Drawing.Point(70, 5)
        Me.txtPath.Name = "txtPath"
        Me.txtPath.Size = New System.Drawing.Size(660, 20)
        Me.txtPath.TabIndex = 2
        '
        'bGo
        '
        Me.bGo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bGo.Location = New System.Drawing.Point(736, 3)
        Me.bGo.Name = "bGo"
        Me.bGo.Size = New System.Drawing.Size(50, 23)
        Me.bGo.TabIndex = 3
        Me.bGo.Text = "Go"
        Me.bGo.UseVisualStyleBackColor = True
        '
        'WebBrowser_Main
        '
        Me.WebBrowser_Main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser_Main.Location = New System.Drawing.Point(0, 30)
        Me.WebBrowser_Main.Name = "WebBrowser_Main"
        Me.WebBrowser_Main.Size = New System.Drawing.Size(792, 536)
        Me.WebBrowser_Main.TabIndex = 1
        '
        'frm_Reports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.WebBrowser_Main)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frm_Reports"
        Me.Text = "Отчеты"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btn_Prev As System.Windows.Forms.Button
    Friend WithEvents btn_Next As System.Windows.Forms.Button
    Friend WithEvents txtPath As System.Windows.Forms.TextBox
    Friend WithEvents bGo As System.Windows.Forms.Button
    Friend WithEvents WebBrowser_Main As System.Windows.Forms.WebBrowser
End Class
