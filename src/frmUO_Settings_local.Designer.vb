<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUO_Settings_local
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
        Me.components = New System.ComponentModel.Container()
        Me.txtNachOtd = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtDir = New System.Windows.Forms.TextBox()
        Me.lblIspolnit = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.bSave = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtGB = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtPhoneDir = New System.Windows.Forms.TextBox()
        Me.txtPhoneCont = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtAdres = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtTimeOut = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Cl1 = New PelreTec.DS_CL()
        Me.cmbELNOLIN = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtName_KR = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtDbPath = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.btnHTTP = New System.Windows.Forms.Button()
        Me.edtReports = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtNachOtd
        '
        Me.txtNachOtd.Location = New System.Drawing.Point(148, 222)
        Me.txtNachOtd.MaxLength = 64
        Me.txtNachOtd.Name = "txtNachOtd"
        Me.txtNachOtd.Size = New System.Drawing.Size(437, 20)
        Me.txtNachOtd.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(5, 217)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(138, 33)
        Me.Label2.TabIndex = 65
        Me.Label2.Text = "Начальник отдела "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDir
        '
        Me.txtDir.Location = New System.Drawing.Point(148, 172)
        Me.txtDir.MaxLength = 64
        Me.txtDir.Name = "txtDir"
        Me.txtDir.Size = New System.Drawing.Size(437, 20)
        Me.txtDir.TabIndex = 2
        '
        'lblIspolnit
        '
        Me.lblIspolnit.AutoSize = True
        Me.lblIspolnit.Location = New System.Drawing.Point(59, 172)
        Me.lblIspolnit.Name = "lblIspolnit"
        Me.lblIspolnit.Size = New System.Drawing.Size(78, 13)
        Me.lblIspolnit.TabIndex = 63
        Me.lblIspolnit.Text = "Руководитель"
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.Maroon
        Me.lblTitle.Location = New System.Drawing.Point(188, 6)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(281, 17)
        Me.lblTitle.TabIndex = 61
        Me.lblTitle.Text = "Настройка уполномоченного органа"
        '
        'bSave
        '
        Me.bSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bSave.Location = New System.Drawing.Point(661, 408)
        Me.bSave.Name = "bSave"
        Me.bSave.Size = New System.Drawing.Size(96, 32)
        Me.bSave.TabIndex = 9
        Me.bSave.Text = "Сохранить"
        Me.bSave.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.ForeColor = System.Drawing.Color.Red
        Me.btnClose.Location = New System.Drawing.Point(763, 408)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(86, 32)
        Me.btnClose.TabIndex = 10
        Me.btnClose.Text = "Закрыть"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(38, 196)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 13)
        Me.Label5.TabIndex = 72
        Me.Label5.Text = "Главный бухгалтер"
        '
        'txtGB
        '
        Me.txtGB.Location = New System.Drawing.Point(148, 196)
        Me.txtGB.Name = "txtGB"
        Me.txtGB.Size = New System.Drawing.Size(437, 20)
        Me.txtGB.TabIndex = 3
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtPhoneDir)
        Me.GroupBox1.Controls.Add(Me.txtPhoneCont)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Location = New System.Drawing.Point(601, 167)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(247, 81)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Телефоны"
        '
        'txtPhoneDir
        '
        Me.txtPhoneDir.Location = New System.Drawing.Point(93, 45)
        Me.txtPhoneDir.Name = "txtPhoneDir"
        Me.txtPhoneDir.Size = New System.Drawing.Size(143, 20)
        Me.txtPhoneDir.TabIndex = 1
        '
        'txtPhoneCont
        '
        Me.txtPhoneCont.Location = New System.Drawing.Point(93, 18)
        Me.txtPhoneCont.Name = "txtPhoneCont"
        Me.txtPhoneCont.Size = New System.Drawing.Size(143, 20)
        Me.txtPhoneCont.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(9, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(78, 13)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Руководитель"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Контактный"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(52, 251)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 13)
        Me.Label8.TabIndex = 75
        Me.Label8.Text = "Почтовый адрес"
        '
        'txtAdres
        '
        Me.txtAdres.Location = New System.Drawing.Point(148, 248)
        Me.txtAdres.Name = "txtAdres"
        Me.txtAdres.Size = New System.Drawing.Size(437, 20)
        Me.txtAdres.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(107, 274)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 13)
        Me.Label9.TabIndex = 77
        Me.Label9.Text = "*E-mail"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(148, 274)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(437, 20)
        Me.txtEmail.TabIndex = 6
        '
        'txtTimeOut
        '
        Me.txtTimeOut.Location = New System.Drawing.Point(773, 337)
        Me.txtTimeOut.Name = "txtTimeOut"
        Me.txtTimeOut.Size = New System.Drawing.Size(64, 20)
        Me.txtTimeOut.TabIndex = 8
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(610, 340)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(150, 13)
        Me.Label11.TabIndex = 79
        Me.Label11.Text = "Таймаут SQL Запросов сек."
        '
        'Cl1
        '
        Me.Cl1.DataSetName = "CL"
        Me.Cl1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmbELNOLIN
        '
        Me.cmbELNOLIN.FormattingEnabled = True
        Me.cmbELNOLIN.Location = New System.Drawing.Point(148, 83)
        Me.cmbELNOLIN.Name = "cmbELNOLIN"
        Me.cmbELNOLIN.Size = New System.Drawing.Size(437, 21)
        Me.cmbELNOLIN.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(-3, 86)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(149, 13)
        Me.Label3.TabIndex = 81
        Me.Label3.Text = "*Краткое наименование УО"
        '
        'txtName
        '
        Me.txtName.BackColor = System.Drawing.SystemColors.Window
        Me.txtName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtName.Location = New System.Drawing.Point(148, 110)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(437, 20)
        Me.txtName.TabIndex = 1
        '
        'txtName_KR
        '
        Me.txtName_KR.BackColor = System.Drawing.Color.Bisque
        Me.txtName_KR.ForeColor = System.Drawing.Color.Maroon
        Me.txtName_KR.Location = New System.Drawing.Point(635, 6)
        Me.txtName_KR.Name = "txtName_KR"
        Me.txtName_KR.ReadOnly = True
        Me.txtName_KR.Size = New System.Drawing.Size(66, 20)
        Me.txtName_KR.TabIndex = 82
        Me.txtName_KR.TabStop = False
        Me.txtName_KR.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(-2, 113)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(145, 13)
        Me.Label4.TabIndex = 85
        Me.Label4.Text = "*Полное наименование УО"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(503, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(126, 13)
        Me.Label1.TabIndex = 84
        Me.Label1.Text = "Краткое наименование"
        Me.Label1.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(34, 430)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(180, 13)
        Me.Label10.TabIndex = 86
        Me.Label10.Text = "* Обозначены обязательные поля"
        '
        'txtDbPath
        '
        Me.txtDbPath.BackColor = System.Drawing.Color.Bisque
        Me.txtDbPath.ForeColor = System.Drawing.Color.Maroon
        Me.txtDbPath.Location = New System.Drawing.Point(148, 32)
        Me.txtDbPath.Name = "txtDbPath"
        Me.txtDbPath.ReadOnly = True
        Me.txtDbPath.Size = New System.Drawing.Size(689, 20)
        Me.txtDbPath.TabIndex = 87
        Me.txtDbPath.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(34, 35)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(107, 13)
        Me.Label12.TabIndex = 88
        Me.Label12.Text = "Путь к базе данных"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btnHTTP)
        Me.GroupBox4.Controls.Add(Me.edtReports)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Location = New System.Drawing.Point(33, 314)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(552, 80)
        Me.GroupBox4.TabIndex = 89
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Сервер отчётов"
        '
        'btnHTTP
        '
        Me.btnHTTP.Location = New System.Drawing.Point(315, 51)
        Me.btnHTTP.Name = "btnHTTP"
        Me.btnHTTP.Size = New System.Drawing.Size(220, 23)
        Me.btnHTTP.TabIndex = 152
        Me.btnHTTP.Text = "Восстановить значение по умолчанию"
        Me.btnHTTP.UseVisualStyleBackColor = True
        Me.btnHTTP.Visible = False
        '
        'edtReports
        '
        Me.edtReports.BackColor = System.Drawing.Color.Bisque
        Me.edtReports.ForeColor = System.Drawing.Color.Maroon
        Me.edtReports.Location = New System.Drawing.Point(115, 19)
        Me.edtReports.Name = "edtReports"
        Me.edtReports.ReadOnly = True
        Me.edtReports.Size = New System.Drawing.Size(433, 20)
        Me.edtReports.TabIndex = 0
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(37, 22)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 13)
        Me.Label13.TabIndex = 47
        Me.Label13.Text = "HTTP адрес:"
        '
        'frmUO_Settings_local
        '
        Me.AcceptButton = Me.bSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(865, 452)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtDbPath)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.txtName_KR)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmbELNOLIN)
        Me.Controls.Add(Me.txtTimeOut)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtAdres)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtGB)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtNachOtd)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtDir)
        Me.Controls.Add(Me.lblIspolnit)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.bSave)
        Me.Controls.Add(Me.btnClose)
        Me.Name = "frmUO_Settings_local"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Настройки уполномоченного органа"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtNachOtd As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDir As System.Windows.Forms.TextBox
    Friend WithEvents lblIspolnit As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents bSave As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtGB As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPhoneDir As System.Windows.Forms.TextBox
    Friend WithEvents txtPhoneCont As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtAdres As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Cl1 As PelreTec.DS_CL
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents txtTimeOut As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmbELNOLIN As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtName_KR As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtDbPath As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnHTTP As System.Windows.Forms.Button
    Friend WithEvents edtReports As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
End Class
