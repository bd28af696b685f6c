Partial Class frmResume
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmResume))
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.RESUMEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_RESUME = New PelreTec.DalreTroService.WDS_TORTEDEX
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.SSTab1 = New System.Windows.Forms.TabPage
        Me.txtDATEBEG = New System.Windows.Forms.MaskedTextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.txtKolRes = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.GrBoxSpec = New System.Windows.Forms.GroupBox
        Me.cmbCODUROBR = New System.Windows.Forms.ComboBox
        Me.KPUBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtdeKVAL = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.txtdeSPEC = New System.Windows.Forms.TextBox
        Me.txtSUBSP = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.txtRes = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtMinZarp = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtStagMes = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtStag = New System.Windows.Forms.TextBox
        Me.cmbGraf = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.cmbPeriod = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtUtoch = New System.Windows.Forms.TextBox
        Me.btnProf = New System.Windows.Forms.Button
        Me.cmbPostojan = New System.Windows.Forms.ComboBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtProf = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.cmbSex = New System.Windows.Forms.ComboBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.txtLastName = New System.Windows.Forms.TextBox
        Me.txtDateOfBirth = New System.Windows.Forms.MaskedTextBox
        Me.txtPatronomicName = New System.Windows.Forms.TextBox
        Me.txtFirstName = New System.Windows.Forms.TextBox
        Me.cmbType = New System.Windows.Forms.ComboBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.txtNamekr = New System.Windows.Forms.TextBox
        Me.txtNamePol = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.cmbAutoRegion = New System.Windows.Forms.ComboBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.lblObl = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.cmbRegion = New System.Windows.Forms.ComboBox
        Me.txtURL = New System.Windows.Forms.TextBox
        Me._Label18_1 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.picButtons = New System.Windows.Forms.Panel
        Me.cmdClose = New System.Windows.Forms.Button
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.txtCODV = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.txtCODKDP = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Frame5 = New System.Windows.Forms.GroupBox
        Me.lblCODAB = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me._Label37_2 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.lblDateIz = New System.Windows.Forms.Label
        Me._Label37_0 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.RESUMEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_RESUME, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.SSTab1.SuspendLayout()
        Me.GrBoxSpec.SuspendLayout()
        CType(Me.KPUBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.picButtons.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.RESUMEBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.CountItemFormat = "из: {0}"
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.ToolStripLabel1, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 500)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(897, 25)
        Me.BindingNavigator1.TabIndex = 2
        Me.BindingNavigator1.Text = "BindingNavigator1"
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(41, 22)
        Me.BindingNavigatorCountItem.Text = "из: {0}"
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
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(46, 22)
        Me.ToolStripLabel1.Text = "Запись:"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.SSTab1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(6, 34)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(885, 433)
        Me.TabControl1.TabIndex = 0
        '
        'SSTab1
        '
        Me.SSTab1.BackColor = System.Drawing.SystemColors.Control
        Me.SSTab1.Controls.Add(Me.txtDATEBEG)
        Me.SSTab1.Controls.Add(Me.Label45)
        Me.SSTab1.Controls.Add(Me.txtKolRes)
        Me.SSTab1.Controls.Add(Me.Label58)
        Me.SSTab1.Controls.Add(Me.GrBoxSpec)
        Me.SSTab1.Controls.Add(Me.Label57)
        Me.SSTab1.Controls.Add(Me.txtRes)
        Me.SSTab1.Controls.Add(Me.Label6)
        Me.SSTab1.Controls.Add(Me.txtMinZarp)
        Me.SSTab1.Controls.Add(Me.Label22)
        Me.SSTab1.Controls.Add(Me.txtStagMes)
        Me.SSTab1.Controls.Add(Me.Label26)
        Me.SSTab1.Controls.Add(Me.Label23)
        Me.SSTab1.Controls.Add(Me.txtStag)
        Me.SSTab1.Controls.Add(Me.cmbGraf)
        Me.SSTab1.Controls.Add(Me.Label34)
        Me.SSTab1.Controls.Add(Me.cmbPeriod)
        Me.SSTab1.Controls.Add(Me.Label17)
        Me.SSTab1.Controls.Add(Me.txtUtoch)
        Me.SSTab1.Controls.Add(Me.btnProf)
        Me.SSTab1.Controls.Add(Me.cmbPostojan)
        Me.SSTab1.Controls.Add(Me.Label19)
        Me.SSTab1.Controls.Add(Me.txtProf)
        Me.SSTab1.Controls.Add(Me.Label1)
        Me.SSTab1.Controls.Add(Me.Label2)
        Me.SSTab1.Location = New System.Drawing.Point(4, 22)
        Me.SSTab1.Name = "SSTab1"
        Me.SSTab1.Padding = New System.Windows.Forms.Padding(3)
        Me.SSTab1.Size = New System.Drawing.Size(877, 407)
        Me.SSTab1.TabIndex = 0
        Me.SSTab1.Text = "1.Основные сведения"
        '
        'txtDATEBEG
        '
        Me.txtDATEBEG.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RESUMEBindingSource, "DATEBEG", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "G"))
        Me.txtDATEBEG.Location = New System.Drawing.Point(150, 223)
        Me.txtDATEBEG.Mask = "00.00.0000"
        Me.txtDATEBEG.Name = "txtDATEBEG"
        Me.txtDATEBEG.Size = New System.Drawing.Size(76, 20)
        Me.txtDATEBEG.TabIndex = 9
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label45.Location = New System.Drawing.Point(24, 227)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(126, 13)
        Me.Label45.TabIndex = 302
        Me.Label45.Text = "Дата создания записи:"
        '
        'txtKolRes
        '
        Me.txtKolRes.AcceptsReturn = True
        Me.txtKolRes.BackColor = System.Drawing.SystemColors.Window
        Me.txtKolRes.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKolRes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RESUMEBindingSource, "kolres", True))
        Me.txtKolRes.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKolRes.Location = New System.Drawing.Point(150, 170)
        Me.txtKolRes.MaxLength = 2
        Me.txtKolRes.Name = "txtKolRes"
        Me.txtKolRes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtKolRes.Size = New System.Drawing.Size(33, 20)
        Me.txtKolRes.TabIndex = 7
        Me.txtKolRes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.SystemColors.Control
        Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label58.Location = New System.Drawing.Point(18, 170)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(128, 27)
        Me.Label58.TabIndex = 300
        Me.Label58.Text = "* Количество соискателей:"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GrBoxSpec
        '
        Me.GrBoxSpec.Controls.Add(Me.cmbCODUROBR)
        Me.GrBoxSpec.Controls.Add(Me.txtdeKVAL)
        Me.GrBoxSpec.Controls.Add(Me.Label48)
        Me.GrBoxSpec.Controls.Add(Me.txtdeSPEC)
        Me.GrBoxSpec.Controls.Add(Me.txtSUBSP)
        Me.GrBoxSpec.Controls.Add(Me.Label49)
        Me.GrBoxSpec.Controls.Add(Me.Label50)
        Me.GrBoxSpec.Controls.Add(Me.Label51)
        Me.GrBoxSpec.Location = New System.Drawing.Point(17, 258)
        Me.GrBoxSpec.Name = "GrBoxSpec"
        Me.GrBoxSpec.Size = New System.Drawing.Size(775, 130)
        Me.GrBoxSpec.TabIndex = 299
        Me.GrBoxSpec.TabStop = False
        Me.GrBoxSpec.Text = "Специальность по образованию"
        '
        'cmbCODUROBR
        '
        Me.cmbCODUROBR.BackColor = System.Drawing.Color.Bisque
        Me.cmbCODUROBR.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KPUBindingSource, "EDUCAT", True))
        Me.cmbCODUROBR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbCODUROBR.ForeColor = System.Drawing.Color.Maroon
        Me.cmbCODUROBR.FormattingEnabled = True
        Me.cmbCODUROBR.Location = New System.Drawing.Point(135, 23)
        Me.cmbCODUROBR.Name = "cmbCODUROBR"
        Me.cmbCODUROBR.Size = New System.Drawing.Size(259, 21)
        Me.cmbCODUROBR.TabIndex = 0
        Me.cmbCODUROBR.TabStop = False
        '
        'KPUBindingSource
        '
        Me.KPUBindingSource.DataMember = "modresreg"
        Me.KPUBindingSource.DataSource = Me.DS_RESUME
        '
        'txtdeKVAL
        '
        Me.txtdeKVAL.BackColor = System.Drawing.Color.Bisque
        Me.txtdeKVAL.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KPUBindingSource, "deKVAL", True))
        Me.txtdeKVAL.ForeColor = System.Drawing.Color.Maroon
        Me.txtdeKVAL.Location = New System.Drawing.Point(135, 76)
        Me.txtdeKVAL.Name = "txtdeKVAL"
        Me.txtdeKVAL.ReadOnly = True
        Me.txtdeKVAL.Size = New System.Drawing.Size(503, 20)
        Me.txtdeKVAL.TabIndex = 132
        Me.txtdeKVAL.TabStop = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.SystemColors.Control
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label48.Location = New System.Drawing.Point(14, 28)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(78, 13)
        Me.Label48.TabIndex = 286
        Me.Label48.Text = "Образование:"
        '
        'txtdeSPEC
        '
        Me.txtdeSPEC.BackColor = System.Drawing.Color.Bisque
        Me.txtdeSPEC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KPUBindingSource, "deSPEC", True))
        Me.txtdeSPEC.ForeColor = System.Drawing.Color.Maroon
        Me.txtdeSPEC.Location = New System.Drawing.Point(135, 49)
        Me.txtdeSPEC.Name = "txtdeSPEC"
        Me.txtdeSPEC.ReadOnly = True
        Me.txtdeSPEC.Size = New System.Drawing.Size(503, 20)
        Me.txtdeSPEC.TabIndex = 138
        Me.txtdeSPEC.TabStop = False
        '
        'txtSUBSP
        '
        Me.txtSUBSP.BackColor = System.Drawing.Color.Bisque
        Me.txtSUBSP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KPUBindingSource, "NAME_SUBSP", True))
        Me.txtSUBSP.ForeColor = System.Drawing.Color.Maroon
        Me.txtSUBSP.Location = New System.Drawing.Point(135, 104)
        Me.txtSUBSP.Name = "txtSUBSP"
        Me.txtSUBSP.ReadOnly = True
        Me.txtSUBSP.Size = New System.Drawing.Size(505, 20)
        Me.txtSUBSP.TabIndex = 2
        Me.txtSUBSP.TabStop = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label49.Location = New System.Drawing.Point(14, 107)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(89, 13)
        Me.Label49.TabIndex = 137
        Me.Label49.Text = "Специализация:"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label50.Location = New System.Drawing.Point(15, 54)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(88, 13)
        Me.Label50.TabIndex = 136
        Me.Label50.Text = "Специальность:"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label51.Location = New System.Drawing.Point(15, 79)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(85, 13)
        Me.Label51.TabIndex = 135
        Me.Label51.Text = "Квалификация:"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.SystemColors.Control
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label57.Location = New System.Drawing.Point(786, 376)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(80, 13)
        Me.Label57.TabIndex = 11
        Me.Label57.Text = "Текст резюме"
        Me.Label57.Visible = False
        '
        'txtRes
        '
        Me.txtRes.AcceptsReturn = True
        Me.txtRes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtRes.BackColor = System.Drawing.SystemColors.Window
        Me.txtRes.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RESUMEBindingSource, "TEXTRES", True))
        Me.txtRes.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRes.Location = New System.Drawing.Point(16, 392)
        Me.txtRes.MaxLength = 0
        Me.txtRes.Multiline = True
        Me.txtRes.Name = "txtRes"
        Me.txtRes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtRes.Size = New System.Drawing.Size(850, 10)
        Me.txtRes.TabIndex = 12
        Me.txtRes.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(51, 89)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(100, 13)
        Me.Label6.TabIndex = 296
        Me.Label6.Text = "Оплата труда (тг.):"
        '
        'txtMinZarp
        '
        Me.txtMinZarp.BackColor = System.Drawing.SystemColors.Window
        Me.txtMinZarp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMinZarp.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RESUMEBindingSource, "MANY", True))
        Me.txtMinZarp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMinZarp.Location = New System.Drawing.Point(151, 90)
        Me.txtMinZarp.MaxLength = 7
        Me.txtMinZarp.Name = "txtMinZarp"
        Me.txtMinZarp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMinZarp.Size = New System.Drawing.Size(69, 20)
        Me.txtMinZarp.TabIndex = 3
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(250, 116)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(31, 16)
        Me.Label22.TabIndex = 294
        Me.Label22.Text = "мес."
        '
        'txtStagMes
        '
        Me.txtStagMes.AcceptsReturn = True
        Me.txtStagMes.BackColor = System.Drawing.SystemColors.Window
        Me.txtStagMes.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStagMes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RESUMEBindingSource, "stag_mes", True))
        Me.txtStagMes.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStagMes.Location = New System.Drawing.Point(211, 117)
        Me.txtStagMes.MaxLength = 2
        Me.txtStagMes.Name = "txtStagMes"
        Me.txtStagMes.Size = New System.Drawing.Size(34, 20)
        Me.txtStagMes.TabIndex = 5
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label26.Location = New System.Drawing.Point(187, 116)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(25, 16)
        Me.Label26.TabIndex = 292
        Me.Label26.Text = "лет"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(33, 117)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(110, 22)
        Me.Label23.TabIndex = 293
        Me.Label23.Text = "Стаж по профессии:"
        '
        'txtStag
        '
        Me.txtStag.AcceptsReturn = True
        Me.txtStag.BackColor = System.Drawing.SystemColors.Window
        Me.txtStag.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStag.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RESUMEBindingSource, "stag_let", True))
        Me.txtStag.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStag.Location = New System.Drawing.Point(151, 117)
        Me.txtStag.MaxLength = 2
        Me.txtStag.Name = "txtStag"
        Me.txtStag.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStag.Size = New System.Drawing.Size(33, 20)
        Me.txtStag.TabIndex = 4
        Me.txtStag.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbGraf
        '
        Me.cmbGraf.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.cmbGraf.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.RESUMEBindingSource, "TYPEJ", True))
        Me.cmbGraf.FormattingEnabled = True
        Me.cmbGraf.Location = New System.Drawing.Point(151, 63)
        Me.cmbGraf.Name = "cmbGraf"
        Me.cmbGraf.Size = New System.Drawing.Size(193, 21)
        Me.cmbGraf.TabIndex = 2
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.SystemColors.Control
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label34.Location = New System.Drawing.Point(29, 67)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(85, 13)
        Me.Label34.TabIndex = 289
        Me.Label34.Text = "Режим работы:"
        '
        'cmbPeriod
        '
        Me.cmbPeriod.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.RESUMEBindingSource, "prod_hran", True))
        Me.cmbPeriod.FormattingEnabled = True
        Me.cmbPeriod.Location = New System.Drawing.Point(150, 196)
        Me.cmbPeriod.Name = "cmbPeriod"
        Me.cmbPeriod.Size = New System.Drawing.Size(90, 21)
        Me.cmbPeriod.TabIndex = 8
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(88, 200)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(59, 13)
        Me.Label17.TabIndex = 287
        Me.Label17.Text = "* Хранить:"
        '
        'txtUtoch
        '
        Me.txtUtoch.BackColor = System.Drawing.SystemColors.Window
        Me.txtUtoch.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUtoch.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RESUMEBindingSource, "UTPROF", True))
        Me.txtUtoch.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUtoch.Location = New System.Drawing.Point(152, 37)
        Me.txtUtoch.MaxLength = 255
        Me.txtUtoch.Name = "txtUtoch"
        Me.txtUtoch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUtoch.Size = New System.Drawing.Size(674, 20)
        Me.txtUtoch.TabIndex = 1
        '
        'btnProf
        '
        Me.btnProf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnProf.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnProf.Location = New System.Drawing.Point(832, 10)
        Me.btnProf.Name = "btnProf"
        Me.btnProf.Size = New System.Drawing.Size(34, 20)
        Me.btnProf.TabIndex = 1
        Me.btnProf.Text = "..."
        Me.btnProf.UseVisualStyleBackColor = True
        '
        'cmbPostojan
        '
        Me.cmbPostojan.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.RESUMEBindingSource, "SHEDULE", True))
        Me.cmbPostojan.FormattingEnabled = True
        Me.cmbPostojan.Location = New System.Drawing.Point(150, 143)
        Me.cmbPostojan.Name = "cmbPostojan"
        Me.cmbPostojan.Size = New System.Drawing.Size(194, 21)
        Me.cmbPostojan.TabIndex = 6
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(27, 146)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(122, 13)
        Me.Label19.TabIndex = 286
        Me.Label19.Text = "Постоянность работы:"
        '
        'txtProf
        '
        Me.txtProf.BackColor = System.Drawing.SystemColors.Window
        Me.txtProf.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RESUMEBindingSource, "prof_name", True))
        Me.txtProf.Location = New System.Drawing.Point(152, 11)
        Me.txtProf.Name = "txtProf"
        Me.txtProf.ReadOnly = True
        Me.txtProf.Size = New System.Drawing.Size(674, 20)
        Me.txtProf.TabIndex = 0
        Me.txtProf.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(26, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(123, 26)
        Me.Label1.TabIndex = 284
        Me.Label1.Text = " Сфера деятельности * и специализации:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(28, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(120, 13)
        Me.Label2.TabIndex = 285
        Me.Label2.Text = "Уточнение профессии"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Controls.Add(Me.cmbType)
        Me.TabPage2.Controls.Add(Me.Label62)
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(877, 407)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "2.Контактная информация"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label52)
        Me.GroupBox6.Controls.Add(Me.cmbSex)
        Me.GroupBox6.Controls.Add(Me.Label53)
        Me.GroupBox6.Controls.Add(Me.Label54)
        Me.GroupBox6.Controls.Add(Me.txtLastName)
        Me.GroupBox6.Controls.Add(Me.txtDateOfBirth)
        Me.GroupBox6.Controls.Add(Me.txtPatronomicName)
        Me.GroupBox6.Controls.Add(Me.txtFirstName)
        Me.GroupBox6.Location = New System.Drawing.Point(43, 144)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(756, 108)
        Me.GroupBox6.TabIndex = 332
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Контактные сведения"
        '
        'Label52
        '
        Me.Label52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label52.Location = New System.Drawing.Point(267, 65)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(31, 16)
        Me.Label52.TabIndex = 148
        Me.Label52.Text = "Пол:"
        '
        'cmbSex
        '
        Me.cmbSex.BackColor = System.Drawing.Color.Bisque
        Me.cmbSex.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KPUBindingSource, "POL", True))
        Me.cmbSex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbSex.ForeColor = System.Drawing.Color.Maroon
        Me.cmbSex.Location = New System.Drawing.Point(302, 62)
        Me.cmbSex.Name = "cmbSex"
        Me.cmbSex.Size = New System.Drawing.Size(102, 21)
        Me.cmbSex.TabIndex = 145
        Me.cmbSex.TabStop = False
        Me.cmbSex.Tag = "'$04'"
        '
        'Label53
        '
        Me.Label53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label53.Location = New System.Drawing.Point(8, 30)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(93, 16)
        Me.Label53.TabIndex = 146
        Me.Label53.Text = "Фамилия И.О.:"
        '
        'Label54
        '
        Me.Label54.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label54.Location = New System.Drawing.Point(8, 63)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(96, 16)
        Me.Label54.TabIndex = 147
        Me.Label54.Text = "Дата рождения:"
        '
        'txtLastName
        '
        Me.txtLastName.BackColor = System.Drawing.Color.Bisque
        Me.txtLastName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KPUBindingSource, "FAM", True))
        Me.txtLastName.ForeColor = System.Drawing.Color.Maroon
        Me.txtLastName.Location = New System.Drawing.Point(112, 25)
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.ReadOnly = True
        Me.txtLastName.Size = New System.Drawing.Size(187, 20)
        Me.txtLastName.TabIndex = 141
        Me.txtLastName.TabStop = False
        '
        'txtDateOfBirth
        '
        Me.txtDateOfBirth.BackColor = System.Drawing.Color.Bisque
        Me.txtDateOfBirth.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KPUBindingSource, "DATERG", True))
        Me.txtDateOfBirth.ForeColor = System.Drawing.Color.Maroon
        Me.txtDateOfBirth.Location = New System.Drawing.Point(113, 61)
        Me.txtDateOfBirth.Mask = "00.00.0000"
        Me.txtDateOfBirth.Name = "txtDateOfBirth"
        Me.txtDateOfBirth.ReadOnly = True
        Me.txtDateOfBirth.Size = New System.Drawing.Size(91, 20)
        Me.txtDateOfBirth.TabIndex = 144
        Me.txtDateOfBirth.TabStop = False
        '
        'txtPatronomicName
        '
        Me.txtPatronomicName.BackColor = System.Drawing.Color.Bisque
        Me.txtPatronomicName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KPUBindingSource, "OT", True))
        Me.txtPatronomicName.ForeColor = System.Drawing.Color.Maroon
        Me.txtPatronomicName.Location = New System.Drawing.Point(438, 25)
        Me.txtPatronomicName.Name = "txtPatronomicName"
        Me.txtPatronomicName.ReadOnly = True
        Me.txtPatronomicName.Size = New System.Drawing.Size(185, 20)
        Me.txtPatronomicName.TabIndex = 143
        Me.txtPatronomicName.TabStop = False
        '
        'txtFirstName
        '
        Me.txtFirstName.BackColor = System.Drawing.Color.Bisque
        Me.txtFirstName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KPUBindingSource, "IM", True))
        Me.txtFirstName.ForeColor = System.Drawing.Color.Maroon
        Me.txtFirstName.Location = New System.Drawing.Point(302, 25)
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.ReadOnly = True
        Me.txtFirstName.Size = New System.Drawing.Size(130, 20)
        Me.txtFirstName.TabIndex = 142
        Me.txtFirstName.TabStop = False
        '
        'cmbType
        '
        Me.cmbType.BackColor = System.Drawing.Color.Bisque
        Me.cmbType.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KPUBindingSource, "PASSWD", True))
        Me.cmbType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbType.ForeColor = System.Drawing.Color.Maroon
        Me.cmbType.FormattingEnabled = True
        Me.cmbType.Location = New System.Drawing.Point(576, 26)
        Me.cmbType.Name = "cmbType"
        Me.cmbType.Size = New System.Drawing.Size(225, 21)
        Me.cmbType.TabIndex = 329
        Me.cmbType.TabStop = False
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.SystemColors.Control
        Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label62.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label62.Location = New System.Drawing.Point(439, 30)
        Me.Label62.Name = "Label62"
        Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label62.Size = New System.Drawing.Size(134, 13)
        Me.Label62.TabIndex = 331
        Me.Label62.Text = "* Тип источника резюме:"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.txtNamekr)
        Me.GroupBox5.Controls.Add(Me.txtNamePol)
        Me.GroupBox5.Controls.Add(Me.Label63)
        Me.GroupBox5.Controls.Add(Me.Label64)
        Me.GroupBox5.Location = New System.Drawing.Point(44, 47)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(771, 80)
        Me.GroupBox5.TabIndex = 330
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Частное агентство или газета"
        '
        'txtNamekr
        '
        Me.txtNamekr.AcceptsReturn = True
        Me.txtNamekr.BackColor = System.Drawing.Color.Bisque
        Me.txtNamekr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNamekr.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KPUBindingSource, "namekr", True))
        Me.txtNamekr.ForeColor = System.Drawing.Color.Maroon
        Me.txtNamekr.Location = New System.Drawing.Point(136, 44)
        Me.txtNamekr.MaxLength = 50
        Me.txtNamekr.Name = "txtNamekr"
        Me.txtNamekr.ReadOnly = True
        Me.txtNamekr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNamekr.Size = New System.Drawing.Size(622, 20)
        Me.txtNamekr.TabIndex = 1
        Me.txtNamekr.TabStop = False
        '
        'txtNamePol
        '
        Me.txtNamePol.AcceptsReturn = True
        Me.txtNamePol.BackColor = System.Drawing.Color.Bisque
        Me.txtNamePol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNamePol.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KPUBindingSource, "namepol", True))
        Me.txtNamePol.ForeColor = System.Drawing.Color.Maroon
        Me.txtNamePol.Location = New System.Drawing.Point(136, 19)
        Me.txtNamePol.MaxLength = 50
        Me.txtNamePol.Name = "txtNamePol"
        Me.txtNamePol.ReadOnly = True
        Me.txtNamePol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNamePol.Size = New System.Drawing.Size(622, 20)
        Me.txtNamePol.TabIndex = 0
        Me.txtNamePol.TabStop = False
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.SystemColors.Control
        Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label63.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label63.Location = New System.Drawing.Point(6, 22)
        Me.Label63.Name = "Label63"
        Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label63.Size = New System.Drawing.Size(125, 13)
        Me.Label63.TabIndex = 324
        Me.Label63.Text = "Полное наименование:"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.SystemColors.Control
        Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label64.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label64.Location = New System.Drawing.Point(4, 46)
        Me.Label64.Name = "Label64"
        Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label64.Size = New System.Drawing.Size(129, 13)
        Me.Label64.TabIndex = 326
        Me.Label64.Text = "Краткое наименование:"
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.cmbAutoRegion)
        Me.TabPage1.Controls.Add(Me.Label59)
        Me.TabPage1.Controls.Add(Me.lblObl)
        Me.TabPage1.Controls.Add(Me.Label55)
        Me.TabPage1.Controls.Add(Me.cmbRegion)
        Me.TabPage1.Controls.Add(Me.txtURL)
        Me.TabPage1.Controls.Add(Me._Label18_1)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.TextBox8)
        Me.TabPage1.Controls.Add(Me.Label39)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(877, 407)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "3.Служебная информация"
        '
        'cmbAutoRegion
        '
        Me.cmbAutoRegion.BackColor = System.Drawing.Color.Bisque
        Me.cmbAutoRegion.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KPUBindingSource, "REGION", True))
        Me.cmbAutoRegion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbAutoRegion.ForeColor = System.Drawing.Color.Maroon
        Me.cmbAutoRegion.FormattingEnabled = True
        Me.cmbAutoRegion.Location = New System.Drawing.Point(368, 329)
        Me.cmbAutoRegion.Name = "cmbAutoRegion"
        Me.cmbAutoRegion.Size = New System.Drawing.Size(395, 21)
        Me.cmbAutoRegion.TabIndex = 320
        Me.cmbAutoRegion.TabStop = False
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.SystemColors.Control
        Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label59.Location = New System.Drawing.Point(19, 332)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(346, 13)
        Me.Label59.TabIndex = 321
        Me.Label59.Text = "Регион, предоставивший информацию в автоматическом режиме:"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblObl
        '
        Me.lblObl.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblObl.Location = New System.Drawing.Point(591, 22)
        Me.lblObl.Margin = New System.Windows.Forms.Padding(3)
        Me.lblObl.Name = "lblObl"
        Me.lblObl.Size = New System.Drawing.Size(274, 21)
        Me.lblObl.TabIndex = 142
        Me.lblObl.Text = "Область"
        '
        'Label55
        '
        Me.Label55.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.SystemColors.Control
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label55.Location = New System.Drawing.Point(35, 180)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(35, 13)
        Me.Label55.TabIndex = 294
        Me.Label55.Text = "URL :"
        '
        'cmbRegion
        '
        Me.cmbRegion.BackColor = System.Drawing.Color.Bisque
        Me.cmbRegion.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KPUBindingSource, "GOROD", True))
        Me.cmbRegion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbRegion.ForeColor = System.Drawing.Color.Maroon
        Me.cmbRegion.Location = New System.Drawing.Point(317, 19)
        Me.cmbRegion.Name = "cmbRegion"
        Me.cmbRegion.Size = New System.Drawing.Size(267, 21)
        Me.cmbRegion.TabIndex = 136
        Me.cmbRegion.TabStop = False
        Me.cmbRegion.Tag = "'$04'"
        '
        'txtURL
        '
        Me.txtURL.AcceptsReturn = True
        Me.txtURL.BackColor = System.Drawing.SystemColors.Window
        Me.txtURL.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtURL.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RESUMEBindingSource, "url", True))
        Me.txtURL.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtURL.Location = New System.Drawing.Point(22, 196)
        Me.txtURL.MaxLength = 0
        Me.txtURL.Multiline = True
        Me.txtURL.Name = "txtURL"
        Me.txtURL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtURL.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtURL.Size = New System.Drawing.Size(850, 101)
        Me.txtURL.TabIndex = 0
        '
        '_Label18_1
        '
        Me._Label18_1.AutoSize = True
        Me._Label18_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label18_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label18_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label18_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me._Label18_1.Location = New System.Drawing.Point(264, 22)
        Me._Label18_1.Name = "_Label18_1"
        Me._Label18_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label18_1.Size = New System.Drawing.Size(46, 13)
        Me._Label18_1.TabIndex = 141
        Me._Label18_1.Text = "Регион:"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox4.Controls.Add(Me.Label61)
        Me.GroupBox4.Controls.Add(Me.Label60)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.Label47)
        Me.GroupBox4.Controls.Add(Me.Label40)
        Me.GroupBox4.Controls.Add(Me.Label41)
        Me.GroupBox4.Controls.Add(Me.Label42)
        Me.GroupBox4.Controls.Add(Me.Label43)
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(22, 63)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox4.Size = New System.Drawing.Size(850, 101)
        Me.GroupBox4.TabIndex = 292
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Последние изменения"
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.SystemColors.Control
        Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label61.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RESUMEBindingSource, "show_count", True))
        Me.Label61.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label61.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label61.Location = New System.Drawing.Point(671, 52)
        Me.Label61.Name = "Label61"
        Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label61.Size = New System.Drawing.Size(70, 19)
        Me.Label61.TabIndex = 101
        Me.Label61.Text = "show_count"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.SystemColors.Control
        Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label60.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label60.Location = New System.Drawing.Point(440, 58)
        Me.Label60.Name = "Label60"
        Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(133, 13)
        Me.Label60.TabIndex = 100
        Me.Label60.Text = "Количество просмотров:"
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.SystemColors.Control
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RESUMEBindingSource, "DATEIZ", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "G"))
        Me.Label46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label46.Location = New System.Drawing.Point(264, 27)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(70, 19)
        Me.Label46.TabIndex = 98
        Me.Label46.Text = "dateis"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.SystemColors.Control
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label47.Location = New System.Drawing.Point(36, 27)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(137, 13)
        Me.Label47.TabIndex = 99
        Me.Label47.Text = "Дата изменения  записи:"
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.SystemColors.Control
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RESUMEBindingSource, "uid", True))
        Me.Label40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label40.Location = New System.Drawing.Point(671, 28)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(70, 19)
        Me.Label40.TabIndex = 1
        Me.Label40.Text = "uid"
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.SystemColors.Control
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RESUMEBindingSource, "DATEEND", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "G"))
        Me.Label41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label41.Location = New System.Drawing.Point(264, 58)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(70, 19)
        Me.Label41.TabIndex = 65
        Me.Label41.Text = "dateend"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.SystemColors.Control
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label42.Location = New System.Drawing.Point(440, 27)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(193, 13)
        Me.Label42.TabIndex = 97
        Me.Label42.Text = "Код абонента, изменившего запись:"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.SystemColors.Control
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label43.Location = New System.Drawing.Point(35, 58)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(193, 13)
        Me.Label43.TabIndex = 66
        Me.Label43.Text = "Дата окончания срока размещения:"
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.Bisque
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RESUMEBindingSource, "CODREG", True))
        Me.TextBox8.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox8.Location = New System.Drawing.Point(176, 19)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(74, 20)
        Me.TextBox8.TabIndex = 289
        Me.TextBox8.TabStop = False
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.SystemColors.Control
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label39.Location = New System.Drawing.Point(43, 22)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(127, 13)
        Me.Label39.TabIndex = 288
        Me.Label39.Text = "Код источника резюме:"
        '
        'picButtons
        '
        Me.picButtons.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.picButtons.BackColor = System.Drawing.SystemColors.Control
        Me.picButtons.Controls.Add(Me.cmdClose)
        Me.picButtons.Controls.Add(Me.cmdPrint)
        Me.picButtons.Controls.Add(Me.cmdDelete)
        Me.picButtons.Controls.Add(Me.cmdAdd)
        Me.picButtons.Controls.Add(Me.cmdSave)
        Me.picButtons.Cursor = System.Windows.Forms.Cursors.Default
        Me.picButtons.ForeColor = System.Drawing.SystemColors.WindowText
        Me.picButtons.Location = New System.Drawing.Point(4, 469)
        Me.picButtons.Name = "picButtons"
        Me.picButtons.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picButtons.Size = New System.Drawing.Size(896, 34)
        Me.picButtons.TabIndex = 1
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClose.ForeColor = System.Drawing.Color.Red
        Me.cmdClose.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdClose.Location = New System.Drawing.Point(791, 2)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClose.Size = New System.Drawing.Size(81, 30)
        Me.cmdClose.TabIndex = 4
        Me.cmdClose.Text = "Выход"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'cmdPrint
        '
        Me.cmdPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdPrint.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPrint.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPrint.Location = New System.Drawing.Point(379, 2)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPrint.Size = New System.Drawing.Size(106, 30)
        Me.cmdPrint.TabIndex = 2
        Me.cmdPrint.Text = "Печать"
        Me.cmdPrint.UseVisualStyleBackColor = False
        Me.cmdPrint.Visible = False
        '
        'cmdDelete
        '
        Me.cmdDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdDelete.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDelete.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDelete.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDelete.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdDelete.Location = New System.Drawing.Point(70, 2)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDelete.Size = New System.Drawing.Size(68, 30)
        Me.cmdDelete.TabIndex = 1
        Me.cmdDelete.TabStop = False
        Me.cmdDelete.Text = "Удалить"
        Me.cmdDelete.UseVisualStyleBackColor = False
        '
        'cmdAdd
        '
        Me.cmdAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdAdd.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAdd.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAdd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAdd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdAdd.Location = New System.Drawing.Point(2, 2)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAdd.Size = New System.Drawing.Size(68, 30)
        Me.cmdAdd.TabIndex = 0
        Me.cmdAdd.Text = "Добавить"
        Me.cmdAdd.UseVisualStyleBackColor = False
        '
        'cmdSave
        '
        Me.cmdSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdSave.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSave.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdSave.Location = New System.Drawing.Point(710, 2)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSave.Size = New System.Drawing.Size(81, 30)
        Me.cmdSave.TabIndex = 3
        Me.cmdSave.Text = "Сохранить"
        Me.cmdSave.UseVisualStyleBackColor = False
        '
        'txtCODV
        '
        Me.txtCODV.BackColor = System.Drawing.Color.Bisque
        Me.txtCODV.ForeColor = System.Drawing.Color.Maroon
        Me.txtCODV.Location = New System.Drawing.Point(516, 16)
        Me.txtCODV.Name = "txtCODV"
        Me.txtCODV.ReadOnly = True
        Me.txtCODV.Size = New System.Drawing.Size(74, 20)
        Me.txtCODV.TabIndex = 287
        Me.txtCODV.TabStop = False
        Me.txtCODV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(418, 19)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(77, 13)
        Me.Label37.TabIndex = 286
        Me.Label37.Text = "Код вакансии"
        '
        'txtCODKDP
        '
        Me.txtCODKDP.BackColor = System.Drawing.Color.Bisque
        Me.txtCODKDP.ForeColor = System.Drawing.Color.Maroon
        Me.txtCODKDP.Location = New System.Drawing.Point(153, 19)
        Me.txtCODKDP.Name = "txtCODKDP"
        Me.txtCODKDP.ReadOnly = True
        Me.txtCODKDP.Size = New System.Drawing.Size(74, 20)
        Me.txtCODKDP.TabIndex = 285
        Me.txtCODKDP.TabStop = False
        Me.txtCODKDP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label38.Location = New System.Drawing.Point(51, 23)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(97, 13)
        Me.Label38.TabIndex = 284
        Me.Label38.Text = "Код предприятия:"
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.SystemColors.Control
        Me.Frame5.Controls.Add(Me.lblCODAB)
        Me.Frame5.Controls.Add(Me.Label12)
        Me.Frame5.Controls.Add(Me._Label37_2)
        Me.Frame5.Controls.Add(Me.Label14)
        Me.Frame5.Controls.Add(Me.lblDateIz)
        Me.Frame5.Controls.Add(Me._Label37_0)
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(54, 106)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(464, 106)
        Me.Frame5.TabIndex = 2
        Me.Frame5.TabStop = False
        Me.Frame5.Text = "Последние изменения"
        '
        'lblCODAB
        '
        Me.lblCODAB.BackColor = System.Drawing.SystemColors.Control
        Me.lblCODAB.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCODAB.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblCODAB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCODAB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblCODAB.Location = New System.Drawing.Point(268, 79)
        Me.lblCODAB.Name = "lblCODAB"
        Me.lblCODAB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCODAB.Size = New System.Drawing.Size(127, 19)
        Me.lblCODAB.TabIndex = 1
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(268, 57)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(127, 19)
        Me.Label12.TabIndex = 65
        Me.Label12.Text = "date_end"
        '
        '_Label37_2
        '
        Me._Label37_2.AutoSize = True
        Me._Label37_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label37_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label37_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label37_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me._Label37_2.Location = New System.Drawing.Point(36, 80)
        Me._Label37_2.Name = "_Label37_2"
        Me._Label37_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label37_2.Size = New System.Drawing.Size(193, 13)
        Me._Label37_2.TabIndex = 97
        Me._Label37_2.Text = "Код абонента, изменившего запись:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(36, 56)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(193, 13)
        Me.Label14.TabIndex = 66
        Me.Label14.Text = "Дата окончания срока размещения:"
        '
        'lblDateIz
        '
        Me.lblDateIz.BackColor = System.Drawing.SystemColors.Control
        Me.lblDateIz.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDateIz.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblDateIz.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDateIz.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDateIz.Location = New System.Drawing.Point(268, 30)
        Me.lblDateIz.Name = "lblDateIz"
        Me.lblDateIz.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDateIz.Size = New System.Drawing.Size(127, 19)
        Me.lblDateIz.TabIndex = 0
        Me.lblDateIz.Text = "date_add"
        '
        '_Label37_0
        '
        Me._Label37_0.AutoSize = True
        Me._Label37_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label37_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label37_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label37_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me._Label37_0.Location = New System.Drawing.Point(35, 29)
        Me._Label37_0.Name = "_Label37_0"
        Me._Label37_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label37_0.Size = New System.Drawing.Size(193, 13)
        Me._Label37_0.TabIndex = 64
        Me._Label37_0.Text = "Дата создания/ изменения  записи:"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Bisque
        Me.TextBox1.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox1.Location = New System.Drawing.Point(516, 16)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(74, 20)
        Me.TextBox1.TabIndex = 287
        Me.TextBox1.TabStop = False
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(418, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(77, 13)
        Me.Label3.TabIndex = 286
        Me.Label3.Text = "Код вакансии"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.Bisque
        Me.TextBox2.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox2.Location = New System.Drawing.Point(153, 19)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(74, 20)
        Me.TextBox2.TabIndex = 285
        Me.TextBox2.TabStop = False
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(51, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(97, 13)
        Me.Label4.TabIndex = 284
        Me.Label4.Text = "Код предприятия:"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(54, 106)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(464, 106)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Последние изменения"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(268, 79)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(127, 19)
        Me.Label5.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(268, 57)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(127, 19)
        Me.Label7.TabIndex = 65
        Me.Label7.Text = "date_end"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(36, 80)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(193, 13)
        Me.Label8.TabIndex = 97
        Me.Label8.Text = "Код абонента, изменившего запись:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(36, 56)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(193, 13)
        Me.Label9.TabIndex = 66
        Me.Label9.Text = "Дата окончания срока размещения:"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(268, 30)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(127, 19)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "date_add"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(35, 29)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(193, 13)
        Me.Label11.TabIndex = 64
        Me.Label11.Text = "Дата создания/ изменения  записи:"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.Bisque
        Me.TextBox3.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox3.Location = New System.Drawing.Point(516, 16)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(74, 20)
        Me.TextBox3.TabIndex = 287
        Me.TextBox3.TabStop = False
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(418, 19)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(77, 13)
        Me.Label13.TabIndex = 286
        Me.Label13.Text = "Код вакансии"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.Bisque
        Me.TextBox4.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox4.Location = New System.Drawing.Point(153, 19)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(74, 20)
        Me.TextBox4.TabIndex = 285
        Me.TextBox4.TabStop = False
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(51, 23)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(97, 13)
        Me.Label15.TabIndex = 284
        Me.Label15.Text = "Код предприятия:"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(54, 106)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(464, 106)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Последние изменения"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(268, 79)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(127, 19)
        Me.Label16.TabIndex = 1
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(268, 57)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(127, 19)
        Me.Label18.TabIndex = 65
        Me.Label18.Text = "date_end"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(36, 80)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(193, 13)
        Me.Label20.TabIndex = 97
        Me.Label20.Text = "Код абонента, изменившего запись:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(36, 56)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(193, 13)
        Me.Label21.TabIndex = 66
        Me.Label21.Text = "Дата окончания срока размещения:"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(268, 30)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(127, 19)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "date_add"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(35, 29)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(193, 13)
        Me.Label25.TabIndex = 64
        Me.Label25.Text = "Дата создания/ изменения  записи:"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.Bisque
        Me.TextBox5.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox5.Location = New System.Drawing.Point(516, 16)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(74, 20)
        Me.TextBox5.TabIndex = 287
        Me.TextBox5.TabStop = False
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(418, 19)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(77, 13)
        Me.Label27.TabIndex = 286
        Me.Label27.Text = "Код вакансии"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.Bisque
        Me.TextBox6.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox6.Location = New System.Drawing.Point(153, 19)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(74, 20)
        Me.TextBox6.TabIndex = 285
        Me.TextBox6.TabStop = False
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(51, 23)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(97, 13)
        Me.Label28.TabIndex = 284
        Me.Label28.Text = "Код предприятия:"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(54, 106)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(464, 106)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Последние изменения"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(268, 79)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(127, 19)
        Me.Label29.TabIndex = 1
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(268, 57)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(127, 19)
        Me.Label30.TabIndex = 65
        Me.Label30.Text = "date_end"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(36, 80)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(193, 13)
        Me.Label31.TabIndex = 97
        Me.Label31.Text = "Код абонента, изменившего запись:"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(36, 56)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(193, 13)
        Me.Label32.TabIndex = 66
        Me.Label32.Text = "Дата окончания срока размещения:"
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(268, 30)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(127, 19)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "date_add"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(35, 29)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(193, 13)
        Me.Label35.TabIndex = 64
        Me.Label35.Text = "Дата создания/ изменения  записи:"
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label56.Location = New System.Drawing.Point(41, 6)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(208, 21)
        Me.Label56.TabIndex = 139
        Me.Label56.Text = "Желаемая профессия :"
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.Bisque
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RESUMEBindingSource, "NPP", True))
        Me.TextBox7.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox7.Location = New System.Drawing.Point(808, 8)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(74, 20)
        Me.TextBox7.TabIndex = 293
        Me.TextBox7.TabStop = False
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label36.Location = New System.Drawing.Point(710, 11)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(72, 13)
        Me.Label36.TabIndex = 292
        Me.Label36.Text = "Код резюме:"
        '
        'Label44
        '
        Me.Label44.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KPUBindingSource, "FAM", True))
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label44.Location = New System.Drawing.Point(415, 11)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(289, 18)
        Me.Label44.TabIndex = 294
        '
        'frmResume
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(897, 525)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.picButtons)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Name = "frmResume"
        Me.Text = "Желаемая профессия"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.RESUMEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_RESUME, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.SSTab1.ResumeLayout(False)
        Me.SSTab1.PerformLayout()
        Me.GrBoxSpec.ResumeLayout(False)
        Me.GrBoxSpec.PerformLayout()
        CType(Me.KPUBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.picButtons.ResumeLayout(False)
        Me.Frame5.ResumeLayout(False)
        Me.Frame5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
