<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGetOked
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
        Me.components = New System.ComponentModel.Container
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.tbOked = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.lblOked0 = New System.Windows.Forms.Label
        Me.treOked0 = New System.Windows.Forms.TreeView
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.DataGridView3 = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NameokedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CLOKEDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cl1 = New PelreTec.DS_CL
        Me.btnSearch_tab = New System.Windows.Forms.Button
        Me.txtSearch_tab = New System.Windows.Forms.TextBox
        Me.CLOKEDTableAdapter = New PelreTec.DS_CLTableAdapters.clokedTableAdapter
        Me.tbOked.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLOKEDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.Location = New System.Drawing.Point(553, 415)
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
        Me.cmdClose.Location = New System.Drawing.Point(663, 415)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(110, 34)
        Me.cmdClose.TabIndex = 2
        Me.cmdClose.Text = "Закрыть"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'tbOked
        '
        Me.tbOked.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbOked.Controls.Add(Me.TabPage1)
        Me.tbOked.Controls.Add(Me.TabPage2)
        Me.tbOked.Location = New System.Drawing.Point(0, 2)
        Me.tbOked.Name = "tbOked"
        Me.tbOked.SelectedIndex = 0
        Me.tbOked.Size = New System.Drawing.Size(779, 411)
        Me.tbOked.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.lblOked0)
        Me.TabPage1.Controls.Add(Me.treOked0)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(771, 385)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "1. Справочник видов экономической деятельности"
        '
        'lblOked0
        '
        Me.lblOked0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOked0.BackColor = System.Drawing.SystemColors.Control
        Me.lblOked0.Location = New System.Drawing.Point(3, 316)
        Me.lblOked0.Name = "lblOked0"
        Me.lblOked0.Size = New System.Drawing.Size(765, 65)
        Me.lblOked0.TabIndex = 1
        '
        'treOked0
        '
        Me.treOked0.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.treOked0.Location = New System.Drawing.Point(3, 6)
        Me.treOked0.Name = "treOked0"
        Me.treOked0.Size = New System.Drawing.Size(765, 307)
        Me.treOked0.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.DataGridView3)
        Me.TabPage2.Controls.Add(Me.btnSearch_tab)
        Me.TabPage2.Controls.Add(Me.txtSearch_tab)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(771, 385)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "2. Поиск видов экономической деятельности"
        '
        'DataGridView3
        '
        Me.DataGridView3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.NameokedDataGridViewTextBoxColumn})
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.DataSource = Me.CLOKEDBindingSource
        Me.DataGridView3.Location = New System.Drawing.Point(3, 54)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(762, 325)
        Me.DataGridView3.TabIndex = 4
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "CodOKED"
        Me.Column1.HeaderText = "Код"
        Me.Column1.Name = "Column1"
        '
        'NameokedDataGridViewTextBoxColumn
        '
        Me.NameokedDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NameokedDataGridViewTextBoxColumn.DataPropertyName = "name_oked"
        Me.NameokedDataGridViewTextBoxColumn.HeaderText = "Наименование вида экономической деятельности"
        Me.NameokedDataGridViewTextBoxColumn.Name = "NameokedDataGridViewTextBoxColumn"
        '
        'CLOKEDBindingSource
        '
        Me.CLOKEDBindingSource.DataMember = "CLOKED"
        Me.CLOKEDBindingSource.DataSource = Me.Cl1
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
        'CLOKEDTableAdapter
        '
        Me.CLOKEDTableAdapter.ClearBeforeFill = True
        '
        'frmGetOked
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdClose
        Me.ClientSize = New System.Drawing.Size(778, 451)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.tbOked)
        Me.Name = "frmGetOked"
        Me.Text = "Виды экономической деятельности"
        Me.tbOked.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLOKEDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents tbOked As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents lblOked0 As System.Windows.Forms.Label
    Friend WithEvents treOked0 As System.Windows.Forms.TreeView
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents btnSearch_tab As System.Windows.Forms.Button
    Friend WithEvents txtSearch_tab As System.Windows.Forms.TextBox
    Friend WithEvents Cl1 As PelreTec.DS_CL
    Friend WithEvents CLOKEDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CLOKEDTableAdapter As PelreTec.DS_CLTableAdapters.clokedTableAdapter
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameokedDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
