<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCardVak_tab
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCardVak_tab))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.FL_SEL = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.PounameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProfnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UTPROF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.kolvak = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.oplatafrom = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.oplatato = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pou_gorod = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pou_region = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.date_add = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DATEIZ = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KARTVAKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_VAK1 = New PelreTec.DalreTroService.WDS_TORTEDEX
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
        Me.cmdClose = New System.Windows.Forms.Button
        Me.btnUnSel_ALL = New System.Windows.Forms.Button
        Me.btnSel_All = New System.Windows.Forms.Button
        Me.btnReport = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.KARTPOUBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KARTVAKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_VAK1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.KARTPOUBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FL_SEL, Me.PounameDataGridViewTextBoxColumn, Me.ProfnameDataGridViewTextBoxColumn, Me.UTPROF, Me.kolvak, Me.oplatafrom, Me.oplatato, Me.pou_gorod, Me.pou_region, Me.date_add, Me.DATEIZ})
        Me.DataGridView1.DataSource = Me.KARTVAKBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.Location = New System.Drawing.Point(0, 2)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 25
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.Size = New System.Drawing.Size(919, 455)
        Me.DataGridView1.TabIndex = 0
        '
        'FL_SEL
        '
        Me.FL_SEL.DataPropertyName = "FL_SEL"
        Me.FL_SEL.HeaderText = "*"
        Me.FL_SEL.Name = "FL_SEL"
        Me.FL_SEL.Width = 20
        '
        'PounameDataGridViewTextBoxColumn
        '
        Me.PounameDataGridViewTextBoxColumn.DataPropertyName = "pou_name"
        Me.PounameDataGridViewTextBoxColumn.HeaderText = "Организация"
        Me.PounameDataGridViewTextBoxColumn.Name = "PounameDataGridViewTextBoxColumn"
        Me.PounameDataGridViewTextBoxColumn.ReadOnly = True
        Me.PounameDataGridViewTextBoxColumn.Width = 200
        '
        'ProfnameDataGridViewTextBoxColumn
        '
        Me.ProfnameDataGridViewTextBoxColumn.DataPropertyName = "prof_name"
        Me.ProfnameDataGridViewTextBoxColumn.HeaderText = "Сферы деятельности и специализации"
        Me.ProfnameDataGridViewTextBoxColumn.Name = "ProfnameDataGridViewTextBoxColumn"
        Me.ProfnameDataGridViewTextBoxColumn.ReadOnly = True
        Me.ProfnameDataGridViewTextBoxColumn.Width = 240
        '
        'UTPROF
        '
        Me.UTPROF.DataPropertyName = "utprof"
        Me.UTPROF.HeaderText = "Уточнение профессии"
        Me.UTPROF.Name = "UTPROF"
        Me.UTPROF.ReadOnly = True
        Me.UTPROF.Width = 170
        '
        'kolvak
        '
        Me.kolvak.DataPropertyName = "kolvak"
        Me.kolvak.HeaderText = "Кол-во  вакансий"
        Me.kolvak.Name = "kolvak"
        Me.kolvak.ReadOnly = True
        Me.kolvak.Width = 60
        '
        'oplatafrom
        '
        Me.oplatafrom.DataPropertyName = "oplatafrom"
        Me.oplatafrom.HeaderText = "Оплата миним."
        Me.oplatafrom.Name = "oplatafrom"
        Me.oplatafrom.ReadOnly = True
        Me.oplatafrom.Width = 60
        '
        'oplatato
        '
        Me.oplatato.DataPropertyName = "oplatato"
        Me.oplatato.HeaderText = "Оплата максим."
        Me.oplatato.Name = "oplatato"
        Me.oplatato.ReadOnly = True
        Me.oplatato.Width = 60
        '
        'pou_gorod
        '
        Me.pou_gorod.DataPropertyName = "pou_gorod"
        Me.pou_gorod.HeaderText = "Регион располо жения"
        Me.pou_gorod.Name = "pou_gorod"
        Me.pou_gorod.ReadOnly = True
        Me.pou_gorod.Width = 52
        '
        'pou_region
        '
        Me.pou_region.DataPropertyName = "pou_region"
        Me.pou_region.HeaderText = "УОСЗ, передавший сведения"
        Me.pou_region.Name = "pou_region"
        Me.pou_region.ReadOnly = True
        Me.pou_region.Width = 72
        '
        'date_add
        '
        Me.date_add.DataPropertyName = "date_add"
        DataGridViewCellStyle2.Format = "G"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.date_add.DefaultCellStyle = DataGridViewCellStyle2
        Me.date_add.HeaderText = "Дата размещения"
        Me.date_add.Name = "date_add"
        Me.date_add.ReadOnly = True
        Me.date_add.Width = 80
        '
        'DATEIZ
        '
        Me.DATEIZ.DataPropertyName = "DATEIZ"
        DataGridViewCellStyle3.Format = "G"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DATEIZ.DefaultCellStyle = DataGridViewCellStyle3
        Me.DATEIZ.HeaderText = "Дата изменения"
        Me.DATEIZ.Name = "DATEIZ"
        Me.DATEIZ.ReadOnly = True
        Me.DATEIZ.Width = 80
        '
        'KARTVAKBindingSource
        '
        Me.KARTVAKBindingSource.DataMember = "kadrvac"
        Me.KARTVAKBindingSource.DataSource = Me.DS_VAK1
        '
        'DS_VAK1
        '
        Me.DS_VAK1.DataSetName = "WDS_TORTEDEX"
        Me.DS_VAK1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(723, 463)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(93, 32)
        Me.btnEdit.TabIndex = 6
        Me.btnEdit.Text = "Просмотр"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.KARTVAKBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 498)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(921, 25)
        Me.BindingNavigator1.TabIndex = 8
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
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClose.ForeColor = System.Drawing.Color.Red
        Me.cmdClose.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdClose.Location = New System.Drawing.Point(816, 463)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClose.Size = New System.Drawing.Size(93, 32)
        Me.cmdClose.TabIndex = 7
        Me.cmdClose.Text = "Закрыть"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'btnUnSel_ALL
        '
        Me.btnUnSel_ALL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUnSel_ALL.Location = New System.Drawing.Point(95, 463)
        Me.btnUnSel_ALL.Name = "btnUnSel_ALL"
        Me.btnUnSel_ALL.Size = New System.Drawing.Size(93, 32)
        Me.btnUnSel_ALL.TabIndex = 2
        Me.btnUnSel_ALL.Text = "Снять отметки"
        Me.btnUnSel_ALL.UseVisualStyleBackColor = True
        '
        'btnSel_All
        '
        Me.btnSel_All.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSel_All.Location = New System.Drawing.Point(2, 463)
        Me.btnSel_All.Name = "btnSel_All"
        Me.btnSel_All.Size = New System.Drawing.Size(93, 32)
        Me.btnSel_All.TabIndex = 1
        Me.btnSel_All.Text = "Отметить все"
        Me.btnSel_All.UseVisualStyleBackColor = True
        '
        'btnReport
        '
        Me.btnReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnReport.Location = New System.Drawing.Point(188, 463)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(93, 32)
        Me.btnReport.TabIndex = 3
        Me.btnReport.Text = "Отчеты"
        Me.btnReport.UseVisualStyleBackColor = True
        Me.btnReport.Visible = False
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(372, 463)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(93, 32)
        Me.btnAdd.TabIndex = 4
        Me.btnAdd.Text = "Добавить"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'KARTPOUBindingSource
        '
        Me.KARTPOUBindingSource.DataMember = "uchet_info"
        Me.KARTPOUBindingSource.DataSource = Me.DS_VAK1
        '
        'frmCardVak_tab
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(921, 523)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnReport)
        Me.Controls.Add(Me.btnUnSel_ALL)
        Me.Controls.Add(Me.btnSel_All)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "frmCardVak_tab"
        Me.Text = "Картотека вакансий"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KARTVAKBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_VAK1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.KARTPOUBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DS_VAK1 As PelreTec.DalreTroService.WDS_TORTEDEX
    Friend WithEvents KARTVAKBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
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
    Public WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents btnUnSel_ALL As System.Windows.Forms.Button
    Friend WithEvents btnSel_All As System.Windows.Forms.Button
    Friend WithEvents btnReport As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents KARTPOUBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FL_SEL As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PounameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProfnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UTPROF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kolvak As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents oplatafrom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents oplatato As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pou_gorod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pou_region As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents date_add As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATEIZ As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
