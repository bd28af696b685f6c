<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmORepParam
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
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

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form. 
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.lblDateN = New System.Windows.Forms.Label
        Me.mskDATE_N = New System.Windows.Forms.MaskedTextBox
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.btnSpec = New System.Windows.Forms.Button
        Me.lblSpec = New System.Windows.Forms.Label
        Me.Panel_dat1 = New System.Windows.Forms.Panel
        Me.lblYear = New System.Windows.Forms.Label
        Me.txtYear = New System.Windows.Forms.TextBox
        Me.Panel_dat2 = New System.Windows.Forms.Panel
        Me.Panel_ekon_prof = New System.Windows.Forms.Panel
        Me.txtSpec = New System.Windows.Forms.TextBox
        Me.txtdeSpec = New System.Windows.Forms.TextBox
        Me.Panel_Btn = New System.Windows.Forms.Panel
        Me.Button2 = New System.Windows.Forms.Button
        Me.btnExecute = New System.Windows.Forms.Button
        Me.cmbSort = New System.Windows.Forms.ComboBox
        Me.lblSort = New System.Windows.Forms.Label
        Me.Panel_Yes_No = New System.Windows.Forms.Panel
        Me.chkArhiv = New System.Windows.Forms.CheckBox
        Me.cmbCODUOZ = New System.Windows.Forms.ComboBox
        Me.lblELNOLIN = New System.Windows.Forms.Label
        Me.mskDATE_K = New System.Windows.Forms.MaskedTextBox
        Me.lblDateK = New System.Windows.Forms.Label
        Me.lblGr = New System.Windows.Forms.Label
        Me.cmbGr = New System.Windows.Forms.ComboBox
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_dat1.SuspendLayout()
        Me.Panel_ekon_prof.SuspendLayout()
        Me.Panel_Btn.SuspendLayout()
        Me.Panel_Yes_No.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblDateN
        '
        Me.lblDateN.AutoSize = True
        Me.lblDateN.Location = New System.Drawing.Point(45, 7)
        Me.lblDateN.Name = "lblDateN"
        Me.lblDateN.Size = New System.Drawing.Size(89, 13)
        Me.lblDateN.TabIndex = 0
        Me.lblDateN.Text = "Начало периода"
        Me.lblDateN.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'mskDATE_N
        '
        Me.mskDATE_N.Location = New System.Drawing.Point(140, 4)
        Me.mskDATE_N.Mask = "00/00/0000"
        Me.mskDATE_N.Name = "mskDATE_N"
        Me.mskDATE_N.Size = New System.Drawing.Size(73, 20)
        Me.mskDATE_N.TabIndex = 1
        Me.mskDATE_N.TabStop = False
        Me.mskDATE_N.ValidatingType = GetType(Date)
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'btnSpec
        '
        Me.btnSpec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnSpec.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnSpec.Location = New System.Drawing.Point(632, 9)
        Me.btnSpec.Name = "btnSpec"
        Me.btnSpec.Size = New System.Drawing.Size(27, 20)
        Me.btnSpec.TabIndex = 7
        Me.btnSpec.Text = "..."
        Me.btnSpec.UseVisualStyleBackColor = True
        Me.btnSpec.Visible = False
        '
        'lblSpec
        '
        Me.lblSpec.Location = New System.Drawing.Point(24, 10)
        Me.lblSpec.Name = "lblSpec"
        Me.lblSpec.Size = New System.Drawing.Size(85, 17)
        Me.lblSpec.TabIndex = 4
        Me.lblSpec.Text = "Специальность"
        Me.lblSpec.Visible = False
        '
        'Panel_dat1
        '
        Me.Panel_dat1.AutoSize = True
        Me.Panel_dat1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel_dat1.Controls.Add(Me.lblDateN)
        Me.Panel_dat1.Controls.Add(Me.mskDATE_N)
        Me.Panel_dat1.Controls.Add(Me.lblYear)
        Me.Panel_dat1.Controls.Add(Me.txtYear)
        Me.Panel_dat1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_dat1.Location = New System.Drawing.Point(0, 0)
        Me.Panel_dat1.Name = "Panel_dat1"
        Me.Panel_dat1.Size = New System.Drawing.Size(684, 27)
        Me.Panel_dat1.TabIndex = 0
        '
        'lblYear
        '
        Me.lblYear.AutoSize = True
        Me.lblYear.Location = New System.Drawing.Point(94, 9)
        Me.lblYear.Name = "lblYear"
        Me.lblYear.Size = New System.Drawing.Size(42, 13)
        Me.lblYear.TabIndex = 4
        Me.lblYear.Text = "за год "
        Me.lblYear.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblYear.Visible = False
        '
        'txtYear
        '
        Me.txtYear.Location = New System.Drawing.Point(140, 4)
        Me.txtYear.MaxLength = 4
        Me.txtYear.Name = "txtYear"
        Me.txtYear.Size = New System.Drawing.Size(48, 20)
        Me.txtYear.TabIndex = 5
        Me.txtYear.Visible = False
        '
        'Panel_dat2
        '
        Me.Panel_dat2.AutoSize = True
        Me.Panel_dat2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel_dat2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_dat2.Location = New System.Drawing.Point(0, 27)
        Me.Panel_dat2.Name = "Panel_dat2"
        Me.Panel_dat2.Size = New System.Drawing.Size(684, 0)
        Me.Panel_dat2.TabIndex = 1
        '
        'Panel_ekon_prof
        '
        Me.Panel_ekon_prof.AutoSize = True
        Me.Panel_ekon_prof.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel_ekon_prof.Controls.Add(Me.txtSpec)
        Me.Panel_ekon_prof.Controls.Add(Me.txtdeSpec)
        Me.Panel_ekon_prof.Controls.Add(Me.btnSpec)
        Me.Panel_ekon_prof.Controls.Add(Me.lblSpec)
        Me.Panel_ekon_prof.Location = New System.Drawing.Point(2, 109)
        Me.Panel_ekon_prof.Name = "Panel_ekon_prof"
        Me.Panel_ekon_prof.Size = New System.Drawing.Size(662, 32)
        Me.Panel_ekon_prof.TabIndex = 5
        '
        'txtSpec
        '
        Me.txtSpec.BackColor = System.Drawing.Color.White
        Me.txtSpec.ForeColor = System.Drawing.Color.Black
        Me.txtSpec.Location = New System.Drawing.Point(121, 8)
        Me.txtSpec.Name = "txtSpec"
        Me.txtSpec.ReadOnly = True
        Me.txtSpec.Size = New System.Drawing.Size(51, 20)
        Me.txtSpec.TabIndex = 10
        Me.txtSpec.Visible = False
        '
        'txtdeSpec
        '
        Me.txtdeSpec.BackColor = System.Drawing.Color.White
        Me.txtdeSpec.ForeColor = System.Drawing.Color.Black
        Me.txtdeSpec.Location = New System.Drawing.Point(124, 8)
        Me.txtdeSpec.Name = "txtdeSpec"
        Me.txtdeSpec.ReadOnly = True
        Me.txtdeSpec.Size = New System.Drawing.Size(497, 20)
        Me.txtdeSpec.TabIndex = 9
        Me.txtdeSpec.Visible = False
        '
        'Panel_Btn
        '
        Me.Panel_Btn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel_Btn.Controls.Add(Me.Button2)
        Me.Panel_Btn.Controls.Add(Me.btnExecute)
        Me.Panel_Btn.Location = New System.Drawing.Point(3, 183)
        Me.Panel_Btn.Name = "Panel_Btn"
        Me.Panel_Btn.Size = New System.Drawing.Size(670, 35)
        Me.Panel_Btn.TabIndex = 6
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(565, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Закрыть"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'btnExecute
        '
        Me.btnExecute.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExecute.Location = New System.Drawing.Point(475, 4)
        Me.btnExecute.Name = "btnExecute"
        Me.btnExecute.Size = New System.Drawing.Size(90, 23)
        Me.btnExecute.TabIndex = 0
        Me.btnExecute.Text = "Выполнить"
        Me.btnExecute.UseVisualStyleBackColor = True
        '
        'cmbSort
        '
        Me.cmbSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSort.FormattingEnabled = True
        Me.cmbSort.Location = New System.Drawing.Point(123, 150)
        Me.cmbSort.Name = "cmbSort"
        Me.cmbSort.Size = New System.Drawing.Size(225, 21)
        Me.cmbSort.TabIndex = 3
        Me.cmbSort.Visible = False
        '
        'lblSort
        '
        Me.lblSort.AutoSize = True
        Me.lblSort.Location = New System.Drawing.Point(26, 155)
        Me.lblSort.Name = "lblSort"
        Me.lblSort.Size = New System.Drawing.Size(67, 13)
        Me.lblSort.TabIndex = 2
        Me.lblSort.Text = "Сортировка"
        Me.lblSort.Visible = False
        '
        'Panel_Yes_No
        '
        Me.Panel_Yes_No.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel_Yes_No.Controls.Add(Me.chkArhiv)
        Me.Panel_Yes_No.Controls.Add(Me.cmbCODUOZ)
        Me.Panel_Yes_No.Controls.Add(Me.lblELNOLIN)
        Me.Panel_Yes_No.Location = New System.Drawing.Point(0, 59)
        Me.Panel_Yes_No.Name = "Panel_Yes_No"
        Me.Panel_Yes_No.Size = New System.Drawing.Size(666, 41)
        Me.Panel_Yes_No.TabIndex = 7
        '
        'chkArhiv
        '
        Me.chkArhiv.AutoSize = True
        Me.chkArhiv.Location = New System.Drawing.Point(28, 12)
        Me.chkArhiv.Name = "chkArhiv"
        Me.chkArhiv.Size = New System.Drawing.Size(158, 17)
        Me.chkArhiv.TabIndex = 5
        Me.chkArhiv.Text = "Включать записи архивов"
        Me.chkArhiv.UseVisualStyleBackColor = True
        '
        'cmbCODUOZ
        '
        Me.cmbCODUOZ.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbCODUOZ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCODUOZ.FormattingEnabled = True
        Me.cmbCODUOZ.Location = New System.Drawing.Point(388, 10)
        Me.cmbCODUOZ.Name = "cmbCODUOZ"
        Me.cmbCODUOZ.Size = New System.Drawing.Size(247, 21)
        Me.cmbCODUOZ.TabIndex = 1
        '
        'lblELNOLIN
        '
        Me.lblELNOLIN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblELNOLIN.AutoSize = True
        Me.lblELNOLIN.Location = New System.Drawing.Point(338, 15)
        Me.lblELNOLIN.Name = "lblELNOLIN"
        Me.lblELNOLIN.Size = New System.Drawing.Size(43, 13)
        Me.lblELNOLIN.TabIndex = 0
        Me.lblELNOLIN.Text = "Регион"
        '
        'mskDATE_K
        '
        Me.mskDATE_K.Location = New System.Drawing.Point(140, 33)
        Me.mskDATE_K.Mask = "00/00/0000"
        Me.mskDATE_K.Name = "mskDATE_K"
        Me.mskDATE_K.Size = New System.Drawing.Size(72, 20)
        Me.mskDATE_K.TabIndex = 7
        Me.mskDATE_K.ValidatingType = GetType(Date)
        '
        'lblDateK
        '
        Me.lblDateK.AutoSize = True
        Me.lblDateK.Location = New System.Drawing.Point(45, 36)
        Me.lblDateK.Name = "lblDateK"
        Me.lblDateK.Size = New System.Drawing.Size(310, 13)
        Me.lblDateK.TabIndex = 6
        Me.lblDateK.Text = "Конец периода                                  (до даты, не включая ее)"
        '
        'lblGr
        '
        Me.lblGr.AutoSize = True
        Me.lblGr.Location = New System.Drawing.Point(369, 155)
        Me.lblGr.Name = "lblGr"
        Me.lblGr.Size = New System.Drawing.Size(75, 13)
        Me.lblGr.TabIndex = 4
        Me.lblGr.Text = "Детализация"
        Me.lblGr.Visible = False
        '
        'cmbGr
        '
        Me.cmbGr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGr.FormattingEnabled = True
        Me.cmbGr.Location = New System.Drawing.Point(478, 150)
        Me.cmbGr.Name = "cmbGr"
        Me.cmbGr.Size = New System.Drawing.Size(180, 21)
        Me.cmbGr.TabIndex = 5
        Me.cmbGr.Visible = False
        '
        'frmORepParam
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(684, 233)
        Me.Controls.Add(Me.lblSort)
        Me.Controls.Add(Me.lblGr)
        Me.Controls.Add(Me.mskDATE_K)
        Me.Controls.Add(Me.cmbSort)
        Me.Controls.Add(Me.cmbGr)
        Me.Controls.Add(Me.lblDateK)
        Me.Controls.Add(Me.Panel_Yes_No)
        Me.Controls.Add(Me.Panel_Btn)
        Me.Controls.Add(Me.Panel_ekon_prof)
        Me.Controls.Add(Me.Panel_dat2)
        Me.Controls.Add(Me.Panel_dat1)
        Me.MaximumSize = New System.Drawing.Size(797, 500)
        Me.MinimumSize = New System.Drawing.Size(692, 34)
        Me.Name = "frmORepParam"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Параметры отчёта: "
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_dat1.ResumeLayout(False)
        Me.Panel_dat1.PerformLayout()
        Me.Panel_ekon_prof.ResumeLayout(False)
        Me.Panel_ekon_prof.PerformLayout()
        Me.Panel_Btn.ResumeLayout(False)
        Me.Panel_Yes_No.ResumeLayout(False)
        Me.Panel_Yes_No.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDateN As System.Windows.Forms.Label
    Friend WithEvents mskDATE_N As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents btnSpec As System.Windows.Forms.Button
    Friend WithEvents lblSpec As System.Windows.Forms.Label
    Friend WithEvents Panel_dat1 As System.Windows.Forms.Panel
    Friend WithEvents Panel_dat2 As System.Windows.Forms.Panel
    Friend WithEvents Panel_ekon_prof As System.Windows.Forms.Panel
    Friend WithEvents Panel_Btn As System.Windows.Forms.Panel
    Friend WithEvents lblYear As System.Windows.Forms.Label
    Friend WithEvents txtYear As System.Windows.Forms.TextBox
    Friend WithEvents lblSort As System.Windows.Forms.Label
    Friend WithEvents cmbSort As System.Windows.Forms.ComboBox
    Friend WithEvents Panel_Yes_No As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents btnExecute As System.Windows.Forms.Button
    Friend WithEvents cmbCODUOZ As System.Windows.Forms.ComboBox
    Friend WithEvents lblELNOLIN As System.Windows.Forms.Label
    Friend WithEvents chkArhiv As System.Windows.Forms.CheckBox
    Friend WithEvents txtdeSpec As System.Windows.Forms.TextBox
    Friend WithEvents txtSpec As System.Windows.Forms.TextBox
    Friend WithEvents mskDATE_K As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblDateK As System.Windows.Forms.Label
    Friend WithEvents lblGr As System.Windows.Forms.Label
    Friend WithEvents cmbGr As System.Windows.Forms.ComboBox
End Class
