Partial Class frmSearch
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSearch))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdNot = New System.Windows.Forms.Button
        Me.cmdAddNew = New System.Windows.Forms.Button
        Me.cmdReturn = New System.Windows.Forms.Button
        Me.cmdFind = New System.Windows.Forms.Button
        Me.cmdZDelAll = New System.Windows.Forms.Button
        Me.cmdZDelOne = New System.Windows.Forms.Button
        Me.cmdUnCheckAll = New System.Windows.Forms.Button
        Me.cmdCheckAll = New System.Windows.Forms.Button
        Me.cmdSaveShem = New System.Windows.Forms.Button
        Me.txtCod = New System.Windows.Forms.TextBox
        Me.cmdTempCombo = New System.Windows.Forms.Button
        Me.fmDouble = New System.Windows.Forms.GroupBox
        Me.txtMore = New System.Windows.Forms.MaskedTextBox
        Me.cmbLess = New System.Windows.Forms.ComboBox
        Me.cmbMore = New System.Windows.Forms.ComboBox
        Me.cmdFmSave = New System.Windows.Forms.Button
        Me.cmdFmHide = New System.Windows.Forms.Button
        Me.txtLess = New System.Windows.Forms.MaskedTextBox
        Me.picNoSort = New System.Windows.Forms.PictureBox
        Me.picSort = New System.Windows.Forms.PictureBox
        Me.fmRel = New System.Windows.Forms.GroupBox
        Me.optOr = New System.Windows.Forms.RadioButton
        Me.optAnd = New System.Windows.Forms.RadioButton
        Me.cboEdit = New System.Windows.Forms.ComboBox
        Me.SSTab1 = New System.Windows.Forms.TabControl
        Me._SSTab1_TabPage0 = New System.Windows.Forms.TabPage
        Me.lblTop = New System.Windows.Forms.Label
        Me.Picture1 = New System.Windows.Forms.Panel
        Me.cmdDelLine = New System.Windows.Forms.Button
        Me.cmdAddLine = New System.Windows.Forms.Button
        Me.HScroll1 = New System.Windows.Forms.HScrollBar
        Me.chkFilter = New System.Windows.Forms.CheckBox
        Me._SSTab1_TabPage1 = New System.Windows.Forms.TabPage
        Me.Picture2 = New System.Windows.Forms.Panel
        Me._SSTab1_TabPage2 = New System.Windows.Forms.TabPage
        Me.lvwFields = New System.Windows.Forms.ListView
        Me.cmdDelAll = New System.Windows.Forms.Button
        Me.cmdDelOne = New System.Windows.Forms.Button
        Me.cmdSaveSort = New System.Windows.Forms.Button
        Me.cmdDown = New System.Windows.Forms.Button
        Me.cmdUp = New System.Windows.Forms.Button
        Me.cmdAddSort = New System.Windows.Forms.Button
        Me.fmSort = New System.Windows.Forms.GroupBox
        Me.lblField = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.fgQ = New AxMSHierarchicalFlexGridLib.AxMSHFlexGrid
        Me.lvwList = New System.Windows.Forms.ListView
        Me.txtEdit = New System.Windows.Forms.MaskedTextBox
        Me.fmDouble.SuspendLayout()
        CType(Me.picNoSort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmRel.SuspendLayout()
        Me.SSTab1.SuspendLayout()
        Me._SSTab1_TabPage0.SuspendLayout()
        Me.Picture1.SuspendLayout()
        Me._SSTab1_TabPage1.SuspendLayout()
        Me.Picture2.SuspendLayout()
        Me._SSTab1_TabPage2.SuspendLayout()
        CType(Me.fgQ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdNot
        '
        Me.cmdNot.BackColor = System.Drawing.SystemColors.Control
        Me.cmdNot.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdNot.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmdNot.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdNot.Location = New System.Drawing.Point(120, 2)
        Me.cmdNot.Name = "cmdNot"
        Me.cmdNot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdNot.Size = New System.Drawing.Size(57, 21)
        Me.cmdNot.TabIndex = 28
        Me.cmdNot.Tag = "+"
        Me.cmdNot.Text = NOT_DEF
        Me.ToolTip1.SetToolTip(Me.cmdNot, "Добавить отрицание в строку")
        Me.cmdNot.UseVisualStyleBackColor = False
        '
        'cmdAddNew
        '
        Me.cmdAddNew.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAddNew.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAddNew.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAddNew.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAddNew.Location = New System.Drawing.Point(520, 2)
        Me.cmdAddNew.Name = "cmdAddNew"
        Me.cmdAddNew.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAddNew.Size = New System.Drawing.Size(240, 21)
        Me.cmdAddNew.TabIndex = 33
        Me.cmdAddNew.Tag = "+"
        Me.cmdAddNew.Text = "F3 Добавить новую запись в картотеку"
        Me.cmdAddNew.UseVisualStyleBackColor = False
        '
        'cmdReturn
        '
        Me.cmdReturn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdReturn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdReturn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdReturn.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReturn.ForeColor = System.Drawing.Color.Red
        Me.cmdReturn.Location = New System.Drawing.Point(440, 2)
        Me.cmdReturn.Name = "cmdReturn"
        Me.cmdReturn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdReturn.Size = New System.Drawing.Size(81, 21)
        Me.cmdReturn.TabIndex = 32
        Me.cmdReturn.Tag = "+"
        Me.cmdReturn.Text = "Закрыть"
        Me.cmdReturn.UseVisualStyleBackColor = False
        '
        'cmdFind
        '
        Me.cmdFind.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFind.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFind.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFind.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFind.Location = New System.Drawing.Point(360, 2)
        Me.cmdFind.Name = "cmdFind"
        Me.cmdFind.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFind.Size = New System.Drawing.Size(81, 21)
        Me.cmdFind.TabIndex = 31
        Me.cmdFind.Tag = "+"
        Me.cmdFind.Text = "F7  Поиск"
        Me.cmdFind.UseVisualStyleBackColor = False
        '
        'cmdZDelAll
        '
        Me.cmdZDelAll.BackColor = System.Drawing.SystemColors.Control
        Me.cmdZDelAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdZDelAll.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdZDelAll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdZDelAll.Location = New System.Drawing.Point(248, 2)
        Me.cmdZDelAll.Name = "cmdZDelAll"
        Me.cmdZDelAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdZDelAll.Size = New System.Drawing.Size(91, 21)
        Me.cmdZDelAll.TabIndex = 30
        Me.cmdZDelAll.Tag = "+"
        Me.cmdZDelAll.Text = "Очистить всё"
        Me.cmdZDelAll.UseVisualStyleBackColor = False
        '
        'cmdZDelOne
        '
        Me.cmdZDelOne.BackColor = System.Drawing.SystemColors.Control
        Me.cmdZDelOne.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdZDelOne.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdZDelOne.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdZDelOne.Location = New System.Drawing.Point(176, 2)
        Me.cmdZDelOne.Name = "cmdZDelOne"
        Me.cmdZDelOne.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdZDelOne.Size = New System.Drawing.Size(73, 21)
        Me.cmdZDelOne.TabIndex = 29
        Me.cmdZDelOne.Tag = "+"
        Me.cmdZDelOne.Text = "Очистить "
        Me.cmdZDelOne.UseVisualStyleBackColor = False
        '
        'cmdUnCheckAll
        '
        Me.cmdUnCheckAll.BackColor = System.Drawing.SystemColors.Control
        Me.cmdUnCheckAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdUnCheckAll.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUnCheckAll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdUnCheckAll.Location = New System.Drawing.Point(174, 2)
        Me.cmdUnCheckAll.Name = "cmdUnCheckAll"
        Me.cmdUnCheckAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdUnCheckAll.Size = New System.Drawing.Size(89, 21)
        Me.cmdUnCheckAll.TabIndex = 36
        Me.cmdUnCheckAll.Tag = "+"
        Me.cmdUnCheckAll.Text = "Очистить все"
        Me.cmdUnCheckAll.UseVisualStyleBackColor = False
        '
        'cmdCheckAll
        '
        Me.cmdCheckAll.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCheckAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCheckAll.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCheckAll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCheckAll.Location = New System.Drawing.Point(86, 2)
        Me.cmdCheckAll.Name = "cmdCheckAll"
        Me.cmdCheckAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCheckAll.Size = New System.Drawing.Size(89, 21)
        Me.cmdCheckAll.TabIndex = 35
        Me.cmdCheckAll.Tag = "+"
        Me.cmdCheckAll.Text = "Отметить все"
        Me.cmdCheckAll.UseVisualStyleBackColor = False
        '
        'cmdSaveShem
        '
        Me.cmdSaveShem.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSaveShem.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSaveShem.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSaveShem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSaveShem.Location = New System.Drawing.Point(6, 2)
        Me.cmdSaveShem.Name = "cmdSaveShem"
        Me.cmdSaveShem.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSaveShem.Size = New System.Drawing.Size(81, 21)
        Me.cmdSaveShem.TabIndex = 34
        Me.cmdSaveShem.Tag = "+"
        Me.cmdSaveShem.Text = "Сохранить"
        Me.cmdSaveShem.UseVisualStyleBackColor = False
        '
        'txtCod
        '
        Me.txtCod.AcceptsReturn = True
        Me.txtCod.BackColor = System.Drawing.SystemColors.Window
        Me.txtCod.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCod.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCod.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCod.Location = New System.Drawing.Point(24, 280)
        Me.txtCod.MaxLength = 0
        Me.txtCod.Name = "txtCod"
        Me.txtCod.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCod.Size = New System.Drawing.Size(81, 20)
        Me.txtCod.TabIndex = 25
        Me.txtCod.Text = "txtCod"
        Me.txtCod.Visible = False
        '
        'cmdTempCombo
        '
        Me.cmdTempCombo.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTempCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTempCombo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTempCombo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTempCombo.Image = CType(resources.GetObject("cmdTempCombo.Image"), System.Drawing.Image)
        Me.cmdTempCombo.Location = New System.Drawing.Point(104, 192)
        Me.cmdTempCombo.Name = "cmdTempCombo"
        Me.cmdTempCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTempCombo.Size = New System.Drawing.Size(21, 23)
        Me.cmdTempCombo.TabIndex = 6
        Me.cmdTempCombo.Tag = "+"
        Me.cmdTempCombo.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdTempCombo.UseVisualStyleBackColor = False
        Me.cmdTempCombo.Visible = False
        '
        'fmDouble
        '
        Me.fmDouble.BackColor = System.Drawing.SystemColors.Control
        Me.fmDouble.Controls.Add(Me.txtMore)
        Me.fmDouble.Controls.Add(Me.cmbLess)
        Me.fmDouble.Controls.Add(Me.cmbMore)
        Me.fmDouble.Controls.Add(Me.cmdFmSave)
        Me.fmDouble.Controls.Add(Me.cmdFmHide)
        Me.fmDouble.Controls.Add(Me.txtLess)
        Me.fmDouble.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.fmDouble.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fmDouble.Location = New System.Drawing.Point(248, 168)
        Me.fmDouble.Name = "fmDouble"
        Me.fmDouble.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fmDouble.Size = New System.Drawing.Size(361, 89)
        Me.fmDouble.TabIndex = 15
        Me.fmDouble.TabStop = False
        Me.fmDouble.Visible = False
        '
        'txtMore
        '
        Me.txtMore.AllowPromptAsInput = False
        Me.txtMore.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtMore.Location = New System.Drawing.Point(64, 18)
        Me.txtMore.Name = "txtMore"
        Me.txtMore.Size = New System.Drawing.Size(281, 22)
        Me.txtMore.TabIndex = 25
        '
        'cmbLess
        '
        Me.cmbLess.BackColor = System.Drawing.SystemColors.Window
        Me.cmbLess.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbLess.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLess.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbLess.Items.AddRange(New Object() {"<=", "<"})
        Me.cmbLess.Location = New System.Drawing.Point(8, 48)
        Me.cmbLess.Name = "cmbLess"
        Me.cmbLess.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbLess.Size = New System.Drawing.Size(49, 22)
        Me.cmbLess.TabIndex = 22
        Me.cmbLess.Text = "Combo1"
        '
        'cmbMore
        '
        Me.cmbMore.BackColor = System.Drawing.SystemColors.Window
        Me.cmbMore.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbMore.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMore.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbMore.Items.AddRange(New Object() {">=", ">"})
        Me.cmbMore.Location = New System.Drawing.Point(8, 16)
        Me.cmbMore.Name = "cmbMore"
        Me.cmbMore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbMore.Size = New System.Drawing.Size(49, 22)
        Me.cmbMore.TabIndex = 21
        Me.cmbMore.Text = "Combo1"
        '
        'cmdFmSave
        '
        Me.cmdFmSave.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFmSave.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFmSave.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFmSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFmSave.Location = New System.Drawing.Point(175, 64)
        Me.cmdFmSave.Name = "cmdFmSave"
        Me.cmdFmSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFmSave.Size = New System.Drawing.Size(74, 21)
        Me.cmdFmSave.TabIndex = 23
        Me.cmdFmSave.Text = "Сохранить"
        Me.cmdFmSave.UseVisualStyleBackColor = False
        '
        'cmdFmHide
        '
        Me.cmdFmHide.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFmHide.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFmHide.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFmHide.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFmHide.Location = New System.Drawing.Point(265, 64)
        Me.cmdFmHide.Name = "cmdFmHide"
        Me.cmdFmHide.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFmHide.Size = New System.Drawing.Size(67, 21)
        Me.cmdFmHide.TabIndex = 24
        Me.cmdFmHide.Text = "Отменить"
        Me.cmdFmHide.UseVisualStyleBackColor = False
        '
        'txtLess
        '
        Me.txtLess.AllowPromptAsInput = False
        Me.txtLess.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtLess.Location = New System.Drawing.Point(64, 48)
        Me.txtLess.Name = "txtLess"
        Me.txtLess.Size = New System.Drawing.Size(281, 22)
        Me.txtLess.TabIndex = 26
        '
        'picNoSort
        '
        Me.picNoSort.BackColor = System.Drawing.SystemColors.Control
        Me.picNoSort.Cursor = System.Windows.Forms.Cursors.Default
        Me.picNoSort.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picNoSort.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picNoSort.Image = CType(resources.GetObject("picNoSort.Image"), System.Drawing.Image)
        Me.picNoSort.Location = New System.Drawing.Point(476, 4)
        Me.picNoSort.Name = "picNoSort"
        Me.picNoSort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picNoSort.Size = New System.Drawing.Size(21, 17)
        Me.picNoSort.TabIndex = 13
        Me.picNoSort.TabStop = False
        '
        'picSort
        '
        Me.picSort.BackColor = System.Drawing.SystemColors.Control
        Me.picSort.Cursor = System.Windows.Forms.Cursors.Default
        Me.picSort.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picSort.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picSort.Image = CType(resources.GetObject("picSort.Image"), System.Drawing.Image)
        Me.picSort.Location = New System.Drawing.Point(476, 4)
        Me.picSort.Name = "picSort"
        Me.picSort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picSort.Size = New System.Drawing.Size(21, 17)
        Me.picSort.TabIndex = COL_NPP
        Me.picSort.TabStop = False
        '
        'fmRel
        '
        Me.fmRel.BackColor = System.Drawing.SystemColors.Control
        Me.fmRel.Controls.Add(Me.optOr)
        Me.fmRel.Controls.Add(Me.optAnd)
        Me.fmRel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fmRel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fmRel.Location = New System.Drawing.Point(136, 96)
        Me.fmRel.Name = "fmRel"
        Me.fmRel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fmRel.Size = New System.Drawing.Size(105, 41)
        Me.fmRel.TabIndex = 5
        Me.fmRel.TabStop = False
        Me.fmRel.Visible = False
        '
        'optOr
        '
        Me.optOr.BackColor = System.Drawing.SystemColors.Control
        Me.optOr.Cursor = System.Windows.Forms.Cursors.Default
        Me.optOr.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.optOr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optOr.Location = New System.Drawing.Point(8, 8)
        Me.optOr.Name = "optOr"
        Me.optOr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optOr.Size = New System.Drawing.Size(57, 13)
        Me.optOr.TabIndex = 19
        Me.optOr.TabStop = True
        Me.optOr.Text = ".ИЛИ."
        Me.optOr.UseVisualStyleBackColor = False
        '
        'optAnd
        '
        Me.optAnd.BackColor = System.Drawing.SystemColors.Control
        Me.optAnd.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAnd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.optAnd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAnd.Location = New System.Drawing.Point(8, 24)
        Me.optAnd.Name = "optAnd"
        Me.optAnd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAnd.Size = New System.Drawing.Size(57, 13)
        Me.optAnd.TabIndex = 20
        Me.optAnd.TabStop = True
        Me.optAnd.Text = ".И."
        Me.optAnd.UseVisualStyleBackColor = False
        '
        'cboEdit
        '
        Me.cboEdit.BackColor = System.Drawing.SystemColors.Window
        Me.cboEdit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboEdit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEdit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboEdit.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboEdit.Location = New System.Drawing.Point(24, 248)
        Me.cboEdit.Name = "cboEdit"
        Me.cboEdit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboEdit.Size = New System.Drawing.Size(129, 22)
        Me.cboEdit.TabIndex = 8
        Me.cboEdit.Visible = False
        '
        'SSTab1
        '
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage0)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage1)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage2)
        Me.SSTab1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.SSTab1.ItemSize = New System.Drawing.Size(42, 19)
        Me.SSTab1.Location = New System.Drawing.Point(0, 0)
        Me.SSTab1.Name = "SSTab1"
        Me.SSTab1.SelectedIndex = 0
        Me.SSTab1.Size = New System.Drawing.Size(633, 376)
        Me.SSTab1.TabIndex = 0
        '
        '_SSTab1_TabPage0
        '
        Me._SSTab1_TabPage0.Controls.Add(Me.lblTop)
        Me._SSTab1_TabPage0.Controls.Add(Me.Picture1)
        Me._SSTab1_TabPage0.Controls.Add(Me.HScroll1)
        Me._SSTab1_TabPage0.Controls.Add(Me.chkFilter)
        Me._SSTab1_TabPage0.Location = New System.Drawing.Point(4, 23)
        Me._SSTab1_TabPage0.Name = "_SSTab1_TabPage0"
        Me._SSTab1_TabPage0.Size = New System.Drawing.Size(625, 349)
        Me._SSTab1_TabPage0.TabIndex = 0
        Me._SSTab1_TabPage0.Text = "1. Запрос"
        '
        'lblTop
        '
        Me.lblTop.BackColor = System.Drawing.SystemColors.Control
        Me.lblTop.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTop.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblTop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTop.Location = New System.Drawing.Point(48, 4)
        Me.lblTop.Name = "lblTop"
        Me.lblTop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTop.Size = New System.Drawing.Size(225, 13)
        Me.lblTop.TabIndex = COL_CLASS
        Me.lblTop.Text = "lblTop"
        '
        'Picture1
        '
        Me.Picture1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Picture1.BackColor = System.Drawing.SystemColors.Control
        Me.Picture1.Controls.Add(Me.cmdAddNew)
        Me.Picture1.Controls.Add(Me.cmdReturn)
        Me.Picture1.Controls.Add(Me.cmdFind)
        Me.Picture1.Controls.Add(Me.cmdZDelAll)
        Me.Picture1.Controls.Add(Me.cmdZDelOne)
        Me.Picture1.Controls.Add(Me.cmdNot)
        Me.Picture1.Controls.Add(Me.cmdDelLine)
        Me.Picture1.Controls.Add(Me.cmdAddLine)
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.Location = New System.Drawing.Point(4, 320)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(614, 25)
        Me.Picture1.TabIndex = 2
        '
        'cmdDelLine
        '
        Me.cmdDelLine.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDelLine.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDelLine.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmdDelLine.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDelLine.Location = New System.Drawing.Point(64, 2)
        Me.cmdDelLine.Name = "cmdDelLine"
        Me.cmdDelLine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDelLine.Size = New System.Drawing.Size(57, 21)
        Me.cmdDelLine.TabIndex = 27
        Me.cmdDelLine.Tag = "+"
        Me.cmdDelLine.Text = "{ - }"
        Me.cmdDelLine.UseVisualStyleBackColor = False
        '
        'cmdAddLine
        '
        Me.cmdAddLine.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAddLine.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAddLine.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmdAddLine.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAddLine.Location = New System.Drawing.Point(8, 2)
        Me.cmdAddLine.Name = "cmdAddLine"
        Me.cmdAddLine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAddLine.Size = New System.Drawing.Size(57, 21)
        Me.cmdAddLine.TabIndex = 26
        Me.cmdAddLine.Tag = "+"
        Me.cmdAddLine.Text = "{ + }"
        Me.cmdAddLine.UseVisualStyleBackColor = False
        '
        'HScroll1
        '
        Me.HScroll1.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScroll1.LargeChange = 1
        Me.HScroll1.Location = New System.Drawing.Point(8, 4)
        Me.HScroll1.Maximum = 50
        Me.HScroll1.Name = "HScroll1"
        Me.HScroll1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HScroll1.Size = New System.Drawing.Size(33, 18)
        Me.HScroll1.TabIndex = 18
        Me.HScroll1.TabStop = True
        '
        'chkFilter
        '
        Me.chkFilter.BackColor = System.Drawing.SystemColors.Control
        Me.chkFilter.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkFilter.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkFilter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkFilter.Location = New System.Drawing.Point(561, 4)
        Me.chkFilter.Name = "chkFilter"
        Me.chkFilter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkFilter.Size = New System.Drawing.Size(81, 20)
        Me.chkFilter.TabIndex = 43
        Me.chkFilter.Text = "Фильтр"
        Me.chkFilter.UseVisualStyleBackColor = False
        '
        '_SSTab1_TabPage1
        '
        Me._SSTab1_TabPage1.Controls.Add(Me.Picture2)
        Me._SSTab1_TabPage1.Location = New System.Drawing.Point(4, 23)
        Me._SSTab1_TabPage1.Name = "_SSTab1_TabPage1"
        Me._SSTab1_TabPage1.Size = New System.Drawing.Size(625, 349)
        Me._SSTab1_TabPage1.TabIndex = 1
        Me._SSTab1_TabPage1.Text = "2. Список полей"
        '
        'Picture2
        '
        Me.Picture2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Picture2.BackColor = System.Drawing.SystemColors.Control
        Me.Picture2.Controls.Add(Me.cmdUnCheckAll)
        Me.Picture2.Controls.Add(Me.cmdCheckAll)
        Me.Picture2.Controls.Add(Me.cmdSaveShem)
        Me.Picture2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture2.Location = New System.Drawing.Point(COL_CLASS, 323)
        Me.Picture2.Name = "Picture2"
        Me.Picture2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture2.Size = New System.Drawing.Size(609, 25)
        Me.Picture2.TabIndex = 3
        '
        '_SSTab1_TabPage2
        '
        Me._SSTab1_TabPage2.Controls.Add(Me.lvwFields)
        Me._SSTab1_TabPage2.Controls.Add(Me.cmdDelAll)
        Me._SSTab1_TabPage2.Controls.Add(Me.cmdDelOne)
        Me._SSTab1_TabPage2.Controls.Add(Me.cmdSaveSort)
        Me._SSTab1_TabPage2.Controls.Add(Me.cmdDown)
        Me._SSTab1_TabPage2.Controls.Add(Me.cmdUp)
        Me._SSTab1_TabPage2.Controls.Add(Me.cmdAddSort)
        Me._SSTab1_TabPage2.Controls.Add(Me.fmSort)
        Me._SSTab1_TabPage2.Controls.Add(Me.lblField)
        Me._SSTab1_TabPage2.Controls.Add(Me.Label1)
        Me._SSTab1_TabPage2.Location = New System.Drawing.Point(4, 23)
        Me._SSTab1_TabPage2.Name = "_SSTab1_TabPage2"
        Me._SSTab1_TabPage2.Size = New System.Drawing.Size(625, 349)
        Me._SSTab1_TabPage2.TabIndex = 2
        Me._SSTab1_TabPage2.Text = "3. Сортировка"
        '
        'lvwFields
        '
        Me.lvwFields.BackColor = System.Drawing.SystemColors.Window
        Me.lvwFields.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lvwFields.FullRowSelect = True
        Me.lvwFields.HideSelection = False
        Me.lvwFields.LabelEdit = True
        Me.lvwFields.Location = New System.Drawing.Point(7, 56)
        Me.lvwFields.Name = "lvwFields"
        Me.lvwFields.Size = New System.Drawing.Size(253, 237)
        Me.lvwFields.TabIndex = 45
        Me.lvwFields.Tag = "+"
        Me.lvwFields.UseCompatibleStateImageBehavior = False
        Me.lvwFields.View = System.Windows.Forms.View.Details
        '
        'cmdDelAll
        '
        Me.cmdDelAll.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDelAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDelAll.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelAll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDelAll.Location = New System.Drawing.Point(504, 248)
        Me.cmdDelAll.Name = "cmdDelAll"
        Me.cmdDelAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDelAll.Size = New System.Drawing.Size(96, 21)
        Me.cmdDelAll.TabIndex = 42
        Me.cmdDelAll.Tag = "+"
        Me.cmdDelAll.Text = "Очистить все"
        Me.cmdDelAll.UseVisualStyleBackColor = False
        '
        'cmdDelOne
        '
        Me.cmdDelOne.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDelOne.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDelOne.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelOne.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDelOne.Location = New System.Drawing.Point(424, 248)
        Me.cmdDelOne.Name = "cmdDelOne"
        Me.cmdDelOne.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDelOne.Size = New System.Drawing.Size(81, 21)
        Me.cmdDelOne.TabIndex = 41
        Me.cmdDelOne.Tag = "+"
        Me.cmdDelOne.Text = "Очистить"
        Me.cmdDelOne.UseVisualStyleBackColor = False
        '
        'cmdSaveSort
        '
        Me.cmdSaveSort.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSaveSort.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSaveSort.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSaveSort.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSaveSort.Location = New System.Drawing.Point(344, 248)
        Me.cmdSaveSort.Name = "cmdSaveSort"
        Me.cmdSaveSort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSaveSort.Size = New System.Drawing.Size(81, 21)
        Me.cmdSaveSort.TabIndex = 40
        Me.cmdSaveSort.Tag = "+"
        Me.cmdSaveSort.Text = "Сохранить"
        Me.cmdSaveSort.UseVisualStyleBackColor = False
        '
        'cmdDown
        '
        Me.cmdDown.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDown.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDown.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmdDown.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDown.Location = New System.Drawing.Point(584, 200)
        Me.cmdDown.Name = "cmdDown"
        Me.cmdDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDown.Size = New System.Drawing.Size(25, 25)
        Me.cmdDown.TabIndex = 39
        Me.cmdDown.Text = "v"
        Me.cmdDown.UseVisualStyleBackColor = False
        '
        'cmdUp
        '
        Me.cmdUp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdUp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdUp.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmdUp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdUp.Location = New System.Drawing.Point(584, 80)
        Me.cmdUp.Name = "cmdUp"
        Me.cmdUp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdUp.Size = New System.Drawing.Size(25, 25)
        Me.cmdUp.TabIndex = 38
        Me.cmdUp.Text = "^"
        Me.cmdUp.UseVisualStyleBackColor = False
        '
        'cmdAddSort
        '
        Me.cmdAddSort.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAddSort.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAddSort.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmdAddSort.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAddSort.Location = New System.Drawing.Point(274, 128)
        Me.cmdAddSort.Name = "cmdAddSort"
        Me.cmdAddSort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAddSort.Size = New System.Drawing.Size(25, 25)
        Me.cmdAddSort.TabIndex = 37
        Me.cmdAddSort.Text = ">"
        Me.cmdAddSort.UseVisualStyleBackColor = False
        '
        'fmSort
        '
        Me.fmSort.BackColor = System.Drawing.SystemColors.Control
        Me.fmSort.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fmSort.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fmSort.Location = New System.Drawing.Point(312, 64)
        Me.fmSort.Name = "fmSort"
        Me.fmSort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fmSort.Size = New System.Drawing.Size(305, 209)
        Me.fmSort.TabIndex = 44
        Me.fmSort.TabStop = False
        Me.fmSort.Text = "Список рангов сортировки"
        '
        'lblField
        '
        Me.lblField.BackColor = System.Drawing.SystemColors.Control
        Me.lblField.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblField.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblField.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblField.Location = New System.Drawing.Point(16, 7)
        Me.lblField.Name = "lblField"
        Me.lblField.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblField.Size = New System.Drawing.Size(593, 17)
        Me.lblField.TabIndex = COL_PREFIX
        Me.lblField.Text = "Режим не реализован"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(536, 280)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(81, 25)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'fgQ
        '
        Me.fgQ.DataSource = Nothing
        Me.fgQ.Location = New System.Drawing.Point(COL_PREFIX, 49)
        Me.fgQ.Name = "fgQ"
        Me.fgQ.OcxState = CType(resources.GetObject("fgQ.OcxState"), System.Windows.Forms.AxHost.State)
        Me.fgQ.Size = New System.Drawing.Size(593, 141)
        Me.fgQ.TabIndex = 28
        '
        'lvwList
        '
        Me.lvwList.BackColor = System.Drawing.SystemColors.Window
        Me.lvwList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvwList.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lvwList.FullRowSelect = True
        Me.lvwList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvwList.HideSelection = False
        Me.lvwList.HoverSelection = True
        Me.lvwList.Location = New System.Drawing.Point(280, 55)
        Me.lvwList.Name = "lvwList"
        Me.lvwList.Size = New System.Drawing.Size(249, 107)
        Me.lvwList.TabIndex = 31
        Me.lvwList.Tag = "+"
        Me.lvwList.UseCompatibleStateImageBehavior = False
        Me.lvwList.View = System.Windows.Forms.View.Details
        Me.lvwList.Visible = False
        '
        'txtEdit
        '
        Me.txtEdit.AllowPromptAsInput = False
        Me.txtEdit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtEdit.Location = New System.Drawing.Point(131, 183)
        Me.txtEdit.Name = "txtEdit"
        Me.txtEdit.Size = New System.Drawing.Size(105, 22)
        Me.txtEdit.TabIndex = 32
        Me.txtEdit.Visible = False
        '
        'frmSearch
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(646, 387)
        Me.Controls.Add(Me.txtEdit)
        Me.Controls.Add(Me.lvwList)
        Me.Controls.Add(Me.cmdTempCombo)
        Me.Controls.Add(Me.fmRel)
        Me.Controls.Add(Me.fmDouble)
        Me.Controls.Add(Me.cboEdit)
        Me.Controls.Add(Me.fgQ)
        Me.Controls.Add(Me.txtCod)
        Me.Controls.Add(Me.picNoSort)
        Me.Controls.Add(Me.picSort)
        Me.Controls.Add(Me.SSTab1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(4, 31)
        Me.Name = "frmSearch"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.fmDouble.ResumeLayout(False)
        Me.fmDouble.PerformLayout()
        CType(Me.picNoSort, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmRel.ResumeLayout(False)
        Me.SSTab1.ResumeLayout(False)
        Me._SSTab1_TabPage0.ResumeLayout(False)
        Me.Picture1.ResumeLayout(False)
        Me._SSTab1_TabPage1.ResumeLayout(False)
        Me.Picture2.ResumeLayout(False)
        Me._SSTab1_TabPage2.ResumeLayout(False)
        CType(Me.fgQ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
