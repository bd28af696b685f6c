<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChoiceReport
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdSelect = New System.Windows.Forms.Button
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.txtConnectionString = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtReportServer = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnConStr = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.ForeColor = System.Drawing.Color.Red
        Me.cmdCancel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdCancel.Location = New System.Drawing.Point(864, 353)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(78, 25)
        Me.cmdCancel.TabIndex = 9
        Me.cmdCancel.Text = "Закрыть"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdSelect
        '
        Me.cmdSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSelect.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdSelect.Location = New System.Drawing.Point(783, 353)
        Me.cmdSelect.Name = "cmdSelect"
        Me.cmdSelect.Size = New System.Drawing.Size(78, 25)
        Me.cmdSelect.TabIndex = 8
        Me.cmdSelect.Text = "Показать"
        Me.cmdSelect.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 19
        Me.ListBox1.Location = New System.Drawing.Point(12, 9)
        Me.ListBox1.Margin = New System.Windows.Forms.Padding(30)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(934, 327)
        Me.ListBox1.TabIndex = 7
        '
        'txtConnectionString
        '
        Me.txtConnectionString.AcceptsReturn = True
        Me.txtConnectionString.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtConnectionString.BackColor = System.Drawing.Color.Bisque
        Me.txtConnectionString.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtConnectionString.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.txtConnectionString.ForeColor = System.Drawing.Color.Maroon
        Me.txtConnectionString.Location = New System.Drawing.Point(186, 384)
        Me.txtConnectionString.MaxLength = 0
        Me.txtConnectionString.Name = "txtConnectionString"
        Me.txtConnectionString.ReadOnly = True
        Me.txtConnectionString.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtConnectionString.Size = New System.Drawing.Size(335, 20)
        Me.txtConnectionString.TabIndex = 16
        Me.txtConnectionString.TabStop = False
        Me.txtConnectionString.Visible = False
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.Location = New System.Drawing.Point(32, 387)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(140, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Источник данных отчётов:"
        Me.Label3.Visible = False
        '
        'txtReportServer
        '
        Me.txtReportServer.AcceptsReturn = True
        Me.txtReportServer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtReportServer.BackColor = System.Drawing.Color.Bisque
        Me.txtReportServer.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtReportServer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.txtReportServer.ForeColor = System.Drawing.Color.Maroon
        Me.txtReportServer.Location = New System.Drawing.Point(186, 356)
        Me.txtReportServer.MaxLength = 0
        Me.txtReportServer.Name = "txtReportServer"
        Me.txtReportServer.ReadOnly = True
        Me.txtReportServer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtReportServer.Size = New System.Drawing.Size(422, 20)
        Me.txtReportServer.TabIndex = 14
        Me.txtReportServer.TabStop = False
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.Location = New System.Drawing.Point(36, 359)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(138, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Каталог сервера отчётов:"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(7, 407)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(802, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "* ВНИМАНИЕ. Серверные отчёты имеют независимый от текущего подключения  источник д" & _
            "анных, который определяется  во время размещения отчётов."
        '
        'btnConStr
        '
        Me.btnConStr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnConStr.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnConStr.Location = New System.Drawing.Point(527, 382)
        Me.btnConStr.Name = "btnConStr"
        Me.btnConStr.Size = New System.Drawing.Size(81, 25)
        Me.btnConStr.TabIndex = 11
        Me.btnConStr.Text = "Проверить"
        Me.btnConStr.UseVisualStyleBackColor = True
        Me.btnConStr.Visible = False
        '
        'frmChoiceReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(958, 420)
        Me.Controls.Add(Me.txtConnectionString)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtReportServer)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnConStr)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdSelect)
        Me.Controls.Add(Me.ListBox1)
        Me.Name = "frmChoiceReport"
        Me.Text = "Выбор отчёта"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdSelect As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Public WithEvents txtConnectionString As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents txtReportServer As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnConStr As System.Windows.Forms.Button
End Class
