<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKPU_tabl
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKPU_tabl))
        Me.btnReport = New System.Windows.Forms.Button
        Me.btnUnSel_ALL = New System.Windows.Forms.Button
        Me.btnSel_All = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.dgvKPU = New System.Windows.Forms.DataGridView
        Me.FLSELDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.namepol = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FAMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cmbEDUCAT = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DeSPECDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DeKVALDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TELDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EMAILDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GORODDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.REGION = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cmbPASSWD = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DATEBEG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DATEIZDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KARTKPUBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_KPU = New PelreTec.DalreTroService.WDS_TORTEDEX
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.btnAdd = New System.Windows.Forms.Button
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvKPU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KARTKPUBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_KPU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnReport
        '
        Me.btnReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnReport.Location = New System.Drawing.Point(208, 413)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(93, 32)
        Me.btnReport.TabIndex = 13
        Me.btnReport.Text = "Отчеты"
        Me.btnReport.UseVisualStyleBackColor = True
        Me.btnReport.Visible = False
        '
        'btnUnSel_ALL
        '
        Me.btnUnSel_ALL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUnSel_ALL.Location = New System.Drawing.Point(115, 413)
        Me.btnUnSel_ALL.Name = "btnUnSel_ALL"
        Me.btnUnSel_ALL.Size = New System.Drawing.Size(93, 32)
        Me.btnUnSel_ALL.TabIndex = 12
        Me.btnUnSel_ALL.Text = "Снять отметки"
        Me.btnUnSel_ALL.UseVisualStyleBackColor = True
        '
        'btnSel_All
        '
        Me.btnSel_All.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSel_All.Location = New System.Drawing.Point(22, 413)
        Me.btnSel_All.Name = "btnSel_All"
        Me.btnSel_All.Size = New System.Drawing.Size(93, 32)
        Me.btnSel_All.TabIndex = 11
        Me.btnSel_All.Text = "Отметить все"
        Me.btnSel_All.UseVisualStyleBackColor = True
        '
        'cmdExit
        '
        Me.cmdExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExit.ForeColor = System.Drawing.Color.Red
        Me.cmdExit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdExit.Location = New System.Drawing.Point(808, 413)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExit.Size = New System.Drawing.Size(93, 32)
        Me.cmdExit.TabIndex = 15
        Me.cmdExit.Tag = "Quit"
        Me.cmdExit.Text = "Выход"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(715, 413)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(93, 32)
        Me.btnEdit.TabIndex = 14
        Me.btnEdit.Text = "Просмотр"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'dgvKPU
        '
        Me.dgvKPU.AllowUserToAddRows = False
        Me.dgvKPU.AllowUserToDeleteRows = False
        Me.dgvKPU.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvKPU.AutoGenerateColumns = False
        Me.dgvKPU.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvKPU.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FLSELDataGridViewTextBoxColumn, Me.namepol, Me.FAMDataGridViewTextBoxColumn, Me.IMDataGridViewTextBoxColumn, Me.cmbEDUCAT, Me.DeSPECDataGridViewTextBoxColumn, Me.DeKVALDataGridViewTextBoxColumn, Me.TELDataGridViewTextBoxColumn, Me.EMAILDataGridViewTextBoxColumn, Me.GORODDataGridViewTextBoxColumn, Me.REGION, Me.cmbPASSWD, Me.DATEBEG, Me.DATEIZDataGridViewTextBoxColumn})
        Me.dgvKPU.DataSource = Me.KARTKPUBindingSource
        Me.dgvKPU.Location = New System.Drawing.Point(3, 12)
        Me.dgvKPU.Name = "dgvKPU"
        Me.dgvKPU.RowHeadersWidth = 30
        Me.dgvKPU.Size = New System.Drawing.Size(890, 395)
        Me.dgvKPU.TabIndex = 16
        '
        'FLSELDataGridViewTextBoxColumn
        '
        Me.FLSELDataGridViewTextBoxColumn.DataPropertyName = "FL_SEL"
        Me.FLSELDataGridViewTextBoxColumn.HeaderText = "*"
        Me.FLSELDataGridViewTextBoxColumn.Name = "FLSELDataGridViewTextBoxColumn"
        Me.FLSELDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.FLSELDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.FLSELDataGridViewTextBoxColumn.Width = 20
        '
        'namepol
        '
        Me.namepol.DataPropertyName = "namepol"
        Me.namepol.HeaderText = "Наименование ЧАЗ,СМИ"
        Me.namepol.Name = "namepol"
        Me.namepol.ReadOnly = True
        Me.namepol.Visible = False
        Me.namepol.Width = 150
        '
        'FAMDataGridViewTextBoxColumn
        '
        Me.FAMDataGridViewTextBoxColumn.DataPropertyName = "FAM"
        Me.FAMDataGridViewTextBoxColumn.HeaderText = "Фамилия контакт. лица"
        Me.FAMDataGridViewTextBoxColumn.Name = "FAMDataGridViewTextBoxColumn"
        Me.FAMDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IMDataGridViewTextBoxColumn
        '
        Me.IMDataGridViewTextBoxColumn.DataPropertyName = "IM"
        Me.IMDataGridViewTextBoxColumn.HeaderText = "Имя контакт. лица"
        Me.IMDataGridViewTextBoxColumn.Name = "IMDataGridViewTextBoxColumn"
        Me.IMDataGridViewTextBoxColumn.ReadOnly = True
        Me.IMDataGridViewTextBoxColumn.Width = 50
        '
        'cmbEDUCAT
        '
        Me.cmbEDUCAT.DataPropertyName = "EDUCAT"
        Me.cmbEDUCAT.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.cmbEDUCAT.HeaderText = "Образование"
        Me.cmbEDUCAT.Name = "cmbEDUCAT"
        Me.cmbEDUCAT.ReadOnly = True
        Me.cmbEDUCAT.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.cmbEDUCAT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DeSPECDataGridViewTextBoxColumn
        '
        Me.DeSPECDataGridViewTextBoxColumn.DataPropertyName = "deSPEC"
        Me.DeSPECDataGridViewTextBoxColumn.HeaderText = "Специальность"
        Me.DeSPECDataGridViewTextBoxColumn.Name = "DeSPECDataGridViewTextBoxColumn"
        Me.DeSPECDataGridViewTextBoxColumn.ReadOnly = True
        Me.DeSPECDataGridViewTextBoxColumn.Width = 230
        '
        'DeKVALDataGridViewTextBoxColumn
        '
        Me.DeKVALDataGridViewTextBoxColumn.DataPropertyName = "deKVAL"
        Me.DeKVALDataGridViewTextBoxColumn.HeaderText = "Квалификация"
        Me.DeKVALDataGridViewTextBoxColumn.Name = "DeKVALDataGridViewTextBoxColumn"
        Me.DeKVALDataGridViewTextBoxColumn.ReadOnly = True
        Me.DeKVALDataGridViewTextBoxColumn.Width = 200
        '
        'TELDataGridViewTextBoxColumn
        '
        Me.TELDataGridViewTextBoxColumn.DataPropertyName = "TEL"
        Me.TELDataGridViewTextBoxColumn.HeaderText = "Телефон"
        Me.TELDataGridViewTextBoxColumn.Name = "TELDataGridViewTextBoxColumn"
        Me.TELDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EMAILDataGridViewTextBoxColumn
        '
        Me.EMAILDataGridViewTextBoxColumn.DataPropertyName = "EMAIL"
        Me.EMAILDataGridViewTextBoxColumn.HeaderText = "Электр.адрес"
        Me.EMAILDataGridViewTextBoxColumn.Name = "EMAILDataGridViewTextBoxColumn"
        Me.EMAILDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GORODDataGridViewTextBoxColumn
        '
        Me.GORODDataGridViewTextBoxColumn.DataPropertyName = "GOROD"
        Me.GORODDataGridViewTextBoxColumn.HeaderText = "Регион резюме"
        Me.GORODDataGridViewTextBoxColumn.Name = "GORODDataGridViewTextBoxColumn"
        Me.GORODDataGridViewTextBoxColumn.ReadOnly = True
        Me.GORODDataGridViewTextBoxColumn.Width = 52
        '
        'REGION
        '
        Me.REGION.DataPropertyName = "REGION"
        Me.REGION.HeaderText = "УОСЗ, передавший сведения"
        Me.REGION.Name = "REGION"
        Me.REGION.ReadOnly = True
        Me.REGION.Width = 72
        '
        'cmbPASSWD
        '
        Me.cmbPASSWD.DataPropertyName = "PASSWD"
        Me.cmbPASSWD.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.cmbPASSWD.HeaderText = "Источник данных"
        Me.cmbPASSWD.Name = "cmbPASSWD"
        Me.cmbPASSWD.ReadOnly = True
        Me.cmbPASSWD.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.cmbPASSWD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.cmbPASSWD.Visible = False
        '
        'DATEBEG
        '
        Me.DATEBEG.DataPropertyName = "DATEBEG"
        DataGridViewCellStyle1.Format = "G"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DATEBEG.DefaultCellStyle = DataGridViewCellStyle1
        Me.DATEBEG.HeaderText = "Дата размещения на портале"
        Me.DATEBEG.Name = "DATEBEG"
        Me.DATEBEG.ReadOnly = True
        Me.DATEBEG.Width = 80
        '
        'DATEIZDataGridViewTextBoxColumn
        '
        Me.DATEIZDataGridViewTextBoxColumn.DataPropertyName = "DATEIZ"
        DataGridViewCellStyle4.Format = "G"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DATEIZDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.DATEIZDataGridViewTextBoxColumn.HeaderText = "Дата изменения"
        Me.DATEIZDataGridViewTextBoxColumn.Name = "DATEIZDataGridViewTextBoxColumn"
        Me.DATEIZDataGridViewTextBoxColumn.ReadOnly = True
        Me.DATEIZDataGridViewTextBoxColumn.Width = 80
        '
        'KARTKPUBindingSource
        '
        Me.KARTKPUBindingSource.DataMember = "modresreg"
        Me.KARTKPUBindingSource.DataSource = Me.DS_KPU
        '
        'DS_KPU
        '
        Me.DS_KPU.DataSetName = "WDS_TORTEDEX"
        Me.DS_KPU.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.KARTKPUBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 452)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(914, 25)
        Me.BindingNavigator1.TabIndex = 17
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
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
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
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
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(381, 413)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(93, 32)
        Me.btnAdd.TabIndex = 18
        Me.btnAdd.Text = "Добавить"
        Me.btnAdd.UseVisualStyleBackColor = True
        Me.btnAdd.Visible = False
        '
        'frmKPU_tabl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(914, 477)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.dgvKPU)
        Me.Controls.Add(Me.btnReport)
        Me.Controls.Add(Me.btnUnSel_ALL)
        Me.Controls.Add(Me.btnSel_All)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.btnEdit)
        Me.Name = "frmKPU_tabl"
        Me.Text = "Резюме. Табличный просмотр"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvKPU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KARTKPUBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_KPU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnReport As System.Windows.Forms.Button
    Friend WithEvents btnUnSel_ALL As System.Windows.Forms.Button
    Friend WithEvents btnSel_All As System.Windows.Forms.Button
    Public WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents DS_KPU As PelreTec.DalreTroService.WDS_TORTEDEX
    Friend WithEvents KARTKPUBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents dgvKPU As System.Windows.Forms.DataGridView
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents FLSELDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents namepol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FAMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmbEDUCAT As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DeSPECDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DeKVALDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TELDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EMAILDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GORODDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents REGION As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmbPASSWD As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DATEBEG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATEIZDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
