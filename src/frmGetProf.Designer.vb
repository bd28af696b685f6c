<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGetProf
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
        Me.tbProf = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.lblProf0 = New System.Windows.Forms.Label
        Me.treProf0 = New System.Windows.Forms.TreeView
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.DataGridView3 = New System.Windows.Forms.DataGridView
        Me.SprPrf_BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cl1 = New PelreTec.DS_CL
        Me.btnSearch_tab = New System.Windows.Forms.Button
        Me.txtSearch_tab = New System.Windows.Forms.TextBox
        Me.cmdClose = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.SPRPRFTableAdapter = New PelreTec.DS_CLTableAdapters.sprprfTableAdapter
        Me.NAMEKRRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tbProf.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SprPrf_BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbProf
        '
        Me.tbProf.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tbProf.Controls.Add(Me.TabPage1)
        Me.tbProf.Controls.Add(Me.TabPage2)
        Me.tbProf.Location = New System.Drawing.Point(-1, 2)
        Me.tbProf.Name = "tbProf"
        Me.tbProf.SelectedIndex = 0
        Me.tbProf.Size = New System.Drawing.Size(779, 411)
        Me.tbProf.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.lblProf0)
        Me.TabPage1.Controls.Add(Me.treProf0)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(771, 385)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "1. Классификатор сфер деятельности и специализаций"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'lblProf0
        '
        Me.lblProf0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblProf0.BackColor = System.Drawing.SystemColors.Control
        Me.lblProf0.Location = New System.Drawing.Point(3, 316)
        Me.lblProf0.Name = "lblProf0"
        Me.lblProf0.Size = New System.Drawing.Size(765, 65)
        Me.lblProf0.TabIndex = 1
        '
        'treProf0
        '
        Me.treProf0.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.treProf0.Location = New System.Drawing.Point(3, 6)
        Me.treProf0.Name = "treProf0"
        Me.treProf0.Size = New System.Drawing.Size(765, 307)
        Me.treProf0.TabIndex = 0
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
        Me.TabPage2.Size = New System.Drawing.Size(771, 385)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "2. Поиск в классификаторе"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NAMEKRRDataGridViewTextBoxColumn})
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.DataSource = Me.SprPrf_BindingSource
        Me.DataGridView3.Location = New System.Drawing.Point(3, 54)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(762, 325)
        Me.DataGridView3.TabIndex = 4
        '
        'SprPrf_BindingSource
        '
        Me.SprPrf_BindingSource.DataMember = "SPRPRF"
        Me.SprPrf_BindingSource.DataSource = Me.Cl1
        '
        'Cl1
        '
        Me.Cl1.DataSetName = "CL"
        Me.Cl1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdClose.ForeColor = System.Drawing.Color.Red
        Me.cmdClose.Location = New System.Drawing.Point(668, 415)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(110, 34)
        Me.cmdClose.TabIndex = 2
        Me.cmdClose.Text = "Закрыть"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.Location = New System.Drawing.Point(552, 415)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(110, 34)
        Me.cmdOK.TabIndex = 1
        Me.cmdOK.Text = "Выбрать"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'SPRPRFTableAdapter
        '
        Me.SPRPRFTableAdapter.ClearBeforeFill = True
        '
        'NAMEKRRDataGridViewTextBoxColumn
        '
        Me.NAMEKRRDataGridViewTextBoxColumn.DataPropertyName = "NAME_KR_R"
        Me.NAMEKRRDataGridViewTextBoxColumn.HeaderText = "Наименование сферы деятельности и специализации"
        Me.NAMEKRRDataGridViewTextBoxColumn.Name = "NAMEKRRDataGridViewTextBoxColumn"
        Me.NAMEKRRDataGridViewTextBoxColumn.Width = 450
        '
        'frmGetProf
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdClose
        Me.ClientSize = New System.Drawing.Size(778, 451)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.tbProf)
        Me.Name = "frmGetProf"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Классификатор сфер деятельности и специализаций"
        Me.tbProf.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SprPrf_BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbProf As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents treProf0 As System.Windows.Forms.TreeView
    Friend WithEvents lblProf0 As System.Windows.Forms.Label
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents btnSearch_tab As System.Windows.Forms.Button
    Friend WithEvents txtSearch_tab As System.Windows.Forms.TextBox
    Friend WithEvents Cl1 As PelreTec.DS_CL
    Friend WithEvents SprPrf_BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SPRPRFTableAdapter As PelreTec.DS_CLTableAdapters.sprprfTableAdapter
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents NAMEKRRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
