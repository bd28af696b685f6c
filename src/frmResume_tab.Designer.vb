<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmResume_tab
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmResume_tab))
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.RESUMEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_RESUME = New PelreTec.DalreTroService.WDS_TORTEDEX
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnUnSel_ALL = New System.Windows.Forms.Button
        Me.btnSel_All = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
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
        Me.FL_SEL = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.FIODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProfnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UTPROF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.kolres = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MANYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DeSPECDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DeKVALDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StagletDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StagmesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DATEENDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.modresreg_gorod = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CODREGDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DATEBEG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DATEIZ = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RESUMEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_RESUME, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FL_SEL, Me.FIODataGridViewTextBoxColumn, Me.ProfnameDataGridViewTextBoxColumn, Me.UTPROF, Me.kolres, Me.MANYDataGridViewTextBoxColumn, Me.DeSPECDataGridViewTextBoxColumn, Me.DeKVALDataGridViewTextBoxColumn, Me.StagletDataGridViewTextBoxColumn, Me.StagmesDataGridViewTextBoxColumn, Me.DATEENDDataGridViewTextBoxColumn, Me.modresreg_gorod, Me.CODREGDataGridViewTextBoxColumn, Me.DATEBEG, Me.DATEIZ})
        Me.DataGridView1.DataSource = Me.RESUMEBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.Location = New System.Drawing.Point(7, 4)
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.RowHeadersWidth = 25
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.Size = New System.Drawing.Size(899, 384)
        Me.DataGridView1.TabIndex = 0
        '
        'RESUMEBindingSource
        '
        Me.RESUMEBindingSource.DataMember = "tabresume"
        Me.RESUMEBindingSource.DataSource = Me.DS_RESUME
        '
        'DS_RESUME
        '
        Me.DS_RESUME.DataSetName = "WDS_TORTEDEX"
        Me.DS_RESUME.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(374, 393)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(93, 32)
        Me.btnAdd.TabIndex = 10
        Me.btnAdd.Text = "Добавить"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnUnSel_ALL
        '
        Me.btnUnSel_ALL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUnSel_ALL.Location = New System.Drawing.Point(105, 393)
        Me.btnUnSel_ALL.Name = "btnUnSel_ALL"
        Me.btnUnSel_ALL.Size = New System.Drawing.Size(93, 32)
        Me.btnUnSel_ALL.TabIndex = 9
        Me.btnUnSel_ALL.Text = "Снять отметки"
        Me.btnUnSel_ALL.UseVisualStyleBackColor = True
        '
        'btnSel_All
        '
        Me.btnSel_All.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSel_All.Location = New System.Drawing.Point(12, 393)
        Me.btnSel_All.Name = "btnSel_All"
        Me.btnSel_All.Size = New System.Drawing.Size(93, 32)
        Me.btnSel_All.TabIndex = 8
        Me.btnSel_All.Text = "Отметить все"
        Me.btnSel_All.UseVisualStyleBackColor = True
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClose.ForeColor = System.Drawing.Color.Red
        Me.cmdClose.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdClose.Location = New System.Drawing.Point(799, 393)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClose.Size = New System.Drawing.Size(93, 32)
        Me.cmdClose.TabIndex = 12
        Me.cmdClose.Text = "Закрыть"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(706, 393)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(93, 32)
        Me.btnEdit.TabIndex = 11
        Me.btnEdit.Text = "Просмотр"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.RESUMEBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 426)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(919, 25)
        Me.BindingNavigator1.TabIndex = 13
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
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
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Tahoma", 8.25!)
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
        'FL_SEL
        '
        Me.FL_SEL.DataPropertyName = "FL_SEL"
        Me.FL_SEL.HeaderText = "*"
        Me.FL_SEL.Name = "FL_SEL"
        Me.FL_SEL.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.FL_SEL.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.FL_SEL.Width = 20
        '
        'FIODataGridViewTextBoxColumn
        '
        Me.FIODataGridViewTextBoxColumn.DataPropertyName = "FIO"
        Me.FIODataGridViewTextBoxColumn.HeaderText = "Контактное лицо"
        Me.FIODataGridViewTextBoxColumn.Name = "FIODataGridViewTextBoxColumn"
        Me.FIODataGridViewTextBoxColumn.ReadOnly = True
        Me.FIODataGridViewTextBoxColumn.Width = 150
        '
        'ProfnameDataGridViewTextBoxColumn
        '
        Me.ProfnameDataGridViewTextBoxColumn.DataPropertyName = "prof_name"
        Me.ProfnameDataGridViewTextBoxColumn.HeaderText = "Сфера деятельности и специализации"
        Me.ProfnameDataGridViewTextBoxColumn.Name = "ProfnameDataGridViewTextBoxColumn"
        Me.ProfnameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UTPROF
        '
        Me.UTPROF.DataPropertyName = "UTPROF"
        Me.UTPROF.HeaderText = "Уточнение профессии"
        Me.UTPROF.Name = "UTPROF"
        Me.UTPROF.ReadOnly = True
        '
        'kolres
        '
        Me.kolres.DataPropertyName = "kolres"
        Me.kolres.HeaderText = "Кол-во  соиска телей"
        Me.kolres.Name = "kolres"
        Me.kolres.ReadOnly = True
        Me.kolres.Width = 50
        '
        'MANYDataGridViewTextBoxColumn
        '
        Me.MANYDataGridViewTextBoxColumn.DataPropertyName = "MANY"
        Me.MANYDataGridViewTextBoxColumn.HeaderText = "Оплата"
        Me.MANYDataGridViewTextBoxColumn.Name = "MANYDataGridViewTextBoxColumn"
        Me.MANYDataGridViewTextBoxColumn.ReadOnly = True
        Me.MANYDataGridViewTextBoxColumn.Width = 50
        '
        'DeSPECDataGridViewTextBoxColumn
        '
        Me.DeSPECDataGridViewTextBoxColumn.DataPropertyName = "deSPEC"
        Me.DeSPECDataGridViewTextBoxColumn.HeaderText = "Специальность по образованию"
        Me.DeSPECDataGridViewTextBoxColumn.Name = "DeSPECDataGridViewTextBoxColumn"
        Me.DeSPECDataGridViewTextBoxColumn.ReadOnly = True
        Me.DeSPECDataGridViewTextBoxColumn.Width = 150
        '
        'DeKVALDataGridViewTextBoxColumn
        '
        Me.DeKVALDataGridViewTextBoxColumn.DataPropertyName = "deKVAL"
        Me.DeKVALDataGridViewTextBoxColumn.HeaderText = "Квалификация"
        Me.DeKVALDataGridViewTextBoxColumn.Name = "DeKVALDataGridViewTextBoxColumn"
        Me.DeKVALDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StagletDataGridViewTextBoxColumn
        '
        Me.StagletDataGridViewTextBoxColumn.DataPropertyName = "stag_let"
        Me.StagletDataGridViewTextBoxColumn.HeaderText = "Стаж лет по проф."
        Me.StagletDataGridViewTextBoxColumn.Name = "StagletDataGridViewTextBoxColumn"
        Me.StagletDataGridViewTextBoxColumn.ReadOnly = True
        Me.StagletDataGridViewTextBoxColumn.Width = 35
        '
        'StagmesDataGridViewTextBoxColumn
        '
        Me.StagmesDataGridViewTextBoxColumn.DataPropertyName = "stag_mes"
        Me.StagmesDataGridViewTextBoxColumn.HeaderText = "Стаж мес.  по проф."
        Me.StagmesDataGridViewTextBoxColumn.Name = "StagmesDataGridViewTextBoxColumn"
        Me.StagmesDataGridViewTextBoxColumn.ReadOnly = True
        Me.StagmesDataGridViewTextBoxColumn.Width = 35
        '
        'DATEENDDataGridViewTextBoxColumn
        '
        Me.DATEENDDataGridViewTextBoxColumn.DataPropertyName = "DATEEND"
        Me.DATEENDDataGridViewTextBoxColumn.HeaderText = "Дата конца хранения"
        Me.DATEENDDataGridViewTextBoxColumn.Name = "DATEENDDataGridViewTextBoxColumn"
        Me.DATEENDDataGridViewTextBoxColumn.ReadOnly = True
        Me.DATEENDDataGridViewTextBoxColumn.Width = 70
        '
        'modresreg_gorod
        '
        Me.modresreg_gorod.DataPropertyName = "modresreg_gorod"
        Me.modresreg_gorod.HeaderText = "Регион располо жения"
        Me.modresreg_gorod.Name = "modresreg_gorod"
        Me.modresreg_gorod.ReadOnly = True
        Me.modresreg_gorod.Width = 52
        '
        'CODREGDataGridViewTextBoxColumn
        '
        Me.CODREGDataGridViewTextBoxColumn.DataPropertyName = "modresreg_region"
        Me.CODREGDataGridViewTextBoxColumn.HeaderText = "УОСЗ, передавший сведения"
        Me.CODREGDataGridViewTextBoxColumn.Name = "CODREGDataGridViewTextBoxColumn"
        Me.CODREGDataGridViewTextBoxColumn.ReadOnly = True
        Me.CODREGDataGridViewTextBoxColumn.Width = 72
        '
        'DATEBEG
        '
        Me.DATEBEG.DataPropertyName = "DATEBEG"
        DataGridViewCellStyle6.Format = "G"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DATEBEG.DefaultCellStyle = DataGridViewCellStyle6
        Me.DATEBEG.HeaderText = "Дата создания"
        Me.DATEBEG.Name = "DATEBEG"
        Me.DATEBEG.ReadOnly = True
        Me.DATEBEG.Width = 80
        '
        'DATEIZ
        '
        Me.DATEIZ.DataPropertyName = "DATEIZ"
        DataGridViewCellStyle7.Format = "G"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.DATEIZ.DefaultCellStyle = DataGridViewCellStyle7
        Me.DATEIZ.HeaderText = "Дата изменения"
        Me.DATEIZ.Name = "DATEIZ"
        Me.DATEIZ.ReadOnly = True
        Me.DATEIZ.Width = 80
        '
        'frmResume_tab
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(919, 451)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnUnSel_ALL)
        Me.Controls.Add(Me.btnSel_All)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "frmResume_tab"
        Me.Text = "Желаемые профессии"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RESUMEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_RESUME, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DS_RESUME As PelreTec.DalreTroService.WDS_TORTEDEX
    Friend WithEvents RESUMEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnUnSel_ALL As System.Windows.Forms.Button
    Friend WithEvents btnSel_All As System.Windows.Forms.Button
    Public WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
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
    Friend WithEvents FL_SEL As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents FIODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProfnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UTPROF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kolres As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MANYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DeSPECDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DeKVALDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StagletDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StagmesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATEENDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents modresreg_gorod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODREGDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATEBEG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATEIZ As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
