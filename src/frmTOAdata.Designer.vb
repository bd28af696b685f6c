<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTOAdata
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.cmdPreview = New System.Windows.Forms.Button
        Me.cmdImportData = New System.Windows.Forms.Button
        Me.grdVao = New System.Windows.Forms.DataGridView
        Me.btnExit = New System.Windows.Forms.Button
        Me.cmbPeriod = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.cmdOpen = New System.Windows.Forms.Button
        Me.txtStatDataPath = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblNameInfo = New System.Windows.Forms.Label
        CType(Me.grdVao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ProgressBar1.Location = New System.Drawing.Point(663, 392)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(330, 16)
        Me.ProgressBar1.TabIndex = 303
        '
        'cmdPreview
        '
        Me.cmdPreview.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdPreview.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPreview.Location = New System.Drawing.Point(31, 392)
        Me.cmdPreview.Name = "cmdPreview"
        Me.cmdPreview.Size = New System.Drawing.Size(214, 31)
        Me.cmdPreview.TabIndex = 302
        Me.cmdPreview.Text = "Предварительный просмотр данных"
        Me.cmdPreview.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPreview.UseVisualStyleBackColor = True
        '
        'cmdImportData
        '
        Me.cmdImportData.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdImportData.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdImportData.Location = New System.Drawing.Point(715, 438)
        Me.cmdImportData.Name = "cmdImportData"
        Me.cmdImportData.Size = New System.Drawing.Size(139, 31)
        Me.cmdImportData.TabIndex = 304
        Me.cmdImportData.Text = "Импортировать данные"
        Me.cmdImportData.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdImportData.UseVisualStyleBackColor = True
        '
        'grdVao
        '
        Me.grdVao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdVao.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdVao.Location = New System.Drawing.Point(29, 115)
        Me.grdVao.Name = "grdVao"
        Me.grdVao.Size = New System.Drawing.Size(964, 271)
        Me.grdVao.TabIndex = 301
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnExit.ForeColor = System.Drawing.Color.Red
        Me.btnExit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnExit.Location = New System.Drawing.Point(854, 438)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(139, 31)
        Me.btnExit.TabIndex = 305
        Me.btnExit.Text = "Выход"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'cmbPeriod
        '
        Me.cmbPeriod.FormattingEnabled = True
        Me.cmbPeriod.Location = New System.Drawing.Point(166, 21)
        Me.cmbPeriod.Name = "cmbPeriod"
        Me.cmbPeriod.Size = New System.Drawing.Size(132, 21)
        Me.cmbPeriod.TabIndex = 298
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(28, 21)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(132, 13)
        Me.Label17.TabIndex = 307
        Me.Label17.Text = "* Срок хранения данных:"
        '
        'cmdOpen
        '
        Me.cmdOpen.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdOpen.Location = New System.Drawing.Point(644, 67)
        Me.cmdOpen.Name = "cmdOpen"
        Me.cmdOpen.Size = New System.Drawing.Size(75, 23)
        Me.cmdOpen.TabIndex = 300
        Me.cmdOpen.Text = "Выбрать"
        Me.cmdOpen.UseVisualStyleBackColor = True
        '
        'txtStatDataPath
        '
        Me.txtStatDataPath.Location = New System.Drawing.Point(166, 67)
        Me.txtStatDataPath.Name = "txtStatDataPath"
        Me.txtStatDataPath.Size = New System.Drawing.Size(472, 20)
        Me.txtStatDataPath.TabIndex = 299
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(163, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(292, 13)
        Me.Label1.TabIndex = 308
        Me.Label1.Text = "Укажите книгу Excel *.xlsx в качестве источника данных"
        '
        'lblNameInfo
        '
        Me.lblNameInfo.BackColor = System.Drawing.SystemColors.Control
        Me.lblNameInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNameInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblNameInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNameInfo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblNameInfo.Location = New System.Drawing.Point(329, 19)
        Me.lblNameInfo.Name = "lblNameInfo"
        Me.lblNameInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNameInfo.Size = New System.Drawing.Size(328, 22)
        Me.lblNameInfo.TabIndex = 332
        Me.lblNameInfo.Text = "Максимальный срок хранения вакансий - 1 месяц"
        '
        'frmTOAdata
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1020, 491)
        Me.Controls.Add(Me.lblNameInfo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.cmdPreview)
        Me.Controls.Add(Me.cmdImportData)
        Me.Controls.Add(Me.grdVao)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.cmbPeriod)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.cmdOpen)
        Me.Controls.Add(Me.txtStatDataPath)
        Me.Name = "frmTOAdata"
        Me.Text = "Импорт данных из электронной формы Газета Трудоустройство и Обучение Алматы"
        CType(Me.grdVao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents cmdPreview As System.Windows.Forms.Button
    Friend WithEvents cmdImportData As System.Windows.Forms.Button
    Friend WithEvents grdVao As System.Windows.Forms.DataGridView
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents cmbPeriod As System.Windows.Forms.ComboBox
    Public WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cmdOpen As System.Windows.Forms.Button
    Friend WithEvents txtStatDataPath As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents lblNameInfo As System.Windows.Forms.Label
End Class
