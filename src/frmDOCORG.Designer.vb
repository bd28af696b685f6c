<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDOCORG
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDOCORG))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblRegion = New System.Windows.Forms.Label()
        Me.CL_TOTALBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_Cl1 = New PelreTec.DalreTroService.WDS_CL()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CL_TOTALBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CL_TOTALDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxCOD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxCODUOZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxSHORT_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxNAME_RUS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxNAME_KAZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxPREFIX = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.CL_TOTALTableAdapter = New PelreTec.DS_CLTableAdapters.cl_totalTableAdapter()
        Me.lblCLName = New System.Windows.Forms.Label()
        Me.btnDelete = New System.Windows.Forms.Button()
        CType(Me.CL_TOTALBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_Cl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CL_TOTALBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CL_TOTALBindingNavigator.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.CL_TOTALDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblRegion
        '
        Me.lblRegion.AutoSize = True
        Me.lblRegion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblRegion.Location = New System.Drawing.Point(23, 7)
        Me.lblRegion.Name = "lblRegion"
        Me.lblRegion.Size = New System.Drawing.Size(75, 16)
        Me.lblRegion.TabIndex = 116
        Me.lblRegion.Text = "Регион: *"
        '
        'CL_TOTALBindingSource
        '
        Me.CL_TOTALBindingSource.DataMember = "cl_total"
        Me.CL_TOTALBindingSource.DataSource = Me.DS_Cl1
        '
        'DS_Cl1
        '
        Me.DS_Cl1.DataSetName = "DS_CL"
        Me.DS_Cl1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnExit.ForeColor = System.Drawing.Color.Red
        Me.btnExit.Location = New System.Drawing.Point(823, 477)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(109, 33)
        Me.btnExit.TabIndex = 119
        Me.btnExit.Text = "Выход"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(712, 477)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(109, 33)
        Me.btnSave.TabIndex = 118
        Me.btnSave.Text = "Сохранить"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'CL_TOTALBindingNavigator
        '
        Me.CL_TOTALBindingNavigator.AddNewItem = Nothing
        Me.CL_TOTALBindingNavigator.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CL_TOTALBindingNavigator.BindingSource = Me.CL_TOTALBindingSource
        Me.CL_TOTALBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CL_TOTALBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.CL_TOTALBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.CL_TOTALBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorDeleteItem})
        Me.CL_TOTALBindingNavigator.Location = New System.Drawing.Point(8, 388)
        Me.CL_TOTALBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CL_TOTALBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CL_TOTALBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CL_TOTALBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CL_TOTALBindingNavigator.Name = "CL_TOTALBindingNavigator"
        Me.CL_TOTALBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CL_TOTALBindingNavigator.Size = New System.Drawing.Size(237, 25)
        Me.CL_TOTALBindingNavigator.TabIndex = 112
        Me.CL_TOTALBindingNavigator.Text = "PROEKTBindingNavigator"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(42, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.CL_TOTALDataGridView)
        Me.GroupBox1.Controls.Add(Me.CL_TOTALBindingNavigator)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 55)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(951, 416)
        Me.GroupBox1.TabIndex = 117
        Me.GroupBox1.TabStop = False
        '
        'CL_TOTALDataGridView
        '
        Me.CL_TOTALDataGridView.AllowUserToDeleteRows = False
        Me.CL_TOTALDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CL_TOTALDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CL_TOTALDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.CL_TOTALDataGridView.ColumnHeadersHeight = 35
        Me.CL_TOTALDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxCOD, Me.DataGridViewTextBoxCODUOZ, Me.DataGridViewTextBoxSHORT_NAME, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxNAME_RUS, Me.DataGridViewTextBoxNAME_KAZ, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxPREFIX, Me.DataGridViewTextBoxColumn9, Me.DataGridViewImageColumn1})
        Me.CL_TOTALDataGridView.DataSource = Me.CL_TOTALBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CL_TOTALDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.CL_TOTALDataGridView.Location = New System.Drawing.Point(6, 17)
        Me.CL_TOTALDataGridView.Name = "CL_TOTALDataGridView"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CL_TOTALDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.CL_TOTALDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.CL_TOTALDataGridView.Size = New System.Drawing.Size(936, 364)
        Me.CL_TOTALDataGridView.TabIndex = 113
        '
        'DataGridViewTextBoxCOD
        '
        Me.DataGridViewTextBoxCOD.DataPropertyName = "COD"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Bisque
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Maroon
        Me.DataGridViewTextBoxCOD.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxCOD.HeaderText = "Код"
        Me.DataGridViewTextBoxCOD.Name = "DataGridViewTextBoxCOD"
        Me.DataGridViewTextBoxCOD.ReadOnly = True
        '
        'DataGridViewTextBoxCODUOZ
        '
        Me.DataGridViewTextBoxCODUOZ.DataPropertyName = "CODUOZ"
        Me.DataGridViewTextBoxCODUOZ.HeaderText = "Код УОЗ"
        Me.DataGridViewTextBoxCODUOZ.Name = "DataGridViewTextBoxCODUOZ"
        Me.DataGridViewTextBoxCODUOZ.Visible = False
        '
        'DataGridViewTextBoxSHORT_NAME
        '
        Me.DataGridViewTextBoxSHORT_NAME.DataPropertyName = "SHORT_NAME"
        Me.DataGridViewTextBoxSHORT_NAME.HeaderText = "Услов. обозначение"
        Me.DataGridViewTextBoxSHORT_NAME.MaxInputLength = 5
        Me.DataGridViewTextBoxSHORT_NAME.Name = "DataGridViewTextBoxSHORT_NAME"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ORDERNUM"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Сортировка"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Visible = False
        Me.DataGridViewTextBoxColumn4.Width = 70
        '
        'DataGridViewTextBoxNAME_RUS
        '
        Me.DataGridViewTextBoxNAME_RUS.DataPropertyName = "NAME_RUS"
        Me.DataGridViewTextBoxNAME_RUS.HeaderText = "Имя русское"
        Me.DataGridViewTextBoxNAME_RUS.Name = "DataGridViewTextBoxNAME_RUS"
        Me.DataGridViewTextBoxNAME_RUS.Width = 300
        '
        'DataGridViewTextBoxNAME_KAZ
        '
        Me.DataGridViewTextBoxNAME_KAZ.DataPropertyName = "NAME_KAZ"
        Me.DataGridViewTextBoxNAME_KAZ.HeaderText = "Имя казахское"
        Me.DataGridViewTextBoxNAME_KAZ.Name = "DataGridViewTextBoxNAME_KAZ"
        Me.DataGridViewTextBoxNAME_KAZ.Width = 290
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "PRIZN_ZAG"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "PRIZN_ZAG"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "DATEIZ"
        Me.DataGridViewTextBoxColumn8.HeaderText = "DATEIZ"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxPREFIX
        '
        Me.DataGridViewTextBoxPREFIX.DataPropertyName = "PREFIX"
        Me.DataGridViewTextBoxPREFIX.HeaderText = "Префикс"
        Me.DataGridViewTextBoxPREFIX.Name = "DataGridViewTextBoxPREFIX"
        Me.DataGridViewTextBoxPREFIX.Visible = False
        Me.DataGridViewTextBoxPREFIX.Width = 60
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "SYSNAME"
        Me.DataGridViewTextBoxColumn9.HeaderText = "SYSNAME"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.DataPropertyName = "upsize_ts"
        Me.DataGridViewImageColumn1.HeaderText = "upsize_ts"
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        Me.DataGridViewImageColumn1.Visible = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'CL_TOTALTableAdapter
        '
        Me.CL_TOTALTableAdapter.ClearBeforeFill = True
        '
        'lblCLName
        '
        Me.lblCLName.AutoSize = True
        Me.lblCLName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblCLName.Location = New System.Drawing.Point(23, 36)
        Me.lblCLName.Name = "lblCLName"
        Me.lblCLName.Size = New System.Drawing.Size(247, 16)
        Me.lblCLName.TabIndex = 120
        Me.lblCLName.Text = "Наименование классификатора"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(57, 477)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(109, 33)
        Me.btnDelete.TabIndex = 121
        Me.btnDelete.Text = "Удалить "
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'frmDOCORG
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(972, 522)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.lblCLName)
        Me.Controls.Add(Me.lblRegion)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmDOCORG"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Организации, выдавшие разрешения"
        CType(Me.CL_TOTALBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_Cl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CL_TOTALBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CL_TOTALBindingNavigator.ResumeLayout(False)
        Me.CL_TOTALBindingNavigator.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.CL_TOTALDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblRegion As System.Windows.Forms.Label
    Friend WithEvents CL_TOTALBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CL_TOTALBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents DS_Cl1 As PelreTec.DalreTroService.WDS_CL
    Friend WithEvents CL_TOTALTableAdapter As PelreTec.DS_CLTableAdapters.cl_totalTableAdapter
    Friend WithEvents lblCLName As System.Windows.Forms.Label
    Friend WithEvents CL_TOTALDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxCOD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxCODUOZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxSHORT_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxNAME_RUS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxNAME_KAZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxPREFIX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
End Class
