<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form reference overrides dispose to clean up the component list.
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
        Me.Button1 = New System.Windows.Forms.Button
        Me.cmbPeriod = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.cmbGazet = New System.Windows.Forms.ComboBox
        Me.lblGazet = New System.Windows.Forms.Label
        Me.cmdOpen = New System.Windows.Forms.Button
        Me.txtStatDataPath = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnExit = New System.Windows.Forms.Button
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.chkRes = New System.Windows.Forms.CheckBox
        Me.chkVak = New System.Windows.Forms.CheckBox
        Me.grpSmiName = New System.Windows.Forms.GroupBox
        Me.cmbRegion = New System.Windows.Forms.ComboBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtIstochPol = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.lblNameInfo = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.grpSmiName.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(710, 360)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(108, 31)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Импортировать"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'cmbPeriod
        '
        Me.cmbPeriod.FormattingEnabled = True
        Me.cmbPeriod.Location = New System.Drawing.Point(167, 157)
        Me.cmbPeriod.Name = "cmbPeriod"
        Me.cmbPeriod.Size = New System.Drawing.Size(132, 21)
        Me.cmbPeriod.TabIndex = 1
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(32, 160)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(132, 13)
        Me.Label17.TabIndex = 289
        Me.Label17.Text = "* Срок хранения данных:"
        '
        'cmbGazet
        '
        Me.cmbGazet.FormattingEnabled = True
        Me.cmbGazet.Location = New System.Drawing.Point(710, 232)
        Me.cmbGazet.Name = "cmbGazet"
        Me.cmbGazet.Size = New System.Drawing.Size(132, 21)
        Me.cmbGazet.TabIndex = 290
        Me.cmbGazet.Visible = False
        '
        'lblGazet
        '
        Me.lblGazet.AutoSize = True
        Me.lblGazet.BackColor = System.Drawing.SystemColors.Control
        Me.lblGazet.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGazet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGazet.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblGazet.Location = New System.Drawing.Point(652, 232)
        Me.lblGazet.Name = "lblGazet"
        Me.lblGazet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGazet.Size = New System.Drawing.Size(52, 13)
        Me.lblGazet.TabIndex = 291
        Me.lblGazet.Text = "* Газета:"
        Me.lblGazet.Visible = False
        '
        'cmdOpen
        '
        Me.cmdOpen.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdOpen.Location = New System.Drawing.Point(510, 287)
        Me.cmdOpen.Name = "cmdOpen"
        Me.cmdOpen.Size = New System.Drawing.Size(75, 23)
        Me.cmdOpen.TabIndex = 294
        Me.cmdOpen.Text = "Выбрать"
        Me.cmdOpen.UseVisualStyleBackColor = True
        '
        'txtStatDataPath
        '
        Me.txtStatDataPath.Location = New System.Drawing.Point(32, 287)
        Me.txtStatDataPath.Name = "txtStatDataPath"
        Me.txtStatDataPath.Size = New System.Drawing.Size(472, 20)
        Me.txtStatDataPath.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(29, 269)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(259, 13)
        Me.Label1.TabIndex = 292
        Me.Label1.Text = "Укажите файл XML в качестве источника данных"
        '
        'btnExit
        '
        Me.btnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnExit.ForeColor = System.Drawing.Color.Red
        Me.btnExit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnExit.Location = New System.Drawing.Point(819, 360)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(108, 31)
        Me.btnExit.TabIndex = 6
        Me.btnExit.Text = "Выход"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ProgressBar1.Location = New System.Drawing.Point(32, 334)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(472, 16)
        Me.ProgressBar1.TabIndex = 296
        '
        'chkRes
        '
        Me.chkRes.AutoSize = True
        Me.chkRes.Checked = True
        Me.chkRes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRes.Location = New System.Drawing.Point(35, 193)
        Me.chkRes.Name = "chkRes"
        Me.chkRes.Size = New System.Drawing.Size(126, 17)
        Me.chkRes.TabIndex = 2
        Me.chkRes.Text = "Принимать резюме"
        Me.chkRes.UseVisualStyleBackColor = True
        '
        'chkVak
        '
        Me.chkVak.AutoSize = True
        Me.chkVak.Checked = True
        Me.chkVak.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkVak.Location = New System.Drawing.Point(35, 217)
        Me.chkVak.Name = "chkVak"
        Me.chkVak.Size = New System.Drawing.Size(134, 17)
        Me.chkVak.TabIndex = 3
        Me.chkVak.Text = "Принимать вакансии"
        Me.chkVak.UseVisualStyleBackColor = True
        '
        'grpSmiName
        '
        Me.grpSmiName.Controls.Add(Me.TextBox1)
        Me.grpSmiName.Controls.Add(Me.Label2)
        Me.grpSmiName.Controls.Add(Me.cmbRegion)
        Me.grpSmiName.Controls.Add(Me.Label24)
        Me.grpSmiName.Controls.Add(Me.txtIstochPol)
        Me.grpSmiName.Controls.Add(Me.Label22)
        Me.grpSmiName.Location = New System.Drawing.Point(32, 12)
        Me.grpSmiName.Name = "grpSmiName"
        Me.grpSmiName.Size = New System.Drawing.Size(864, 123)
        Me.grpSmiName.TabIndex = 0
        Me.grpSmiName.TabStop = False
        Me.grpSmiName.Text = "Информация о СМИ (Используется для группировки сведений в модуле вакансии online)"
        '
        'cmbRegion
        '
        Me.cmbRegion.FormattingEnabled = True
        Me.cmbRegion.Location = New System.Drawing.Point(135, 57)
        Me.cmbRegion.Name = "cmbRegion"
        Me.cmbRegion.Size = New System.Drawing.Size(183, 21)
        Me.cmbRegion.TabIndex = 1
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(15, 61)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(113, 13)
        Me.Label24.TabIndex = 317
        Me.Label24.Text = "*Расположение СМИ"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtIstochPol
        '
        Me.txtIstochPol.AcceptsReturn = True
        Me.txtIstochPol.BackColor = System.Drawing.SystemColors.Window
        Me.txtIstochPol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtIstochPol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIstochPol.Location = New System.Drawing.Point(135, 16)
        Me.txtIstochPol.MaxLength = 150
        Me.txtIstochPol.Name = "txtIstochPol"
        Me.txtIstochPol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtIstochPol.Size = New System.Drawing.Size(502, 20)
        Me.txtIstochPol.TabIndex = 0
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(15, 19)
        Me.Label22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(117, 13)
        Me.Label22.TabIndex = 309
        Me.Label22.Text = "*Наименование полн."
        '
        'lblNameInfo
        '
        Me.lblNameInfo.BackColor = System.Drawing.SystemColors.Control
        Me.lblNameInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNameInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblNameInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNameInfo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblNameInfo.Location = New System.Drawing.Point(356, 160)
        Me.lblNameInfo.Name = "lblNameInfo"
        Me.lblNameInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNameInfo.Size = New System.Drawing.Size(328, 22)
        Me.lblNameInfo.TabIndex = 330
        Me.lblNameInfo.Text = "Максимальный срок хранения вакансий - 1 месяц"
        '
        'TextBox1
        '
        Me.TextBox1.AcceptsReturn = True
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox1.Location = New System.Drawing.Point(678, 12)
        Me.TextBox1.MaxLength = 150
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox1.Size = New System.Drawing.Size(170, 62)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.Text = "Например:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Газета ""Из Рук в Руки""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Газета ""Работа сегодня""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label2
        '
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(324, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(323, 70)
        Me.Label2.TabIndex = 319
        Me.Label2.Text = "Может не совпадать расположением вакансий или резюме." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Например." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Расположение СМИ - Область" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Расположение в" & _
            "акансий или резюме. - район." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(936, 414)
        Me.Controls.Add(Me.lblNameInfo)
        Me.Controls.Add(Me.grpSmiName)
        Me.Controls.Add(Me.chkVak)
        Me.Controls.Add(Me.chkRes)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.cmdOpen)
        Me.Controls.Add(Me.txtStatDataPath)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbGazet)
        Me.Controls.Add(Me.lblGazet)
        Me.Controls.Add(Me.cmbPeriod)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Form1"
        Me.Text = "Импорт данных из файлов XML"
        Me.grpSmiName.ResumeLayout(False)
        Me.grpSmiName.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cmbPeriod As System.Windows.Forms.ComboBox
    Public WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cmbGazet As System.Windows.Forms.ComboBox
    Public WithEvents lblGazet As System.Windows.Forms.Label
    Friend WithEvents cmdOpen As System.Windows.Forms.Button
    Friend WithEvents txtStatDataPath As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents chkRes As System.Windows.Forms.CheckBox
    Friend WithEvents chkVak As System.Windows.Forms.CheckBox
    Friend WithEvents grpSmiName As System.Windows.Forms.GroupBox
    Friend WithEvents cmbRegion As System.Windows.Forms.ComboBox
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents txtIstochPol As System.Windows.Forms.TextBox
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents lblNameInfo As System.Windows.Forms.Label
    Public WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
