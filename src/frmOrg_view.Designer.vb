<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOrg_view
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOrg_view))
        Me.dgvPOU = New System.Windows.Forms.DataGridView
        Me.FL_SEL = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.istochpol = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NamekrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cmbviddejt = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.cmbTypePOU = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.namek = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PhonekDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GorodDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.region = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.datebeg = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dateiz = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NPP = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KartpouBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WDS_TORTEDEX1 = New PelreTec.DalreTroService.WDS_TORTEDEX
        Me.btnReport = New System.Windows.Forms.Button
        Me.btnUnSel_ALL = New System.Windows.Forms.Button
        Me.btnSel_All = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.btnAdd = New System.Windows.Forms.Button
        CType(Me.dgvPOU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KartpouBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WDS_TORTEDEX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvPOU
        '
        Me.dgvPOU.AllowUserToAddRows = False
        Me.dgvPOU.AllowUserToDeleteRows = False
        Me.dgvPOU.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvPOU.AutoGenerateColumns = False
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvPOU.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.dgvPOU.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPOU.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FL_SEL, Me.istochpol, Me.NamekrDataGridViewTextBoxColumn, Me.cmbviddejt, Me.cmbTypePOU, Me.namek, Me.PhonekDataGridViewTextBoxColumn, Me.GorodDataGridViewTextBoxColumn, Me.region, Me.datebeg, Me.dateiz, Me.NPP})
        Me.dgvPOU.Cursor = System.Windows.Forms.Cursors.Default
        Me.dgvPOU.DataSource = Me.KartpouBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvPOU.DefaultCellStyle = DataGridViewCellStyle1
        Me.dgvPOU.Location = New System.Drawing.Point(12, 3)
        Me.dgvPOU.Name = "dgvPOU"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvPOU.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvPOU.RowHeadersWidth = 30
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvPOU.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvPOU.Size = New System.Drawing.Size(960, 383)
        Me.dgvPOU.TabIndex = 1
        '
        'FL_SEL
        '
        Me.FL_SEL.DataPropertyName = "FL_SEL"
        Me.FL_SEL.HeaderText = "*"
        Me.FL_SEL.Name = "FL_SEL"
        Me.FL_SEL.Width = 20
        '
        'istochpol
        '
        Me.istochpol.DataPropertyName = "istochpol"
        Me.istochpol.HeaderText = "Наименование СМИ"
        Me.istochpol.Name = "istochpol"
        Me.istochpol.Visible = False
        Me.istochpol.Width = 150
        '
        'NamekrDataGridViewTextBoxColumn
        '
        Me.NamekrDataGridViewTextBoxColumn.DataPropertyName = "namekr"
        Me.NamekrDataGridViewTextBoxColumn.HeaderText = "Наименование предприятия"
        Me.NamekrDataGridViewTextBoxColumn.Name = "NamekrDataGridViewTextBoxColumn"
        Me.NamekrDataGridViewTextBoxColumn.ReadOnly = True
        Me.NamekrDataGridViewTextBoxColumn.Width = 200
        '
        'cmbviddejt
        '
        Me.cmbviddejt.DataPropertyName = "viddejt"
        Me.cmbviddejt.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.cmbviddejt.HeaderText = "Вид деятельности "
        Me.cmbviddejt.Name = "cmbviddejt"
        Me.cmbviddejt.ReadOnly = True
        Me.cmbviddejt.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.cmbviddejt.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.cmbviddejt.Width = 320
        '
        'cmbTypePOU
        '
        Me.cmbTypePOU.DataPropertyName = "pou_type"
        Me.cmbTypePOU.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.cmbTypePOU.HeaderText = "Источник сведений"
        Me.cmbTypePOU.Name = "cmbTypePOU"
        Me.cmbTypePOU.ReadOnly = True
        Me.cmbTypePOU.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.cmbTypePOU.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.cmbTypePOU.Visible = False
        Me.cmbTypePOU.Width = 130
        '
        'namek
        '
        Me.namek.DataPropertyName = "namek"
        Me.namek.HeaderText = "Имя контактного лица"
        Me.namek.Name = "namek"
        Me.namek.ReadOnly = True
        Me.namek.Width = 90
        '
        'PhonekDataGridViewTextBoxColumn
        '
        Me.PhonekDataGridViewTextBoxColumn.DataPropertyName = "phonek"
        Me.PhonekDataGridViewTextBoxColumn.HeaderText = "Контактный телефон"
        Me.PhonekDataGridViewTextBoxColumn.Name = "PhonekDataGridViewTextBoxColumn"
        Me.PhonekDataGridViewTextBoxColumn.ReadOnly = True
        Me.PhonekDataGridViewTextBoxColumn.Width = 80
        '
        'GorodDataGridViewTextBoxColumn
        '
        Me.GorodDataGridViewTextBoxColumn.DataPropertyName = "gorod"
        Me.GorodDataGridViewTextBoxColumn.HeaderText = "Регион предприятия"
        Me.GorodDataGridViewTextBoxColumn.Name = "GorodDataGridViewTextBoxColumn"
        Me.GorodDataGridViewTextBoxColumn.ReadOnly = True
        Me.GorodDataGridViewTextBoxColumn.Width = 50
        '
        'region
        '
        Me.region.DataPropertyName = "region"
        Me.region.HeaderText = "УОСЗ, передавший сведения"
        Me.region.Name = "REGION"
        Me.region.ReadOnly = True
        Me.region.Visible = False
        Me.region.Width = 72
        '
        'datebeg
        '
        Me.datebeg.DataPropertyName = "datebeg"
        DataGridViewCellStyle4.Format = "G"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.datebeg.DefaultCellStyle = DataGridViewCellStyle4
        Me.datebeg.HeaderText = "Дата размещения на портале"
        Me.datebeg.Name = "datebeg"
        Me.datebeg.ReadOnly = True
        Me.datebeg.Width = 80
        '
        'dateiz
        '
        Me.dateiz.DataPropertyName = "dateiz"
        DataGridViewCellStyle5.Format = "G"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.dateiz.DefaultCellStyle = DataGridViewCellStyle5
        Me.dateiz.HeaderText = "Дата изменения"
        Me.dateiz.Name = "dateiz"
        Me.dateiz.ReadOnly = True
        Me.dateiz.Width = 80
        '
        'NPP
        '
        Me.NPP.DataPropertyName = "NPP"
        Me.NPP.HeaderText = "Код ПОУ"
        Me.NPP.Name = "NPP"
        Me.NPP.ReadOnly = True
        Me.NPP.Width = 60
        '
        'KartpouBindingSource
        '
        Me.KartpouBindingSource.DataMember = "uchet_info"
        Me.KartpouBindingSource.DataSource = Me.WDS_TORTEDEX1
        '
        'WDS_TORTEDEX1
        '
        Me.WDS_TORTEDEX1.DataSetName = "WDS_TORTEDEX"
        Me.WDS_TORTEDEX1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnReport
        '
        Me.btnReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnReport.Location = New System.Drawing.Point(206, 392)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(93, 32)
        Me.btnReport.TabIndex = 8
        Me.btnReport.Text = "Отчеты"
        Me.btnReport.UseVisualStyleBackColor = True
        Me.btnReport.Visible = False
        '
        'btnUnSel_ALL
        '
        Me.btnUnSel_ALL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUnSel_ALL.Location = New System.Drawing.Point(113, 392)
        Me.btnUnSel_ALL.Name = "btnUnSel_ALL"
        Me.btnUnSel_ALL.Size = New System.Drawing.Size(93, 32)
        Me.btnUnSel_ALL.TabIndex = 7
        Me.btnUnSel_ALL.Text = "Снять отметки"
        Me.btnUnSel_ALL.UseVisualStyleBackColor = True
        '
        'btnSel_All
        '
        Me.btnSel_All.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSel_All.Location = New System.Drawing.Point(20, 392)
        Me.btnSel_All.Name = "btnSel_All"
        Me.btnSel_All.Size = New System.Drawing.Size(93, 32)
        Me.btnSel_All.TabIndex = 6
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
        Me.cmdExit.Location = New System.Drawing.Point(876, 392)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExit.Size = New System.Drawing.Size(93, 32)
        Me.cmdExit.TabIndex = 10
        Me.cmdExit.Tag = "Quit"
        Me.cmdExit.Text = "Выход"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(783, 392)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(93, 32)
        Me.btnEdit.TabIndex = 9
        Me.btnEdit.Text = "Просмотр"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.KartpouBindingSource
        Me.BindingNavigator1.CountItem = Me.ToolStripLabel1
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator3})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 429)
        Me.BindingNavigator1.MoveFirstItem = Me.ToolStripButton1
        Me.BindingNavigator1.MoveLastItem = Me.ToolStripButton4
        Me.BindingNavigator1.MoveNextItem = Me.ToolStripButton3
        Me.BindingNavigator1.MovePreviousItem = Me.ToolStripButton2
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.ToolStripTextBox1
        Me.BindingNavigator1.Size = New System.Drawing.Size(984, 25)
        Me.BindingNavigator1.TabIndex = 11
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(35, 22)
        Me.ToolStripLabel1.Text = "of {0}"
        Me.ToolStripLabel1.ToolTipText = "Total number of items"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Move first"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Move previous"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.AutoSize = False
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(50, 21)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.ToolTipText = "Current position"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Move next"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Move last"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(390, 392)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(93, 32)
        Me.btnAdd.TabIndex = 19
        Me.btnAdd.Text = "Добавить"
        Me.btnAdd.UseVisualStyleBackColor = True
        Me.btnAdd.Visible = False
        '
        'frmOrg_view
        '
        Me.ClientSize = New System.Drawing.Size(984, 454)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.btnReport)
        Me.Controls.Add(Me.btnUnSel_ALL)
        Me.Controls.Add(Me.btnSel_All)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.dgvPOU)
        Me.Name = "frmOrg_view"
        Me.Text = "Предприятия"
        CType(Me.dgvPOU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KartpouBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WDS_TORTEDEX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KartorgBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KartorgBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnReload As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnChange As System.Windows.Forms.Button
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents dgvList As System.Windows.Forms.DataGridView
    Friend WithEvents CODUOZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmnCODPOU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmnNAME_KR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmnADRESPOU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmnPHONE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmnclvekd As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents WDS_TORTEDEX1 As PelreTec.DalreTroService.WDS_TORTEDEX
    Friend WithEvents KartpouBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dgvPOU As System.Windows.Forms.DataGridView
    Friend WithEvents btnReport As System.Windows.Forms.Button
    Friend WithEvents btnUnSel_ALL As System.Windows.Forms.Button
    Friend WithEvents btnSel_All As System.Windows.Forms.Button
    Public WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents ViddejtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents FL_SEL As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents istochpol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NamekrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmbviddejt As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents cmbTypePOU As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents namek As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhonekDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GorodDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents region As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents datebeg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dateiz As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NPP As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
