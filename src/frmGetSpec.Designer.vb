<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGetSpec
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
        Me.tbProf = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.lblProf0 = New System.Windows.Forms.Label()
        Me.treSpec0 = New System.Windows.Forms.TreeView()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.NAMEKVAL_R = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnSearch_tab = New System.Windows.Forms.Button()
        Me.txtSearch_tab = New System.Windows.Forms.TextBox()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.CODSPECDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NAMESPECRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CL_SPEC_BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cl1 = New PelreTec.DS_CL()
        Me.CL_SPECTableAdapter1 = New PelreTec.DS_CLTableAdapters.CL_SPECTableAdapter()
        Me.tbProf.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CL_SPEC_BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.tbProf.Size = New System.Drawing.Size(911, 485)
        Me.tbProf.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.lblProf0)
        Me.TabPage1.Controls.Add(Me.treSpec0)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(903, 459)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "1. Классификатор Специальностей"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'lblProf0
        '
        Me.lblProf0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblProf0.BackColor = System.Drawing.SystemColors.Control
        Me.lblProf0.Location = New System.Drawing.Point(3, 390)
        Me.lblProf0.Name = "lblProf0"
        Me.lblProf0.Size = New System.Drawing.Size(897, 65)
        Me.lblProf0.TabIndex = 1
        '
        'treSpec0
        '
        Me.treSpec0.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.treSpec0.Location = New System.Drawing.Point(3, 6)
        Me.treSpec0.Name = "treSpec0"
        Me.treSpec0.Size = New System.Drawing.Size(897, 381)
        Me.treSpec0.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Transparent
        Me.TabPage2.Controls.Add(Me.DataGridView3)
        Me.TabPage2.Controls.Add(Me.btnSearch_tab)
        Me.TabPage2.Controls.Add(Me.txtSearch_tab)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(903, 459)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "2. Поиск специальностей"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CODSPECDataGridViewTextBoxColumn, Me.NAMESPECRDataGridViewTextBoxColumn, Me.NAMEKVAL_R})
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.DataSource = Me.CL_SPEC_BindingSource
        Me.DataGridView3.Location = New System.Drawing.Point(3, 54)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(904, 325)
        Me.DataGridView3.TabIndex = 4
        '
        'NAMEKVAL_R
        '
        Me.NAMEKVAL_R.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NAMEKVAL_R.DataPropertyName = "NAMEKVAL_R"
        Me.NAMEKVAL_R.HeaderText = "Квалификация"
        Me.NAMEKVAL_R.Name = "NAMEKVAL_R"
        '
        'btnSearch_tab
        '
        Me.btnSearch_tab.Location = New System.Drawing.Point(499, 14)
        Me.btnSearch_tab.Name = "btnSearch_tab"
        Me.btnSearch_tab.Size = New System.Drawing.Size(75, 23)
        Me.btnSearch_tab.TabIndex = 1
        Me.btnSearch_tab.Text = "Поиск"
        Me.btnSearch_tab.UseVisualStyleBackColor = True
        '
        'txtSearch_tab
        '
        Me.txtSearch_tab.Location = New System.Drawing.Point(9, 16)
        Me.txtSearch_tab.Name = "txtSearch_tab"
        Me.txtSearch_tab.Size = New System.Drawing.Size(484, 20)
        Me.txtSearch_tab.TabIndex = 0
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.Location = New System.Drawing.Point(692, 494)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(110, 34)
        Me.cmdOK.TabIndex = 4
        Me.cmdOK.Text = "Выбрать"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdClose.ForeColor = System.Drawing.Color.Red
        Me.cmdClose.Location = New System.Drawing.Point(802, 494)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(110, 34)
        Me.cmdClose.TabIndex = 5
        Me.cmdClose.Text = "Закрыть"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'CODSPECDataGridViewTextBoxColumn
        '
        Me.CODSPECDataGridViewTextBoxColumn.DataPropertyName = "CODSPEC"
        Me.CODSPECDataGridViewTextBoxColumn.HeaderText = "Код. спец."
        Me.CODSPECDataGridViewTextBoxColumn.Name = "CODSPECDataGridViewTextBoxColumn"
        '
        'NAMESPECRDataGridViewTextBoxColumn
        '
        Me.NAMESPECRDataGridViewTextBoxColumn.DataPropertyName = "NAMESPEC_R"
        Me.NAMESPECRDataGridViewTextBoxColumn.HeaderText = "Специальность/специализация"
        Me.NAMESPECRDataGridViewTextBoxColumn.Name = "NAMESPECRDataGridViewTextBoxColumn"
        Me.NAMESPECRDataGridViewTextBoxColumn.Width = 400
        '
        'CL_SPEC_BindingSource
        '
        Me.CL_SPEC_BindingSource.DataMember = "CL_SPEC"
        Me.CL_SPEC_BindingSource.DataSource = Me.Cl1
        '
        'Cl1
        '
        Me.Cl1.DataSetName = "CL"
        Me.Cl1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CL_SPECTableAdapter1
        '
        Me.CL_SPECTableAdapter1.ClearBeforeFill = True
        '
        'frmGetSpec
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 531)
        Me.Controls.Add(Me.tbProf)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdClose)
        Me.Name = "frmGetSpec"
        Me.Text = "Специальности"
        Me.tbProf.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CL_SPEC_BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbProf As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents lblProf0 As System.Windows.Forms.Label
    Friend WithEvents treSpec0 As System.Windows.Forms.TreeView
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents CL_SPEC_BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Cl1 As PelreTec.DS_CL
    Friend WithEvents btnSearch_tab As System.Windows.Forms.Button
    Friend WithEvents txtSearch_tab As System.Windows.Forms.TextBox
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents CL_SPECTableAdapter1 As PelreTec.DS_CLTableAdapters.CL_SPECTableAdapter
    Friend WithEvents CODSPECDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NAMESPECRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NAMEKVAL_R As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
