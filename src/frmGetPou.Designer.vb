<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGetPou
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
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.POU_BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_POU1 = New PelreTec.DalreTroService.WDS_TORTEDEX()
        Me.POU_BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_POU2 = New PelreTec.DalreTroService.WDS_TORTEDEX()
        Me.DS_CL1 = New PelreTec.DalreTroService.WDS_CL()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.BtnClear2 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.NamepolDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NamekrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.deVIDDEJT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddressDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PhonekDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GorodDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtSearch_tab = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.lblProf0 = New System.Windows.Forms.Label()
        Me.trePou = New System.Windows.Forms.TreeView()
        Me.tbProf = New System.Windows.Forms.TabControl()
        CType(Me.POU_BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_POU1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POU_BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_POU2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_CL1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.tbProf.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.Location = New System.Drawing.Point(551, 439)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(110, 34)
        Me.cmdOK.TabIndex = 1
        Me.cmdOK.Text = "Выбрать"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdClose.ForeColor = System.Drawing.Color.Red
        Me.cmdClose.Location = New System.Drawing.Point(667, 439)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(110, 34)
        Me.cmdClose.TabIndex = 2
        Me.cmdClose.Text = "Закрыть"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'POU_BindingSource
        '
        Me.POU_BindingSource.DataMember = "uchet_info"
        Me.POU_BindingSource.DataSource = Me.DS_POU1
        '
        'DS_POU1
        '
        Me.DS_POU1.DataSetName = "DS_POU"
        Me.DS_POU1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'POU_BindingSource2
        '
        Me.POU_BindingSource2.DataMember = "uchet_info"
        Me.POU_BindingSource2.DataSource = Me.DS_POU2
        '
        'DS_POU2
        '
        Me.DS_POU2.DataSetName = "DS_POU"
        Me.DS_POU2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DS_CL1
        '
        Me.DS_CL1.DataSetName = "DS_CL"
        Me.DS_CL1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.BtnClear2)
        Me.TabPage2.Controls.Add(Me.DataGridView1)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.txtSearch_tab)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(767, 406)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "2. Поиск предприятий"
        '
        'BtnClear2
        '
        Me.BtnClear2.Location = New System.Drawing.Point(688, 10)
        Me.BtnClear2.Name = "BtnClear2"
        Me.BtnClear2.Size = New System.Drawing.Size(76, 23)
        Me.BtnClear2.TabIndex = 7
        Me.BtnClear2.Text = "Очистить"
        Me.BtnClear2.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NamepolDataGridViewTextBoxColumn, Me.NamekrDataGridViewTextBoxColumn, Me.deVIDDEJT, Me.AddressDataGridViewTextBoxColumn, Me.PhonekDataGridViewTextBoxColumn, Me.GorodDataGridViewTextBoxColumn})
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.DataSource = Me.POU_BindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(6, 47)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(745, 353)
        Me.DataGridView1.TabIndex = 3
        '
        'NamepolDataGridViewTextBoxColumn
        '
        Me.NamepolDataGridViewTextBoxColumn.DataPropertyName = "namepol"
        Me.NamepolDataGridViewTextBoxColumn.HeaderText = "Наименование полное"
        Me.NamepolDataGridViewTextBoxColumn.Name = "NamepolDataGridViewTextBoxColumn"
        Me.NamepolDataGridViewTextBoxColumn.ReadOnly = True
        Me.NamepolDataGridViewTextBoxColumn.Width = 200
        '
        'NamekrDataGridViewTextBoxColumn
        '
        Me.NamekrDataGridViewTextBoxColumn.DataPropertyName = "namekr"
        Me.NamekrDataGridViewTextBoxColumn.HeaderText = "Наименование краткое"
        Me.NamekrDataGridViewTextBoxColumn.Name = "NamekrDataGridViewTextBoxColumn"
        Me.NamekrDataGridViewTextBoxColumn.ReadOnly = True
        Me.NamekrDataGridViewTextBoxColumn.Width = 150
        '
        'deVIDDEJT
        '
        Me.deVIDDEJT.DataPropertyName = "deVIDDEJT"
        Me.deVIDDEJT.HeaderText = "Вид деятельности"
        Me.deVIDDEJT.Name = "deVIDDEJT"
        Me.deVIDDEJT.ReadOnly = True
        Me.deVIDDEJT.Width = 200
        '
        'AddressDataGridViewTextBoxColumn
        '
        Me.AddressDataGridViewTextBoxColumn.DataPropertyName = "address"
        Me.AddressDataGridViewTextBoxColumn.HeaderText = "Адрес"
        Me.AddressDataGridViewTextBoxColumn.Name = "AddressDataGridViewTextBoxColumn"
        Me.AddressDataGridViewTextBoxColumn.ReadOnly = True
        Me.AddressDataGridViewTextBoxColumn.Width = 150
        '
        'PhonekDataGridViewTextBoxColumn
        '
        Me.PhonekDataGridViewTextBoxColumn.DataPropertyName = "phonek"
        Me.PhonekDataGridViewTextBoxColumn.HeaderText = "Контактный телефое"
        Me.PhonekDataGridViewTextBoxColumn.Name = "PhonekDataGridViewTextBoxColumn"
        Me.PhonekDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GorodDataGridViewTextBoxColumn
        '
        Me.GorodDataGridViewTextBoxColumn.DataPropertyName = "gorod"
        Me.GorodDataGridViewTextBoxColumn.HeaderText = "Регион"
        Me.GorodDataGridViewTextBoxColumn.Name = "GorodDataGridViewTextBoxColumn"
        Me.GorodDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(612, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Найти"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtSearch_tab
        '
        Me.txtSearch_tab.Location = New System.Drawing.Point(163, 12)
        Me.txtSearch_tab.Name = "txtSearch_tab"
        Me.txtSearch_tab.Size = New System.Drawing.Size(443, 20)
        Me.txtSearch_tab.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(151, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Наименование предприятия"
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.lblProf0)
        Me.TabPage1.Controls.Add(Me.trePou)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(767, 406)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "1. Справочник предприятий"
        '
        'lblProf0
        '
        Me.lblProf0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblProf0.BackColor = System.Drawing.SystemColors.Control
        Me.lblProf0.Location = New System.Drawing.Point(3, 328)
        Me.lblProf0.Name = "lblProf0"
        Me.lblProf0.Size = New System.Drawing.Size(759, 65)
        Me.lblProf0.TabIndex = 1
        '
        'trePou
        '
        Me.trePou.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trePou.Location = New System.Drawing.Point(0, 6)
        Me.trePou.Name = "trePou"
        Me.trePou.Size = New System.Drawing.Size(745, 319)
        Me.trePou.TabIndex = 0
        '
        'tbProf
        '
        Me.tbProf.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbProf.Controls.Add(Me.TabPage1)
        Me.tbProf.Controls.Add(Me.TabPage2)
        Me.tbProf.Location = New System.Drawing.Point(2, 3)
        Me.tbProf.Name = "tbProf"
        Me.tbProf.SelectedIndex = 0
        Me.tbProf.Size = New System.Drawing.Size(775, 432)
        Me.tbProf.TabIndex = 0
        '
        'frmGetPou
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdClose
        Me.ClientSize = New System.Drawing.Size(778, 476)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.tbProf)
        Me.Name = "frmGetPou"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Справочник работодателей, в т.ч. учебные заведения"
        CType(Me.POU_BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_POU1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POU_BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_POU2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_CL1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.tbProf.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents DS_POU1 As PelreTec.DalreTroService.WDS_TORTEDEX
    Friend WithEvents POU_BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NameokedDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DS_CL1 As PelreTec.DalreTroService.WDS_CL
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DS_POU2 As PelreTec.DalreTroService.WDS_TORTEDEX
    Friend WithEvents POU_BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents BtnClear2 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtSearch_tab As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents lblProf0 As System.Windows.Forms.Label
    Friend WithEvents trePou As System.Windows.Forms.TreeView
    Friend WithEvents tbProf As System.Windows.Forms.TabControl
    Friend WithEvents NamepolDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NamekrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents deVIDDEJT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddressDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhonekDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GorodDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
