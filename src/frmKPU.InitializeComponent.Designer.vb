Partial Class frmKPU
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle
        Dim NPPLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKPU))
        DataGridViewCellStyle4 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle5 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle6 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle7 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle8 = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.chkNoVisible = New System.Windows.Forms.CheckBox()
        Me.chkYarmarka = New System.Windows.Forms.CheckBox()
        Me._Label2_5 = New System.Windows.Forms.Label()
        Me._Label2_2 = New System.Windows.Forms.Label()
        Me.cmbATE = New System.Windows.Forms.ComboBox()
        Me.txtRNN = New System.Windows.Forms.TextBox()
        Me._Label18_0 = New System.Windows.Forms.Label()
        Me.txtDateClose = New System.Windows.Forms.MaskedTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtVsego = New System.Windows.Forms.TextBox()
        Me.txtDateOpen = New System.Windows.Forms.MaskedTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cmbCat_UZ = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cmbCategory = New System.Windows.Forms.ComboBox()
        Me._Label2_6 = New System.Windows.Forms.Label()
        Me.txtCODKDP = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me._Frame1_0 = New System.Windows.Forms.GroupBox()
        Me.txtPOU = New System.Windows.Forms.TextBox()
        Me.btnGetVed = New System.Windows.Forms.Button()
        Me._Label2_4 = New System.Windows.Forms.Label()
        Me.txtNameShort = New System.Windows.Forms.TextBox()
        Me.txtNameFull = New System.Windows.Forms.TextBox()
        Me._Label2_1 = New System.Windows.Forms.Label()
        Me._Label2_0 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.cmbRegion = New System.Windows.Forms.ComboBox()
        Me.KARTKPUBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_KPU = New PelreTec.DalreTroService.WDS_TORTEDEX()
        Me.lblRegion = New System.Windows.Forms.Label()
        Me.cmbType = New System.Windows.Forms.ComboBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtDescript = New System.Windows.Forms.TextBox()
        Me.lblDescript = New System.Windows.Forms.Label()
        Me.grpFullShortName = New System.Windows.Forms.GroupBox()
        Me.txtNamekr = New System.Windows.Forms.TextBox()
        Me.txtNamePol = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.grpContact = New System.Windows.Forms.GroupBox()
        Me.lblWarning = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtAvatar = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.txtAdrwww = New System.Windows.Forms.TextBox()
        Me.lblObl = New System.Windows.Forms.Label()
        Me.cmbGorod = New System.Windows.Forms.ComboBox()
        Me.txtLastName = New System.Windows.Forms.TextBox()
        Me.lblGorod = New System.Windows.Forms.Label()
        Me.cmbSex = New System.Windows.Forms.ComboBox()
        Me.txtMail = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtICQ = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtFirstName = New System.Windows.Forms.TextBox()
        Me.txtAgent = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.chkSexVozr = New System.Windows.Forms.CheckBox()
        Me.txtSkype = New System.Windows.Forms.TextBox()
        Me.txtAdres = New System.Windows.Forms.TextBox()
        Me.txtPatronomicName = New System.Windows.Forms.TextBox()
        Me.txtPhone = New System.Windows.Forms.TextBox()
        Me.txtDateOfBirth = New System.Windows.Forms.MaskedTextBox()
        Me.txtMobil = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtFax = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmbCODUROBR = New System.Windows.Forms.ComboBox()
        Me.txtdeKVAL = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtdeSPEC = New System.Windows.Forms.TextBox()
        Me.cmdSpec = New System.Windows.Forms.Button()
        Me.txtSUBSP = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtNAME_KVAL = New System.Windows.Forms.TextBox()
        Me.txtDok = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.gdJAZ = New System.Windows.Forms.DataGridView()
        Me.cmbLANG = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.cmbVLJAZ = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.JAZBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.cmbSex2 = New System.Windows.Forms.ComboBox()
        Me.lblSex2 = New System.Windows.Forms.Label()
        Me.lblDateOfBirth2 = New System.Windows.Forms.Label()
        Me.chkSexVozr2 = New System.Windows.Forms.CheckBox()
        Me.txtDateOfBirth2 = New System.Windows.Forms.MaskedTextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtTrud = New System.Windows.Forms.TextBox()
        Me.txtPrivate = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cmbGragdan = New System.Windows.Forms.ComboBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cmdProfAdd = New System.Windows.Forms.Button()
        Me.cmdProfDel = New System.Windows.Forms.Button()
        Me.RESUMEBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.RESUMEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.gdPROF = New System.Windows.Forms.DataGridView()
        Me.btnPROF_NAME = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.UTPROFDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmbGraf = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.cmbPostojan = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.txtMinZarp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtStaglet = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtStagMes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtKolRes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DATEBEGDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmbprod_hran = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.cmdRefresh = New System.Windows.Forms.Button()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ARCHIV_RESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnUnSel_ALL = New System.Windows.Forms.Button()
        Me.btnSel_All = New System.Windows.Forms.Button()
        Me.btnRestArch = New System.Windows.Forms.Button()
        Me.grdArch = New System.Windows.Forms.DataGridView()
        Me.chkFL_SEL = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.txtPROF_NAME_arc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UTPROFDataGridViewTextBoxColumn_arc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmbGraf_arc = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.cmbPostojan_arc = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.txtMinZarp_arc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtStaglet_arc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtStagMes_arc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtKolRes_arc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DATEBEGDataGridViewTextBoxColumn_arc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmbprod_hran_arc = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.NPP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.cmbAutoRegion = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txturl = New System.Windows.Forms.TextBox()
        Me.Frame5 = New System.Windows.Forms.GroupBox()
        Me.lblCODAB = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me._Label37_2 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.chkUnvisible = New System.Windows.Forms.CheckBox()
        Me.txtDATEBEG = New System.Windows.Forms.MaskedTextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.cmdAdd = New System.Windows.Forms.Button()
        Me.cmdDelete = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.BindingNavigator_KPU = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.lblMainCaption = New System.Windows.Forms.Label()
        Me.btnRESUME = New System.Windows.Forms.Button()
        Me.NPPTextBox = New System.Windows.Forms.TextBox()
        Me.lblNameInfo = New System.Windows.Forms.Label()
        NPPLabel = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me._Frame1_0.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.KARTKPUBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_KPU, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFullShortName.SuspendLayout()
        Me.grpContact.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.gdJAZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JAZBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.RESUMEBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RESUMEBindingNavigator.SuspendLayout()
        CType(Me.RESUMEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gdPROF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.ARCHIV_RESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdArch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.Frame5.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator_KPU, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator_KPU.SuspendLayout()
        Me.SuspendLayout()
        '
        'NPPLabel
        '
        NPPLabel.AutoSize = True
        NPPLabel.Location = New System.Drawing.Point(749, 5)
        NPPLabel.Name = "NPPLabel"
        NPPLabel.Size = New System.Drawing.Size(65, 13)
        NPPLabel.TabIndex = 14
        NPPLabel.Text = "Код записи"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.chkNoVisible)
        Me.GroupBox1.Controls.Add(Me.chkYarmarka)
        Me.GroupBox1.Controls.Add(Me._Label2_5)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 158)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(671, 134)
        Me.GroupBox1.TabIndex = 281
        Me.GroupBox1.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(50, 100)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(144, 13)
        Me.Label21.TabIndex = 149
        Me.Label21.Text = "Не показывать на портале"
        '
        'chkNoVisible
        '
        Me.chkNoVisible.AutoSize = True
        Me.chkNoVisible.BackColor = System.Drawing.SystemColors.Window
        Me.chkNoVisible.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkNoVisible.Location = New System.Drawing.Point(32, 99)
        Me.chkNoVisible.Name = "chkNoVisible"
        Me.chkNoVisible.Size = New System.Drawing.Size(15, 14)
        Me.chkNoVisible.TabIndex = 120
        Me.chkNoVisible.UseVisualStyleBackColor = False
        '
        'chkYarmarka
        '
        Me.chkYarmarka.AutoSize = True
        Me.chkYarmarka.BackColor = System.Drawing.SystemColors.Control
        Me.chkYarmarka.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkYarmarka.Location = New System.Drawing.Point(32, 65)
        Me.chkYarmarka.Name = "chkYarmarka"
        Me.chkYarmarka.Size = New System.Drawing.Size(185, 17)
        Me.chkYarmarka.TabIndex = 119
        Me.chkYarmarka.Text = "Участвует в ярмарке вакансий"
        Me.chkYarmarka.UseVisualStyleBackColor = False
        '
        '_Label2_5
        '
        Me._Label2_5.AutoSize = True
        Me._Label2_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me._Label2_5.Location = New System.Drawing.Point(23, 31)
        Me._Label2_5.Name = "_Label2_5"
        Me._Label2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_5.Size = New System.Drawing.Size(104, 13)
        Me._Label2_5.TabIndex = 118
        Me._Label2_5.Text = "* Тип предприятия:"
        Me._Label2_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label2_2
        '
        Me._Label2_2.AutoSize = True
        Me._Label2_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me._Label2_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me._Label2_2.Location = New System.Drawing.Point(548, 358)
        Me._Label2_2.Name = "_Label2_2"
        Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_2.Size = New System.Drawing.Size(65, 13)
        Me._Label2_2.TabIndex = 121
        Me._Label2_2.Text = "РНН (БИН):"
        Me._Label2_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Label2_2.Visible = False
        '
        'cmbATE
        '
        Me.cmbATE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbATE.FormattingEnabled = True
        Me.cmbATE.Location = New System.Drawing.Point(636, 400)
        Me.cmbATE.Name = "cmbATE"
        Me.cmbATE.Size = New System.Drawing.Size(139, 21)
        Me.cmbATE.TabIndex = 147
        Me.cmbATE.Visible = False
        '
        'txtRNN
        '
        Me.txtRNN.AcceptsReturn = True
        Me.txtRNN.BackColor = System.Drawing.SystemColors.Window
        Me.txtRNN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRNN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRNN.Location = New System.Drawing.Point(629, 355)
        Me.txtRNN.MaxLength = 12
        Me.txtRNN.Name = "txtRNN"
        Me.txtRNN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRNN.Size = New System.Drawing.Size(128, 20)
        Me.txtRNN.TabIndex = 2
        Me.txtRNN.Visible = False
        '
        '_Label18_0
        '
        Me._Label18_0.AutoSize = True
        Me._Label18_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label18_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label18_0.ForeColor = System.Drawing.SystemColors.ControlDark
        Me._Label18_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me._Label18_0.Location = New System.Drawing.Point(515, 403)
        Me._Label18_0.Name = "_Label18_0"
        Me._Label18_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label18_0.Size = New System.Drawing.Size(115, 13)
        Me._Label18_0.TabIndex = 146
        Me._Label18_0.Text = "* ATE расположения:"
        Me._Label18_0.Visible = False
        '
        'txtDateClose
        '
        Me.txtDateClose.Location = New System.Drawing.Point(662, 375)
        Me.txtDateClose.Mask = "00.00.0000"
        Me.txtDateClose.Name = "txtDateClose"
        Me.txtDateClose.Size = New System.Drawing.Size(83, 20)
        Me.txtDateClose.TabIndex = 1
        Me.txtDateClose.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(526, 378)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(109, 13)
        Me.Label14.TabIndex = 76
        Me.Label14.Text = "Закрытие карточки:"
        Me.Label14.Visible = False
        '
        'txtVsego
        '
        Me.txtVsego.AcceptsReturn = True
        Me.txtVsego.BackColor = System.Drawing.SystemColors.Window
        Me.txtVsego.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtVsego.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVsego.Location = New System.Drawing.Point(177, 298)
        Me.txtVsego.MaxLength = 9
        Me.txtVsego.Name = "txtVsego"
        Me.txtVsego.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtVsego.Size = New System.Drawing.Size(79, 20)
        Me.txtVsego.TabIndex = 279
        Me.txtVsego.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDateOpen
        '
        Me.txtDateOpen.Location = New System.Drawing.Point(176, 328)
        Me.txtDateOpen.Mask = "00.00.0000"
        Me.txtDateOpen.Name = "txtDateOpen"
        Me.txtDateOpen.Size = New System.Drawing.Size(79, 20)
        Me.txtDateOpen.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(22, 301)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(150, 13)
        Me.Label4.TabIndex = 280
        Me.Label4.Text = "* Численность работающих:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(26, 331)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(143, 13)
        Me.Label13.TabIndex = 75
        Me.Label13.Text = "* Дата открытия карточки:"
        '
        'cmbCat_UZ
        '
        Me.cmbCat_UZ.FormattingEnabled = True
        Me.cmbCat_UZ.Location = New System.Drawing.Point(198, 400)
        Me.cmbCat_UZ.Name = "cmbCat_UZ"
        Me.cmbCat_UZ.Size = New System.Drawing.Size(311, 21)
        Me.cmbCat_UZ.TabIndex = 277
        Me.cmbCat_UZ.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(24, 403)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(168, 13)
        Me.Label10.TabIndex = 278
        Me.Label10.Text = "Категория учебного заведения:"
        Me.Label10.Visible = False
        '
        'cmbCategory
        '
        Me.cmbCategory.FormattingEnabled = True
        Me.cmbCategory.Location = New System.Drawing.Point(198, 372)
        Me.cmbCategory.Name = "cmbCategory"
        Me.cmbCategory.Size = New System.Drawing.Size(311, 21)
        Me.cmbCategory.TabIndex = 275
        Me.cmbCategory.Visible = False
        '
        '_Label2_6
        '
        Me._Label2_6.AutoSize = True
        Me._Label2_6.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_6.ForeColor = System.Drawing.SystemColors.ControlDark
        Me._Label2_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me._Label2_6.Location = New System.Drawing.Point(62, 375)
        Me._Label2_6.Name = "_Label2_6"
        Me._Label2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_6.Size = New System.Drawing.Size(131, 13)
        Me._Label2_6.TabIndex = 276
        Me._Label2_6.Text = "Категория предприятия:"
        Me._Label2_6.Visible = False
        '
        'txtCODKDP
        '
        Me.txtCODKDP.BackColor = System.Drawing.Color.Bisque
        Me.txtCODKDP.ForeColor = System.Drawing.Color.Maroon
        Me.txtCODKDP.Location = New System.Drawing.Point(556, 7)
        Me.txtCODKDP.Name = "txtCODKDP"
        Me.txtCODKDP.ReadOnly = True
        Me.txtCODKDP.Size = New System.Drawing.Size(74, 20)
        Me.txtCODKDP.TabIndex = 273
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
        Me.Label38.Location = New System.Drawing.Point(453, 11)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(97, 13)
        Me.Label38.TabIndex = 272
        Me.Label38.Text = "Код предприятия:"
        '
        '_Frame1_0
        '
        Me._Frame1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Frame1_0.Controls.Add(Me.txtPOU)
        Me._Frame1_0.Controls.Add(Me.btnGetVed)
        Me._Frame1_0.Controls.Add(Me._Label2_4)
        Me._Frame1_0.Controls.Add(Me.txtNameShort)
        Me._Frame1_0.Controls.Add(Me.txtNameFull)
        Me._Frame1_0.Controls.Add(Me._Label2_1)
        Me._Frame1_0.Controls.Add(Me._Label2_0)
        Me._Frame1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Frame1_0.Location = New System.Drawing.Point(7, 37)
        Me._Frame1_0.Name = "_Frame1_0"
        Me._Frame1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame1_0.Size = New System.Drawing.Size(671, 115)
        Me._Frame1_0.TabIndex = 0
        Me._Frame1_0.TabStop = False
        Me._Frame1_0.Text = "Наименование предприятия (учреждения)"
        '
        'txtPOU
        '
        Me.txtPOU.BackColor = System.Drawing.Color.Bisque
        Me.txtPOU.ForeColor = System.Drawing.Color.Maroon
        Me.txtPOU.Location = New System.Drawing.Point(123, 82)
        Me.txtPOU.Name = "txtPOU"
        Me.txtPOU.ReadOnly = True
        Me.txtPOU.Size = New System.Drawing.Size(496, 20)
        Me.txtPOU.TabIndex = 282
        Me.txtPOU.TabStop = False
        '
        'btnGetVed
        '
        Me.btnGetVed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnGetVed.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnGetVed.Location = New System.Drawing.Point(622, 81)
        Me.btnGetVed.Name = "btnGetVed"
        Me.btnGetVed.Size = New System.Drawing.Size(27, 20)
        Me.btnGetVed.TabIndex = 148
        Me.btnGetVed.Text = "..."
        Me.btnGetVed.UseVisualStyleBackColor = True
        '
        '_Label2_4
        '
        Me._Label2_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me._Label2_4.Location = New System.Drawing.Point(-7, 74)
        Me._Label2_4.Name = "_Label2_4"
        Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_4.Size = New System.Drawing.Size(115, 38)
        Me._Label2_4.TabIndex = 146
        Me._Label2_4.Text = "Вид экономической   * деятельности:"
        Me._Label2_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNameShort
        '
        Me.txtNameShort.AcceptsReturn = True
        Me.txtNameShort.BackColor = System.Drawing.SystemColors.Window
        Me.txtNameShort.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNameShort.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNameShort.Location = New System.Drawing.Point(123, 47)
        Me.txtNameShort.MaxLength = 70
        Me.txtNameShort.Name = "txtNameShort"
        Me.txtNameShort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNameShort.Size = New System.Drawing.Size(496, 20)
        Me.txtNameShort.TabIndex = 1
        '
        'txtNameFull
        '
        Me.txtNameFull.AcceptsReturn = True
        Me.txtNameFull.BackColor = System.Drawing.SystemColors.Window
        Me.txtNameFull.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNameFull.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNameFull.Location = New System.Drawing.Point(123, 18)
        Me.txtNameFull.MaxLength = 150
        Me.txtNameFull.Name = "txtNameFull"
        Me.txtNameFull.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNameFull.Size = New System.Drawing.Size(496, 20)
        Me.txtNameFull.TabIndex = 0
        '
        '_Label2_1
        '
        Me._Label2_1.AutoSize = True
        Me._Label2_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me._Label2_1.Location = New System.Drawing.Point(54, 50)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(59, 13)
        Me._Label2_1.TabIndex = 104
        Me._Label2_1.Text = "* Краткое:"
        '
        '_Label2_0
        '
        Me._Label2_0.AutoSize = True
        Me._Label2_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me._Label2_0.Location = New System.Drawing.Point(54, 21)
        Me._Label2_0.Name = "_Label2_0"
        Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_0.Size = New System.Drawing.Size(55, 13)
        Me._Label2_0.TabIndex = 103
        Me._Label2_0.Text = "* Полное:"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(8, 48)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(926, 525)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.cmbRegion)
        Me.TabPage1.Controls.Add(Me.lblRegion)
        Me.TabPage1.Controls.Add(Me.cmbType)
        Me.TabPage1.Controls.Add(Me.Label35)
        Me.TabPage1.Controls.Add(Me.txtDescript)
        Me.TabPage1.Controls.Add(Me.lblDescript)
        Me.TabPage1.Controls.Add(Me.grpFullShortName)
        Me.TabPage1.Controls.Add(Me.grpContact)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(918, 499)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Контактная информация"
        '
        'cmbRegion
        '
        Me.cmbRegion.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KARTKPUBindingSource, "REGION", True))
        Me.cmbRegion.Location = New System.Drawing.Point(123, 72)
        Me.cmbRegion.Name = "cmbRegion"
        Me.cmbRegion.Size = New System.Drawing.Size(282, 21)
        Me.cmbRegion.TabIndex = 329
        Me.cmbRegion.Tag = "'$04'"
        Me.cmbRegion.Visible = False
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
        'lblRegion
        '
        Me.lblRegion.AutoSize = True
        Me.lblRegion.BackColor = System.Drawing.Color.Transparent
        Me.lblRegion.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRegion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRegion.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblRegion.Location = New System.Drawing.Point(2, 75)
        Me.lblRegion.Name = "lblRegion"
        Me.lblRegion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRegion.Size = New System.Drawing.Size(116, 13)
        Me.lblRegion.TabIndex = 330
        Me.lblRegion.Text = "* Расположение СМИ"
        Me.lblRegion.Visible = False
        '
        'cmbType
        '
        Me.cmbType.BackColor = System.Drawing.SystemColors.Window
        Me.cmbType.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KARTKPUBindingSource, "PASSWD", True))
        Me.cmbType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbType.FormattingEnabled = True
        Me.cmbType.Location = New System.Drawing.Point(677, 41)
        Me.cmbType.Name = "cmbType"
        Me.cmbType.Size = New System.Drawing.Size(209, 21)
        Me.cmbType.TabIndex = 3
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(678, 20)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(116, 13)
        Me.Label35.TabIndex = 328
        Me.Label35.Text = "* Источник сведений:"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDescript
        '
        Me.txtDescript.AcceptsReturn = True
        Me.txtDescript.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtDescript.BackColor = System.Drawing.SystemColors.Window
        Me.txtDescript.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDescript.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTKPUBindingSource, "descript", True))
        Me.txtDescript.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDescript.Location = New System.Drawing.Point(677, 101)
        Me.txtDescript.MaxLength = 0
        Me.txtDescript.Multiline = True
        Me.txtDescript.Name = "txtDescript"
        Me.txtDescript.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDescript.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescript.Size = New System.Drawing.Size(234, 388)
        Me.txtDescript.TabIndex = 4
        '
        'lblDescript
        '
        Me.lblDescript.AutoSize = True
        Me.lblDescript.BackColor = System.Drawing.Color.Transparent
        Me.lblDescript.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDescript.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDescript.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDescript.Location = New System.Drawing.Point(678, 80)
        Me.lblDescript.Name = "lblDescript"
        Me.lblDescript.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDescript.Size = New System.Drawing.Size(212, 13)
        Me.lblDescript.TabIndex = 3
        Me.lblDescript.Text = "Особые сведения агентства или газеты"
        '
        'grpFullShortName
        '
        Me.grpFullShortName.Controls.Add(Me.txtNamekr)
        Me.grpFullShortName.Controls.Add(Me.txtNamePol)
        Me.grpFullShortName.Controls.Add(Me.Label30)
        Me.grpFullShortName.Controls.Add(Me.Label31)
        Me.grpFullShortName.Location = New System.Drawing.Point(16, 1)
        Me.grpFullShortName.Name = "grpFullShortName"
        Me.grpFullShortName.Size = New System.Drawing.Size(651, 67)
        Me.grpFullShortName.TabIndex = 0
        Me.grpFullShortName.TabStop = False
        Me.grpFullShortName.Text = "Наименование ЧАЗ или СМИ"
        '
        'txtNamekr
        '
        Me.txtNamekr.AcceptsReturn = True
        Me.txtNamekr.BackColor = System.Drawing.SystemColors.Window
        Me.txtNamekr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNamekr.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTKPUBindingSource, "namekr", True))
        Me.txtNamekr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNamekr.Location = New System.Drawing.Point(107, 41)
        Me.txtNamekr.MaxLength = 50
        Me.txtNamekr.Name = "txtNamekr"
        Me.txtNamekr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNamekr.Size = New System.Drawing.Size(532, 20)
        Me.txtNamekr.TabIndex = 1
        '
        'txtNamePol
        '
        Me.txtNamePol.AcceptsReturn = True
        Me.txtNamePol.BackColor = System.Drawing.SystemColors.Window
        Me.txtNamePol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNamePol.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTKPUBindingSource, "namepol", True))
        Me.txtNamePol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNamePol.Location = New System.Drawing.Point(107, 17)
        Me.txtNamePol.MaxLength = 50
        Me.txtNamePol.Name = "txtNamePol"
        Me.txtNamePol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNamePol.Size = New System.Drawing.Size(532, 20)
        Me.txtNamePol.TabIndex = 0
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(45, 17)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(55, 13)
        Me.Label30.TabIndex = 324
        Me.Label30.Text = "*Полное :"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(36, 44)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(59, 13)
        Me.Label31.TabIndex = 326
        Me.Label31.Text = "*Краткое :"
        '
        'grpContact
        '
        Me.grpContact.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grpContact.Controls.Add(Me.lblWarning)
        Me.grpContact.Controls.Add(Me.Label36)
        Me.grpContact.Controls.Add(Me.Label29)
        Me.grpContact.Controls.Add(Me.txtAvatar)
        Me.grpContact.Controls.Add(Me.Label1)
        Me.grpContact.Controls.Add(Me.Label55)
        Me.grpContact.Controls.Add(Me.txtAdrwww)
        Me.grpContact.Controls.Add(Me.lblObl)
        Me.grpContact.Controls.Add(Me.cmbGorod)
        Me.grpContact.Controls.Add(Me.txtLastName)
        Me.grpContact.Controls.Add(Me.lblGorod)
        Me.grpContact.Controls.Add(Me.cmbSex)
        Me.grpContact.Controls.Add(Me.txtMail)
        Me.grpContact.Controls.Add(Me.Label5)
        Me.grpContact.Controls.Add(Me.Label20)
        Me.grpContact.Controls.Add(Me.Label19)
        Me.grpContact.Controls.Add(Me.Label2)
        Me.grpContact.Controls.Add(Me.Label28)
        Me.grpContact.Controls.Add(Me.txtICQ)
        Me.grpContact.Controls.Add(Me.Label17)
        Me.grpContact.Controls.Add(Me.txtFirstName)
        Me.grpContact.Controls.Add(Me.txtAgent)
        Me.grpContact.Controls.Add(Me.Label3)
        Me.grpContact.Controls.Add(Me.Label15)
        Me.grpContact.Controls.Add(Me.Label9)
        Me.grpContact.Controls.Add(Me.chkSexVozr)
        Me.grpContact.Controls.Add(Me.txtSkype)
        Me.grpContact.Controls.Add(Me.txtAdres)
        Me.grpContact.Controls.Add(Me.txtPatronomicName)
        Me.grpContact.Controls.Add(Me.txtPhone)
        Me.grpContact.Controls.Add(Me.txtDateOfBirth)
        Me.grpContact.Controls.Add(Me.txtMobil)
        Me.grpContact.Controls.Add(Me.Label18)
        Me.grpContact.Controls.Add(Me.txtFax)
        Me.grpContact.Controls.Add(Me.Label22)
        Me.grpContact.Controls.Add(Me.Label12)
        Me.grpContact.Location = New System.Drawing.Point(16, 96)
        Me.grpContact.Name = "grpContact"
        Me.grpContact.Size = New System.Drawing.Size(653, 399)
        Me.grpContact.TabIndex = 2
        Me.grpContact.TabStop = False
        Me.grpContact.Text = "Контактные сведения сискателя или агентства"
        '
        'lblWarning
        '
        Me.lblWarning.BackColor = System.Drawing.SystemColors.Control
        Me.lblWarning.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWarning.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblWarning.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWarning.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblWarning.Location = New System.Drawing.Point(402, 282)
        Me.lblWarning.Name = "lblWarning"
        Me.lblWarning.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWarning.Size = New System.Drawing.Size(237, 99)
        Me.lblWarning.TabIndex = 329
        Me.lblWarning.Text = "Внимание!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Резюме будет опубликовано " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "на портале, е" & _
            "сли имеется хотя бы одна желаемая " & _
            "профессия " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "на вкладке " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "желаемые профессии соискателя."
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label36.Location = New System.Drawing.Point(55, 371)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(46, 13)
        Me.Label36.TabIndex = 329
        Me.Label36.Text = "Аватар:"
        '
        'Label29
        '
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(15, 97)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(93, 16)
        Me.Label29.TabIndex = 326
        Me.Label29.Text = "Отчество.:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAvatar
        '
        Me.txtAvatar.AcceptsReturn = True
        Me.txtAvatar.BackColor = System.Drawing.SystemColors.Window
        Me.txtAvatar.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAvatar.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTKPUBindingSource, "avatar", True))
        Me.txtAvatar.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAvatar.Location = New System.Drawing.Point(107, 369)
        Me.txtAvatar.MaxLength = 255
        Me.txtAvatar.Name = "txtAvatar"
        Me.txtAvatar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAvatar.Size = New System.Drawing.Size(150, 20)
        Me.txtAvatar.TabIndex = 15
        '
        'Label1
        '
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(12, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 16)
        Me.Label1.TabIndex = 325
        Me.Label1.Text = "* Имя.:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label55.Location = New System.Drawing.Point(29, 275)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(76, 13)
        Me.Label55.TabIndex = 324
        Me.Label55.Text = "Адрес сайта :"
        '
        'txtAdrwww
        '
        Me.txtAdrwww.AcceptsReturn = True
        Me.txtAdrwww.BackColor = System.Drawing.SystemColors.Window
        Me.txtAdrwww.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAdrwww.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTKPUBindingSource, "adrwww", True))
        Me.txtAdrwww.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAdrwww.Location = New System.Drawing.Point(107, 271)
        Me.txtAdrwww.MaxLength = 0
        Me.txtAdrwww.Name = "txtAdrwww"
        Me.txtAdrwww.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAdrwww.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAdrwww.Size = New System.Drawing.Size(282, 20)
        Me.txtAdrwww.TabIndex = 11
        '
        'lblObl
        '
        Me.lblObl.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblObl.Location = New System.Drawing.Point(416, 20)
        Me.lblObl.Margin = New System.Windows.Forms.Padding(3)
        Me.lblObl.Name = "lblObl"
        Me.lblObl.Size = New System.Drawing.Size(231, 18)
        Me.lblObl.TabIndex = 131
        '
        'cmbGorod
        '
        Me.cmbGorod.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KARTKPUBindingSource, "GOROD", True))
        Me.cmbGorod.Location = New System.Drawing.Point(107, 20)
        Me.cmbGorod.Name = "cmbGorod"
        Me.cmbGorod.Size = New System.Drawing.Size(282, 21)
        Me.cmbGorod.TabIndex = 0
        Me.cmbGorod.Tag = "'$04'"
        '
        'txtLastName
        '
        Me.txtLastName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTKPUBindingSource, "FAM", True))
        Me.txtLastName.Location = New System.Drawing.Point(107, 47)
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Size = New System.Drawing.Size(282, 20)
        Me.txtLastName.TabIndex = 1
        '
        'lblGorod
        '
        Me.lblGorod.AutoSize = True
        Me.lblGorod.BackColor = System.Drawing.Color.Transparent
        Me.lblGorod.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGorod.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGorod.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblGorod.Location = New System.Drawing.Point(53, 23)
        Me.lblGorod.Name = "lblGorod"
        Me.lblGorod.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGorod.Size = New System.Drawing.Size(50, 13)
        Me.lblGorod.TabIndex = 130
        Me.lblGorod.Text = "* Регион"
        '
        'cmbSex
        '
        Me.cmbSex.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KARTKPUBindingSource, "POL", True))
        Me.cmbSex.Location = New System.Drawing.Point(302, 122)
        Me.cmbSex.Name = "cmbSex"
        Me.cmbSex.Size = New System.Drawing.Size(87, 21)
        Me.cmbSex.TabIndex = 5
        Me.cmbSex.Tag = "'$04'"
        '
        'txtMail
        '
        Me.txtMail.AcceptsReturn = True
        Me.txtMail.BackColor = System.Drawing.SystemColors.Window
        Me.txtMail.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTKPUBindingSource, "EMAIL", True))
        Me.txtMail.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMail.Location = New System.Drawing.Point(107, 246)
        Me.txtMail.MaxLength = 50
        Me.txtMail.Name = "txtMail"
        Me.txtMail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMail.Size = New System.Drawing.Size(282, 20)
        Me.txtMail.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(241, 124)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 16)
        Me.Label5.TabIndex = 128
        Me.Label5.Text = " Пол:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(13, 322)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(89, 13)
        Me.Label20.TabIndex = 320
        Me.Label20.Text = "Мобильный тел:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(1, 250)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(107, 13)
        Me.Label19.TabIndex = 322
        Me.Label19.Text = "Электронная почта:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(15, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 16)
        Me.Label2.TabIndex = 125
        Me.Label2.Text = "* Фамилия:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(455, 104)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(0, 13)
        Me.Label28.TabIndex = 5
        '
        'txtICQ
        '
        Me.txtICQ.AcceptsReturn = True
        Me.txtICQ.BackColor = System.Drawing.SystemColors.Window
        Me.txtICQ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtICQ.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTKPUBindingSource, "icq", True))
        Me.txtICQ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtICQ.Location = New System.Drawing.Point(107, 172)
        Me.txtICQ.MaxLength = 50
        Me.txtICQ.Name = "txtICQ"
        Me.txtICQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtICQ.Size = New System.Drawing.Size(282, 20)
        Me.txtICQ.TabIndex = 7
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(26, 225)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(79, 13)
        Me.Label17.TabIndex = 313
        Me.Label17.Text = "Клиент Skype:"
        '
        'txtFirstName
        '
        Me.txtFirstName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTKPUBindingSource, "IM", True))
        Me.txtFirstName.Location = New System.Drawing.Point(107, 72)
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Size = New System.Drawing.Size(282, 20)
        Me.txtFirstName.TabIndex = 2
        '
        'txtAgent
        '
        Me.txtAgent.AcceptsReturn = True
        Me.txtAgent.BackColor = System.Drawing.SystemColors.Window
        Me.txtAgent.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAgent.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTKPUBindingSource, "agent", True))
        Me.txtAgent.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAgent.Location = New System.Drawing.Point(107, 197)
        Me.txtAgent.MaxLength = 50
        Me.txtAgent.Name = "txtAgent"
        Me.txtAgent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAgent.Size = New System.Drawing.Size(282, 20)
        Me.txtAgent.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(11, 124)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 16)
        Me.Label3.TabIndex = 126
        Me.Label3.Text = " Дата рождения:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(25, 200)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(80, 13)
        Me.Label15.TabIndex = 312
        Me.Label15.Text = "Клиент Mail.ru:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(37, 175)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(67, 13)
        Me.Label9.TabIndex = 311
        Me.Label9.Text = "Клиент ICQ:"
        '
        'chkSexVozr
        '
        Me.chkSexVozr.AutoSize = True
        Me.chkSexVozr.BackColor = System.Drawing.Color.Transparent
        Me.chkSexVozr.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KARTKPUBindingSource, "fl_show_sex_age", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.chkSexVozr.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkSexVozr.Location = New System.Drawing.Point(417, 125)
        Me.chkSexVozr.Name = "chkSexVozr"
        Me.chkSexVozr.Size = New System.Drawing.Size(222, 17)
        Me.chkSexVozr.TabIndex = 5
        Me.chkSexVozr.Text = "Показывать на портале пол и возраст"
        Me.chkSexVozr.UseVisualStyleBackColor = False
        '
        'txtSkype
        '
        Me.txtSkype.AcceptsReturn = True
        Me.txtSkype.BackColor = System.Drawing.SystemColors.Window
        Me.txtSkype.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSkype.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTKPUBindingSource, "skype", True))
        Me.txtSkype.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSkype.Location = New System.Drawing.Point(107, 222)
        Me.txtSkype.MaxLength = 50
        Me.txtSkype.Name = "txtSkype"
        Me.txtSkype.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSkype.Size = New System.Drawing.Size(282, 20)
        Me.txtSkype.TabIndex = 9
        '
        'txtAdres
        '
        Me.txtAdres.AcceptsReturn = True
        Me.txtAdres.BackColor = System.Drawing.SystemColors.Window
        Me.txtAdres.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAdres.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTKPUBindingSource, "ADDRESS", True))
        Me.txtAdres.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAdres.Location = New System.Drawing.Point(107, 147)
        Me.txtAdres.MaxLength = 50
        Me.txtAdres.Name = "txtAdres"
        Me.txtAdres.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAdres.Size = New System.Drawing.Size(282, 20)
        Me.txtAdres.TabIndex = 6
        '
        'txtPatronomicName
        '
        Me.txtPatronomicName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTKPUBindingSource, "OT", True))
        Me.txtPatronomicName.Location = New System.Drawing.Point(107, 97)
        Me.txtPatronomicName.Name = "txtPatronomicName"
        Me.txtPatronomicName.Size = New System.Drawing.Size(282, 20)
        Me.txtPatronomicName.TabIndex = 3
        '
        'txtPhone
        '
        Me.txtPhone.AcceptsReturn = True
        Me.txtPhone.BackColor = System.Drawing.SystemColors.Window
        Me.txtPhone.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTKPUBindingSource, "TEL", True))
        Me.txtPhone.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPhone.Location = New System.Drawing.Point(107, 295)
        Me.txtPhone.MaxLength = 20
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPhone.Size = New System.Drawing.Size(187, 20)
        Me.txtPhone.TabIndex = 12
        '
        'txtDateOfBirth
        '
        Me.txtDateOfBirth.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTKPUBindingSource, "DATERG", True))
        Me.txtDateOfBirth.Location = New System.Drawing.Point(107, 122)
        Me.txtDateOfBirth.Mask = "00.00.0000"
        Me.txtDateOfBirth.Name = "txtDateOfBirth"
        Me.txtDateOfBirth.Size = New System.Drawing.Size(91, 20)
        Me.txtDateOfBirth.TabIndex = 4
        '
        'txtMobil
        '
        Me.txtMobil.AcceptsReturn = True
        Me.txtMobil.BackColor = System.Drawing.SystemColors.Window
        Me.txtMobil.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMobil.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTKPUBindingSource, "MOBIL", True))
        Me.txtMobil.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMobil.Location = New System.Drawing.Point(107, 320)
        Me.txtMobil.MaxLength = 20
        Me.txtMobil.Name = "txtMobil"
        Me.txtMobil.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMobil.Size = New System.Drawing.Size(187, 20)
        Me.txtMobil.TabIndex = 13
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(11, 150)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(96, 13)
        Me.Label18.TabIndex = 306
        Me.Label18.Text = "Почтовый адрес :"
        '
        'txtFax
        '
        Me.txtFax.AcceptsReturn = True
        Me.txtFax.BackColor = System.Drawing.SystemColors.Window
        Me.txtFax.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTKPUBindingSource, "FAX", True))
        Me.txtFax.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFax.Location = New System.Drawing.Point(107, 344)
        Me.txtFax.MaxLength = 20
        Me.txtFax.Name = "txtFax"
        Me.txtFax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFax.Size = New System.Drawing.Size(187, 20)
        Me.txtFax.TabIndex = 14
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(46, 297)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(58, 13)
        Me.Label22.TabIndex = 317
        Me.Label22.Text = " Телефон:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(62, 348)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(39, 13)
        Me.Label12.TabIndex = 309
        Me.Label12.Text = "Факс:"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.txtDok)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.gdJAZ)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(918, 499)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Образование соискателя"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmbCODUROBR)
        Me.GroupBox2.Controls.Add(Me.txtdeKVAL)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.txtdeSPEC)
        Me.GroupBox2.Controls.Add(Me.cmdSpec)
        Me.GroupBox2.Controls.Add(Me.txtSUBSP)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.txtNAME_KVAL)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(775, 120)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Специальность по образованию"
        '
        'cmbCODUROBR
        '
        Me.cmbCODUROBR.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KARTKPUBindingSource, "EDUCAT", True))
        Me.cmbCODUROBR.FormattingEnabled = True
        Me.cmbCODUROBR.Location = New System.Drawing.Point(125, 16)
        Me.cmbCODUROBR.Name = "cmbCODUROBR"
        Me.cmbCODUROBR.Size = New System.Drawing.Size(259, 21)
        Me.cmbCODUROBR.TabIndex = 0
        '
        'txtdeKVAL
        '
        Me.txtdeKVAL.BackColor = System.Drawing.Color.White
        Me.txtdeKVAL.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTKPUBindingSource, "deKVAL", True))
        Me.txtdeKVAL.ForeColor = System.Drawing.Color.Black
        Me.txtdeKVAL.Location = New System.Drawing.Point(125, 66)
        Me.txtdeKVAL.Name = "txtdeKVAL"
        Me.txtdeKVAL.ReadOnly = True
        Me.txtdeKVAL.Size = New System.Drawing.Size(503, 20)
        Me.txtdeKVAL.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(7, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(81, 13)
        Me.Label6.TabIndex = 286
        Me.Label6.Text = " Образование:"
        '
        'txtdeSPEC
        '
        Me.txtdeSPEC.BackColor = System.Drawing.Color.White
        Me.txtdeSPEC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTKPUBindingSource, "deSPEC", True))
        Me.txtdeSPEC.ForeColor = System.Drawing.Color.Black
        Me.txtdeSPEC.Location = New System.Drawing.Point(125, 42)
        Me.txtdeSPEC.Name = "txtdeSPEC"
        Me.txtdeSPEC.ReadOnly = True
        Me.txtdeSPEC.Size = New System.Drawing.Size(503, 20)
        Me.txtdeSPEC.TabIndex = 1
        Me.txtdeSPEC.TabStop = False
        '
        'cmdSpec
        '
        Me.cmdSpec.BackColor = System.Drawing.Color.Transparent
        Me.cmdSpec.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdSpec.Location = New System.Drawing.Point(645, 58)
        Me.cmdSpec.Name = "cmdSpec"
        Me.cmdSpec.Size = New System.Drawing.Size(100, 51)
        Me.cmdSpec.TabIndex = 1
        Me.cmdSpec.Text = "Выбрать специальность"
        Me.cmdSpec.UseVisualStyleBackColor = False
        '
        'txtSUBSP
        '
        Me.txtSUBSP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTKPUBindingSource, "NAME_SUBSP", True))
        Me.txtSUBSP.Location = New System.Drawing.Point(125, 92)
        Me.txtSUBSP.Name = "txtSUBSP"
        Me.txtSUBSP.Size = New System.Drawing.Size(502, 20)
        Me.txtSUBSP.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(7, 96)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(89, 13)
        Me.Label8.TabIndex = 137
        Me.Label8.Text = "Специализация:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(8, 44)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(91, 13)
        Me.Label7.TabIndex = 136
        Me.Label7.Text = " Специальность:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(8, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 13)
        Me.Label11.TabIndex = 135
        Me.Label11.Text = "Квалификация:"
        '
        'txtNAME_KVAL
        '
        Me.txtNAME_KVAL.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTKPUBindingSource, "NAME_KVAL", True))
        Me.txtNAME_KVAL.Location = New System.Drawing.Point(125, 67)
        Me.txtNAME_KVAL.Name = "txtNAME_KVAL"
        Me.txtNAME_KVAL.Size = New System.Drawing.Size(503, 20)
        Me.txtNAME_KVAL.TabIndex = 2
        Me.txtNAME_KVAL.Visible = False
        '
        'txtDok
        '
        Me.txtDok.AcceptsReturn = True
        Me.txtDok.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtDok.BackColor = System.Drawing.SystemColors.Window
        Me.txtDok.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDok.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTKPUBindingSource, "DOCUMENT", True))
        Me.txtDok.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDok.Location = New System.Drawing.Point(12, 304)
        Me.txtDok.MaxLength = 0
        Me.txtDok.Multiline = True
        Me.txtDok.Name = "txtDok"
        Me.txtDok.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDok.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDok.Size = New System.Drawing.Size(879, 185)
        Me.txtDok.TabIndex = 2
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(19, 286)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(460, 13)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "Документы об образовании, сертификаты (название УЗ, специальность, год получения)" & _
            ""
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(19, 141)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(108, 13)
        Me.Label27.TabIndex = 292
        Me.Label27.Text = "Владение языками:"
        '
        'gdJAZ
        '
        Me.gdJAZ.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gdJAZ.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.gdJAZ.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gdJAZ.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cmbLANG, Me.cmbVLJAZ})
        Me.gdJAZ.DataSource = Me.JAZBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.gdJAZ.DefaultCellStyle = DataGridViewCellStyle2
        Me.gdJAZ.Location = New System.Drawing.Point(137, 141)
        Me.gdJAZ.Name = "gdJAZ"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gdJAZ.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.gdJAZ.Size = New System.Drawing.Size(502, 132)
        Me.gdJAZ.TabIndex = 0
        '
        'cmbLANG
        '
        Me.cmbLANG.DataPropertyName = "LANG"
        Me.cmbLANG.HeaderText = "Язык"
        Me.cmbLANG.Name = "cmbLANG"
        Me.cmbLANG.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.cmbLANG.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.cmbLANG.Width = 200
        '
        'cmbVLJAZ
        '
        Me.cmbVLJAZ.DataPropertyName = "LEVEL"
        Me.cmbVLJAZ.HeaderText = "Уровень владения"
        Me.cmbVLJAZ.Name = "cmbVLJAZ"
        Me.cmbVLJAZ.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.cmbVLJAZ.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.cmbVLJAZ.Width = 200
        '
        'JAZBindingSource
        '
        Me.JAZBindingSource.DataMember = "inyazres"
        Me.JAZBindingSource.DataSource = Me.DS_KPU
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.Add(Me.cmbSex2)
        Me.TabPage3.Controls.Add(Me.lblSex2)
        Me.TabPage3.Controls.Add(Me.lblDateOfBirth2)
        Me.TabPage3.Controls.Add(Me.chkSexVozr2)
        Me.TabPage3.Controls.Add(Me.txtDateOfBirth2)
        Me.TabPage3.Controls.Add(Me.Label34)
        Me.TabPage3.Controls.Add(Me.txtTrud)
        Me.TabPage3.Controls.Add(Me.txtPrivate)
        Me.TabPage3.Controls.Add(Me.Label24)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Controls.Add(Me.cmbGragdan)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(918, 499)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Личные сведения"
        '
        'cmbSex2
        '
        Me.cmbSex2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KARTKPUBindingSource, "POL", True))
        Me.cmbSex2.Location = New System.Drawing.Point(314, 34)
        Me.cmbSex2.Name = "cmbSex2"
        Me.cmbSex2.Size = New System.Drawing.Size(87, 21)
        Me.cmbSex2.TabIndex = 328
        Me.cmbSex2.Tag = "'$04'"
        Me.cmbSex2.Visible = False
        '
        'lblSex2
        '
        Me.lblSex2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblSex2.Location = New System.Drawing.Point(260, 37)
        Me.lblSex2.Name = "lblSex2"
        Me.lblSex2.Size = New System.Drawing.Size(38, 16)
        Me.lblSex2.TabIndex = 331
        Me.lblSex2.Text = " Пол:"
        Me.lblSex2.Visible = False
        '
        'lblDateOfBirth2
        '
        Me.lblDateOfBirth2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDateOfBirth2.Location = New System.Drawing.Point(23, 36)
        Me.lblDateOfBirth2.Name = "lblDateOfBirth2"
        Me.lblDateOfBirth2.Size = New System.Drawing.Size(96, 16)
        Me.lblDateOfBirth2.TabIndex = 330
        Me.lblDateOfBirth2.Text = " Дата рождения:"
        Me.lblDateOfBirth2.Visible = False
        '
        'chkSexVozr2
        '
        Me.chkSexVozr2.AutoSize = True
        Me.chkSexVozr2.BackColor = System.Drawing.Color.Transparent
        Me.chkSexVozr2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KARTKPUBindingSource, "fl_show_sex_age", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.chkSexVozr2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkSexVozr2.Location = New System.Drawing.Point(424, 36)
        Me.chkSexVozr2.Name = "chkSexVozr2"
        Me.chkSexVozr2.Size = New System.Drawing.Size(222, 17)
        Me.chkSexVozr2.TabIndex = 329
        Me.chkSexVozr2.Text = "Показывать на портале пол и возраст"
        Me.chkSexVozr2.UseVisualStyleBackColor = False
        Me.chkSexVozr2.Visible = False
        '
        'txtDateOfBirth2
        '
        Me.txtDateOfBirth2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTKPUBindingSource, "DATERG", True))
        Me.txtDateOfBirth2.Location = New System.Drawing.Point(119, 34)
        Me.txtDateOfBirth2.Mask = "00.00.0000"
        Me.txtDateOfBirth2.Name = "txtDateOfBirth2"
        Me.txtDateOfBirth2.Size = New System.Drawing.Size(91, 20)
        Me.txtDateOfBirth2.TabIndex = 327
        Me.txtDateOfBirth2.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label34.Location = New System.Drawing.Point(31, 10)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(74, 13)
        Me.Label34.TabIndex = 326
        Me.Label34.Text = "Гражданство"
        '
        'txtTrud
        '
        Me.txtTrud.AcceptsReturn = True
        Me.txtTrud.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtTrud.BackColor = System.Drawing.SystemColors.Window
        Me.txtTrud.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTrud.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTKPUBindingSource, "HABITSOFW", True))
        Me.txtTrud.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTrud.Location = New System.Drawing.Point(20, 304)
        Me.txtTrud.MaxLength = 0
        Me.txtTrud.Multiline = True
        Me.txtTrud.Name = "txtTrud"
        Me.txtTrud.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTrud.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTrud.Size = New System.Drawing.Size(879, 177)
        Me.txtTrud.TabIndex = 2
        '
        'txtPrivate
        '
        Me.txtPrivate.AcceptsReturn = True
        Me.txtPrivate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPrivate.BackColor = System.Drawing.SystemColors.Window
        Me.txtPrivate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPrivate.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTKPUBindingSource, "PRIVATE", True))
        Me.txtPrivate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPrivate.Location = New System.Drawing.Point(12, 87)
        Me.txtPrivate.MaxLength = 0
        Me.txtPrivate.Multiline = True
        Me.txtPrivate.Name = "txtPrivate"
        Me.txtPrivate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPrivate.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPrivate.Size = New System.Drawing.Size(879, 172)
        Me.txtPrivate.TabIndex = 1
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(17, 71)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(95, 13)
        Me.Label24.TabIndex = 296
        Me.Label24.Text = "Личные качества"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(17, 286)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(420, 13)
        Me.Label16.TabIndex = 294
        Me.Label16.Text = "Общие трудовые навыки  (перечень специальностей и опыт работы по профилю)"
        '
        'cmbGragdan
        '
        Me.cmbGragdan.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KARTKPUBindingSource, "uchet_npp", True))
        Me.cmbGragdan.Location = New System.Drawing.Point(118, 7)
        Me.cmbGragdan.Name = "cmbGragdan"
        Me.cmbGragdan.Size = New System.Drawing.Size(283, 21)
        Me.cmbGragdan.TabIndex = 0
        Me.cmbGragdan.Tag = "'$04'"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage5.Controls.Add(Me.Panel1)
        Me.TabPage5.Controls.Add(Me.RESUMEBindingNavigator)
        Me.TabPage5.Controls.Add(Me.gdPROF)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(918, 499)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Желаемые профессии соискателя"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.cmdProfAdd)
        Me.Panel1.Controls.Add(Me.cmdProfDel)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(3, 465)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(912, 31)
        Me.Panel1.TabIndex = 2
        '
        'cmdProfAdd
        '
        Me.cmdProfAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdProfAdd.BackColor = System.Drawing.SystemColors.Control
        Me.cmdProfAdd.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdProfAdd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdProfAdd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdProfAdd.Location = New System.Drawing.Point(331, 0)
        Me.cmdProfAdd.Name = "cmdProfAdd"
        Me.cmdProfAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdProfAdd.Size = New System.Drawing.Size(91, 30)
        Me.cmdProfAdd.TabIndex = 3
        Me.cmdProfAdd.Tag = "58130"
        Me.cmdProfAdd.Text = "Добавить"
        Me.cmdProfAdd.UseVisualStyleBackColor = False
        '
        'cmdProfDel
        '
        Me.cmdProfDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdProfDel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdProfDel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdProfDel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdProfDel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdProfDel.Location = New System.Drawing.Point(422, 0)
        Me.cmdProfDel.Name = "cmdProfDel"
        Me.cmdProfDel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdProfDel.Size = New System.Drawing.Size(91, 30)
        Me.cmdProfDel.TabIndex = 4
        Me.cmdProfDel.TabStop = False
        Me.cmdProfDel.Tag = "58134"
        Me.cmdProfDel.Text = "Удалить"
        Me.cmdProfDel.UseVisualStyleBackColor = False
        '
        'RESUMEBindingNavigator
        '
        Me.RESUMEBindingNavigator.AddNewItem = Nothing
        Me.RESUMEBindingNavigator.BindingSource = Me.RESUMEBindingSource
        Me.RESUMEBindingNavigator.CountItem = Me.BindingNavigatorCountItem1
        Me.RESUMEBindingNavigator.DeleteItem = Nothing
        Me.RESUMEBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem})
        Me.RESUMEBindingNavigator.Location = New System.Drawing.Point(3, 3)
        Me.RESUMEBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.RESUMEBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.RESUMEBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.RESUMEBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.RESUMEBindingNavigator.Name = "RESUMEBindingNavigator"
        Me.RESUMEBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem1
        Me.RESUMEBindingNavigator.Size = New System.Drawing.Size(912, 25)
        Me.RESUMEBindingNavigator.TabIndex = 1
        Me.RESUMEBindingNavigator.Text = "BindingNavigator1"
        '
        'RESUMEBindingSource
        '
        Me.RESUMEBindingSource.DataMember = "tabresume"
        Me.RESUMEBindingSource.DataSource = Me.DS_KPU
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem1.Text = "of {0}"
        Me.BindingNavigatorCountItem1.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem1.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        Me.BindingNavigatorMoveFirstItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem1.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem1.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        Me.BindingNavigatorMovePreviousItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem1.Text = "Move previous"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        Me.BindingNavigatorSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem1
        '
        Me.BindingNavigatorPositionItem1.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem1.AutoSize = False
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        Me.BindingNavigatorPositionItem1.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem1.Text = "0"
        Me.BindingNavigatorPositionItem1.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        Me.BindingNavigatorSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem1
        '
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem1.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        Me.BindingNavigatorMoveNextItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem1.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem1.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        Me.BindingNavigatorMoveLastItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem1.Text = "Move last"
        '
        'BindingNavigatorSeparator5
        '
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        Me.BindingNavigatorSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        Me.BindingNavigatorAddNewItem.Visible = False
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        Me.BindingNavigatorDeleteItem.Visible = False
        '
        'gdPROF
        '
        Me.gdPROF.AllowUserToAddRows = False
        Me.gdPROF.AllowUserToDeleteRows = False
        Me.gdPROF.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gdPROF.AutoGenerateColumns = False
        Me.gdPROF.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gdPROF.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.btnPROF_NAME, Me.UTPROFDataGridViewTextBoxColumn, Me.cmbGraf, Me.cmbPostojan, Me.txtMinZarp, Me.txtStaglet, Me.txtStagMes, Me.txtKolRes, Me.DATEBEGDataGridViewTextBoxColumn, Me.cmbprod_hran})
        Me.gdPROF.DataSource = Me.RESUMEBindingSource
        Me.gdPROF.Location = New System.Drawing.Point(3, 31)
        Me.gdPROF.Name = "gdPROF"
        Me.gdPROF.Size = New System.Drawing.Size(909, 428)
        Me.gdPROF.TabIndex = 0
        '
        'btnPROF_NAME
        '
        Me.btnPROF_NAME.DataPropertyName = "prof_name"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.btnPROF_NAME.DefaultCellStyle = DataGridViewCellStyle4
        Me.btnPROF_NAME.HeaderText = "Сфера деятельности"
        Me.btnPROF_NAME.Name = "btnPROF_NAME"
        Me.btnPROF_NAME.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.btnPROF_NAME.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.btnPROF_NAME.Width = 300
        '
        'UTPROFDataGridViewTextBoxColumn
        '
        Me.UTPROFDataGridViewTextBoxColumn.DataPropertyName = "UTPROF"
        Me.UTPROFDataGridViewTextBoxColumn.HeaderText = "Желаемая профессия"
        Me.UTPROFDataGridViewTextBoxColumn.Name = "UTPROFDataGridViewTextBoxColumn"
        Me.UTPROFDataGridViewTextBoxColumn.Width = 250
        '
        'cmbGraf
        '
        Me.cmbGraf.DataPropertyName = "TYPEJ"
        Me.cmbGraf.HeaderText = "Режим работы"
        Me.cmbGraf.Name = "cmbGraf"
        Me.cmbGraf.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.cmbGraf.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.cmbGraf.Width = 120
        '
        'cmbPostojan
        '
        Me.cmbPostojan.DataPropertyName = "SHEDULE"
        Me.cmbPostojan.HeaderText = "Постоянность работы"
        Me.cmbPostojan.Name = "cmbPostojan"
        Me.cmbPostojan.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.cmbPostojan.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'txtMinZarp
        '
        Me.txtMinZarp.DataPropertyName = "MANY"
        Me.txtMinZarp.HeaderText = "Оплата труда (тг.)"
        Me.txtMinZarp.Name = "txtMinZarp"
        Me.txtMinZarp.Width = 60
        '
        'txtStaglet
        '
        Me.txtStaglet.DataPropertyName = "stag_let"
        Me.txtStaglet.HeaderText = "Стаж лет"
        Me.txtStaglet.Name = "txtStaglet"
        Me.txtStaglet.Width = 50
        '
        'txtStagMes
        '
        Me.txtStagMes.DataPropertyName = "stag_mes"
        Me.txtStagMes.HeaderText = "Стаж мес"
        Me.txtStagMes.Name = "txtStagMes"
        Me.txtStagMes.Width = 50
        '
        'txtKolRes
        '
        Me.txtKolRes.DataPropertyName = "kolres"
        Me.txtKolRes.HeaderText = "кол-во"
        Me.txtKolRes.Name = "txtKolRes"
        Me.txtKolRes.Width = 50
        '
        'DATEBEGDataGridViewTextBoxColumn
        '
        Me.DATEBEGDataGridViewTextBoxColumn.DataPropertyName = "DATEBEG"
        Me.DATEBEGDataGridViewTextBoxColumn.HeaderText = "Дата размещения"
        Me.DATEBEGDataGridViewTextBoxColumn.Name = "DATEBEGDataGridViewTextBoxColumn"
        '
        'cmbprod_hran
        '
        Me.cmbprod_hran.DataPropertyName = "prod_hran"
        Me.cmbprod_hran.HeaderText = "Срок хранения"
        Me.cmbprod_hran.Name = "cmbprod_hran"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage6.Controls.Add(Me.cmdRefresh)
        Me.TabPage6.Controls.Add(Me.BindingNavigator1)
        Me.TabPage6.Controls.Add(Me.btnUnSel_ALL)
        Me.TabPage6.Controls.Add(Me.btnSel_All)
        Me.TabPage6.Controls.Add(Me.btnRestArch)
        Me.TabPage6.Controls.Add(Me.grdArch)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(918, 499)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Архив желаемых профессий"
        '
        'cmdRefresh
        '
        Me.cmdRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdRefresh.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdRefresh.Location = New System.Drawing.Point(192, 462)
        Me.cmdRefresh.Name = "cmdRefresh"
        Me.cmdRefresh.Size = New System.Drawing.Size(93, 32)
        Me.cmdRefresh.TabIndex = 335
        Me.cmdRefresh.Text = "Обновить"
        Me.cmdRefresh.UseVisualStyleBackColor = True
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.ARCHIV_RESBindingSource
        Me.BindingNavigator1.CountItem = Me.ToolStripLabel1
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator3})
        Me.BindingNavigator1.Location = New System.Drawing.Point(3, 3)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.ToolStripTextBox1
        Me.BindingNavigator1.Size = New System.Drawing.Size(912, 25)
        Me.BindingNavigator1.TabIndex = 18
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'ARCHIV_RESBindingSource
        '
        Me.ARCHIV_RESBindingSource.DataMember = "archiv_res"
        Me.ARCHIV_RESBindingSource.DataSource = Me.DS_KPU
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
        'btnUnSel_ALL
        '
        Me.btnUnSel_ALL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUnSel_ALL.Location = New System.Drawing.Point(99, 462)
        Me.btnUnSel_ALL.Name = "btnUnSel_ALL"
        Me.btnUnSel_ALL.Size = New System.Drawing.Size(93, 32)
        Me.btnUnSel_ALL.TabIndex = 17
        Me.btnUnSel_ALL.Text = "Снять отметки"
        Me.btnUnSel_ALL.UseVisualStyleBackColor = True
        '
        'btnSel_All
        '
        Me.btnSel_All.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSel_All.Location = New System.Drawing.Point(6, 462)
        Me.btnSel_All.Name = "btnSel_All"
        Me.btnSel_All.Size = New System.Drawing.Size(93, 32)
        Me.btnSel_All.TabIndex = 16
        Me.btnSel_All.Text = "Отметить все"
        Me.btnSel_All.UseVisualStyleBackColor = True
        '
        'btnRestArch
        '
        Me.btnRestArch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRestArch.BackColor = System.Drawing.SystemColors.Control
        Me.btnRestArch.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnRestArch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnRestArch.ForeColor = System.Drawing.Color.Purple
        Me.btnRestArch.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnRestArch.Location = New System.Drawing.Point(312, 461)
        Me.btnRestArch.Name = "btnRestArch"
        Me.btnRestArch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnRestArch.Size = New System.Drawing.Size(306, 32)
        Me.btnRestArch.TabIndex = 15
        Me.btnRestArch.Text = "Восстановить отмеченные профессии из архива"
        Me.btnRestArch.UseVisualStyleBackColor = False
        '
        'grdArch
        '
        Me.grdArch.AllowUserToAddRows = False
        Me.grdArch.AllowUserToDeleteRows = False
        Me.grdArch.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdArch.AutoGenerateColumns = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Purple
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdArch.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.grdArch.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdArch.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.chkFL_SEL, Me.txtPROF_NAME_arc, Me.UTPROFDataGridViewTextBoxColumn_arc, Me.cmbGraf_arc, Me.cmbPostojan_arc, Me.txtMinZarp_arc, Me.txtStaglet_arc, Me.txtStagMes_arc, Me.txtKolRes_arc, Me.DATEBEGDataGridViewTextBoxColumn_arc, Me.cmbprod_hran_arc, Me.NPP})
        Me.grdArch.DataSource = Me.ARCHIV_RESBindingSource
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdArch.DefaultCellStyle = DataGridViewCellStyle6
        Me.grdArch.Location = New System.Drawing.Point(3, 31)
        Me.grdArch.Name = "grdArch"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdArch.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.grdArch.Size = New System.Drawing.Size(909, 424)
        Me.grdArch.TabIndex = 2
        '
        'chkFL_SEL
        '
        Me.chkFL_SEL.DataPropertyName = "FL_SEL"
        Me.chkFL_SEL.HeaderText = "*"
        Me.chkFL_SEL.Name = "chkFL_SEL"
        Me.chkFL_SEL.Width = 20
        '
        'txtPROF_NAME_arc
        '
        Me.txtPROF_NAME_arc.DataPropertyName = "prof_name"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.txtPROF_NAME_arc.DefaultCellStyle = DataGridViewCellStyle8
        Me.txtPROF_NAME_arc.HeaderText = "Сфера деятельности"
        Me.txtPROF_NAME_arc.Name = "txtPROF_NAME_arc"
        Me.txtPROF_NAME_arc.ReadOnly = True
        Me.txtPROF_NAME_arc.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.txtPROF_NAME_arc.Width = 300
        '
        'UTPROFDataGridViewTextBoxColumn_arc
        '
        Me.UTPROFDataGridViewTextBoxColumn_arc.DataPropertyName = "UTPROF"
        Me.UTPROFDataGridViewTextBoxColumn_arc.HeaderText = "Желаемая профессия"
        Me.UTPROFDataGridViewTextBoxColumn_arc.Name = "UTPROFDataGridViewTextBoxColumn_arc"
        Me.UTPROFDataGridViewTextBoxColumn_arc.ReadOnly = True
        Me.UTPROFDataGridViewTextBoxColumn_arc.Width = 250
        '
        'cmbGraf_arc
        '
        Me.cmbGraf_arc.DataPropertyName = "TYPEJ"
        Me.cmbGraf_arc.HeaderText = "Режим работы"
        Me.cmbGraf_arc.Name = "cmbGraf_arc"
        Me.cmbGraf_arc.ReadOnly = True
        Me.cmbGraf_arc.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.cmbGraf_arc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.cmbGraf_arc.Width = 120
        '
        'cmbPostojan_arc
        '
        Me.cmbPostojan_arc.DataPropertyName = "SHEDULE"
        Me.cmbPostojan_arc.HeaderText = "Постоянность работы"
        Me.cmbPostojan_arc.Name = "cmbPostojan_arc"
        Me.cmbPostojan_arc.ReadOnly = True
        Me.cmbPostojan_arc.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.cmbPostojan_arc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'txtMinZarp_arc
        '
        Me.txtMinZarp_arc.DataPropertyName = "MANY"
        Me.txtMinZarp_arc.HeaderText = "Оплата труда (тг.)"
        Me.txtMinZarp_arc.Name = "txtMinZarp_arc"
        Me.txtMinZarp_arc.ReadOnly = True
        Me.txtMinZarp_arc.Width = 60
        '
        'txtStaglet_arc
        '
        Me.txtStaglet_arc.DataPropertyName = "stag_let"
        Me.txtStaglet_arc.HeaderText = "Стаж лет"
        Me.txtStaglet_arc.Name = "txtStaglet_arc"
        Me.txtStaglet_arc.ReadOnly = True
        Me.txtStaglet_arc.Width = 50
        '
        'txtStagMes_arc
        '
        Me.txtStagMes_arc.DataPropertyName = "stag_mes"
        Me.txtStagMes_arc.HeaderText = "Стаж мес"
        Me.txtStagMes_arc.Name = "txtStagMes_arc"
        Me.txtStagMes_arc.ReadOnly = True
        Me.txtStagMes_arc.Width = 50
        '
        'txtKolRes_arc
        '
        Me.txtKolRes_arc.DataPropertyName = "kolres"
        Me.txtKolRes_arc.HeaderText = "кол-во"
        Me.txtKolRes_arc.Name = "txtKolRes_arc"
        Me.txtKolRes_arc.ReadOnly = True
        Me.txtKolRes_arc.Width = 50
        '
        'DATEBEGDataGridViewTextBoxColumn_arc
        '
        Me.DATEBEGDataGridViewTextBoxColumn_arc.DataPropertyName = "DATEBEG"
        Me.DATEBEGDataGridViewTextBoxColumn_arc.HeaderText = "Дата размещения"
        Me.DATEBEGDataGridViewTextBoxColumn_arc.Name = "DATEBEGDataGridViewTextBoxColumn_arc"
        Me.DATEBEGDataGridViewTextBoxColumn_arc.ReadOnly = True
        '
        'cmbprod_hran_arc
        '
        Me.cmbprod_hran_arc.DataPropertyName = "prod_hran"
        Me.cmbprod_hran_arc.HeaderText = "Срок хранения"
        Me.cmbprod_hran_arc.Name = "cmbprod_hran_arc"
        Me.cmbprod_hran_arc.ReadOnly = True
        Me.cmbprod_hran_arc.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.cmbprod_hran_arc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'NPP
        '
        Me.NPP.DataPropertyName = "NPP"
        Me.NPP.HeaderText = "Код профес"
        Me.NPP.Name = "NPP"
        Me.NPP.Width = 80
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.Controls.Add(Me.cmbAutoRegion)
        Me.TabPage4.Controls.Add(Me.Label33)
        Me.TabPage4.Controls.Add(Me.TextBox1)
        Me.TabPage4.Controls.Add(Me.Label37)
        Me.TabPage4.Controls.Add(Me.Label32)
        Me.TabPage4.Controls.Add(Me.txturl)
        Me.TabPage4.Controls.Add(Me.Frame5)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(918, 499)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Служебная информация"
        '
        'cmbAutoRegion
        '
        Me.cmbAutoRegion.BackColor = System.Drawing.Color.Bisque
        Me.cmbAutoRegion.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KARTKPUBindingSource, "REGION", True))
        Me.cmbAutoRegion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbAutoRegion.ForeColor = System.Drawing.Color.Maroon
        Me.cmbAutoRegion.FormattingEnabled = True
        Me.cmbAutoRegion.Location = New System.Drawing.Point(25, 174)
        Me.cmbAutoRegion.Name = "cmbAutoRegion"
        Me.cmbAutoRegion.Size = New System.Drawing.Size(392, 21)
        Me.cmbAutoRegion.TabIndex = 0
        Me.cmbAutoRegion.TabStop = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(22, 147)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(346, 13)
        Me.Label33.TabIndex = 327
        Me.Label33.Text = "Регион, предоставивший информацию в автоматическом режиме:"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox1
        '
        Me.TextBox1.AcceptsReturn = True
        Me.TextBox1.BackColor = System.Drawing.Color.Bisque
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTKPUBindingSource, "LOGIN", True))
        Me.TextBox1.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox1.Location = New System.Drawing.Point(24, 230)
        Me.TextBox1.MaxLength = 20
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox1.Size = New System.Drawing.Size(487, 20)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.TabStop = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(21, 211)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(507, 13)
        Me.Label37.TabIndex = 319
        Me.Label37.Text = "ИИН / Индентификатор записи : (для автоматического обновления сведений из файлов " & _
            "импорта)"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(34, 295)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(35, 13)
        Me.Label32.TabIndex = 325
        Me.Label32.Text = "URL :"
        '
        'txturl
        '
        Me.txturl.AcceptsReturn = True
        Me.txturl.BackColor = System.Drawing.SystemColors.Window
        Me.txturl.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txturl.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTKPUBindingSource, "url", True))
        Me.txturl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txturl.Location = New System.Drawing.Point(24, 320)
        Me.txturl.MaxLength = 0
        Me.txturl.Multiline = True
        Me.txturl.Name = "txturl"
        Me.txturl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txturl.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txturl.Size = New System.Drawing.Size(742, 141)
        Me.txturl.TabIndex = 2
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.Color.Transparent
        Me.Frame5.Controls.Add(Me.lblCODAB)
        Me.Frame5.Controls.Add(Me.Label25)
        Me.Frame5.Controls.Add(Me._Label37_2)
        Me.Frame5.Controls.Add(Me.Label26)
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(24, 37)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(464, 77)
        Me.Frame5.TabIndex = 3
        Me.Frame5.TabStop = False
        Me.Frame5.Text = "Последние изменения"
        '
        'lblCODAB
        '
        Me.lblCODAB.BackColor = System.Drawing.SystemColors.Control
        Me.lblCODAB.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCODAB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTKPUBindingSource, "uid", True))
        Me.lblCODAB.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblCODAB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCODAB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblCODAB.Location = New System.Drawing.Point(266, 48)
        Me.lblCODAB.Name = "lblCODAB"
        Me.lblCODAB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCODAB.Size = New System.Drawing.Size(127, 19)
        Me.lblCODAB.TabIndex = 1
        Me.lblCODAB.Text = "UID"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTKPUBindingSource, "DATEIZ", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "G"))
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(266, 26)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(127, 19)
        Me.Label25.TabIndex = 65
        Me.Label25.Text = "dateiz"
        '
        '_Label37_2
        '
        Me._Label37_2.AutoSize = True
        Me._Label37_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label37_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label37_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label37_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me._Label37_2.Location = New System.Drawing.Point(34, 49)
        Me._Label37_2.Name = "_Label37_2"
        Me._Label37_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label37_2.Size = New System.Drawing.Size(193, 13)
        Me._Label37_2.TabIndex = 97
        Me._Label37_2.Text = "Код абонента, изменившего запись:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label26.Location = New System.Drawing.Point(34, 25)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(137, 13)
        Me.Label26.TabIndex = 66
        Me.Label26.Text = "Дата изменения  записи:"
        '
        'chkUnvisible
        '
        Me.chkUnvisible.AutoSize = True
        Me.chkUnvisible.BackColor = System.Drawing.Color.LightYellow
        Me.chkUnvisible.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KARTKPUBindingSource, "FL_VO", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.chkUnvisible.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkUnvisible.ForeColor = System.Drawing.Color.Black
        Me.chkUnvisible.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkUnvisible.Location = New System.Drawing.Point(482, 26)
        Me.chkUnvisible.Name = "chkUnvisible"
        Me.chkUnvisible.Size = New System.Drawing.Size(237, 17)
        Me.chkUnvisible.TabIndex = 329
        Me.chkUnvisible.Text = "Не показывать резюме на портале"
        Me.chkUnvisible.UseVisualStyleBackColor = False
        '
        'txtDATEBEG
        '
        Me.txtDATEBEG.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTKPUBindingSource, "DATEBEG", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "G"))
        Me.txtDATEBEG.Location = New System.Drawing.Point(819, 25)
        Me.txtDATEBEG.Mask = "00.00.0000"
        Me.txtDATEBEG.Name = "txtDATEBEG"
        Me.txtDATEBEG.Size = New System.Drawing.Size(79, 20)
        Me.txtDATEBEG.TabIndex = 6
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label45.Location = New System.Drawing.Point(725, 28)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(90, 13)
        Me.Label45.TabIndex = 327
        Me.Label45.Text = "Дата создания :"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmdAdd
        '
        Me.cmdAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdAdd.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAdd.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAdd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAdd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdAdd.Location = New System.Drawing.Point(8, 575)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAdd.Size = New System.Drawing.Size(91, 30)
        Me.cmdAdd.TabIndex = 1
        Me.cmdAdd.Tag = "58130"
        Me.cmdAdd.Text = "Добавить"
        Me.cmdAdd.UseVisualStyleBackColor = False
        '
        'cmdDelete
        '
        Me.cmdDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdDelete.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDelete.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDelete.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDelete.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdDelete.Location = New System.Drawing.Point(99, 575)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDelete.Size = New System.Drawing.Size(91, 30)
        Me.cmdDelete.TabIndex = 2
        Me.cmdDelete.TabStop = False
        Me.cmdDelete.Tag = "58134"
        Me.cmdDelete.Text = "Удалить"
        Me.cmdDelete.UseVisualStyleBackColor = False
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClose.ForeColor = System.Drawing.Color.Red
        Me.cmdClose.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdClose.Location = New System.Drawing.Point(703, 575)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClose.Size = New System.Drawing.Size(97, 30)
        Me.cmdClose.TabIndex = 5
        Me.cmdClose.Tag = "58138"
        Me.cmdClose.Text = "Выход"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'BindingNavigator_KPU
        '
        Me.BindingNavigator_KPU.AddNewItem = Nothing
        Me.BindingNavigator_KPU.BindingSource = Me.KARTKPUBindingSource
        Me.BindingNavigator_KPU.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator_KPU.DeleteItem = Nothing
        Me.BindingNavigator_KPU.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator_KPU.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.BindingNavigator_KPU.Location = New System.Drawing.Point(0, 607)
        Me.BindingNavigator_KPU.MoveFirstItem = Nothing
        Me.BindingNavigator_KPU.MoveLastItem = Nothing
        Me.BindingNavigator_KPU.MoveNextItem = Nothing
        Me.BindingNavigator_KPU.MovePreviousItem = Nothing
        Me.BindingNavigator_KPU.Name = "BindingNavigator_KPU"
        Me.BindingNavigator_KPU.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator_KPU.Size = New System.Drawing.Size(934, 25)
        Me.BindingNavigator_KPU.TabIndex = 6
        Me.BindingNavigator_KPU.Text = "BindingNavigator1"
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
        'cmdSave
        '
        Me.cmdSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdSave.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSave.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdSave.Location = New System.Drawing.Point(606, 575)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSave.Size = New System.Drawing.Size(97, 30)
        Me.cmdSave.TabIndex = 4
        Me.cmdSave.Text = "Сохранить"
        Me.cmdSave.UseVisualStyleBackColor = False
        '
        'lblMainCaption
        '
        Me.lblMainCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblMainCaption.Location = New System.Drawing.Point(37, 0)
        Me.lblMainCaption.Name = "lblMainCaption"
        Me.lblMainCaption.Size = New System.Drawing.Size(682, 24)
        Me.lblMainCaption.TabIndex = 13
        Me.lblMainCaption.Text = "Соискатель"
        '
        'btnRESUME
        '
        Me.btnRESUME.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRESUME.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnRESUME.ForeColor = System.Drawing.Color.DarkGreen
        Me.btnRESUME.Location = New System.Drawing.Point(324, 575)
        Me.btnRESUME.Name = "btnRESUME"
        Me.btnRESUME.Size = New System.Drawing.Size(247, 30)
        Me.btnRESUME.TabIndex = 3
        Me.btnRESUME.Text = "Список опубликованных резюме"
        Me.btnRESUME.UseVisualStyleBackColor = True
        '
        'NPPTextBox
        '
        Me.NPPTextBox.BackColor = System.Drawing.Color.Bisque
        Me.NPPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTKPUBindingSource, "NPP", True))
        Me.NPPTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.NPPTextBox.Location = New System.Drawing.Point(819, 2)
        Me.NPPTextBox.Name = "NPPTextBox"
        Me.NPPTextBox.ReadOnly = True
        Me.NPPTextBox.Size = New System.Drawing.Size(79, 20)
        Me.NPPTextBox.TabIndex = 15
        Me.NPPTextBox.TabStop = False
        Me.NPPTextBox.Text = "NPP"
        '
        'lblNameInfo
        '
        Me.lblNameInfo.BackColor = System.Drawing.SystemColors.Control
        Me.lblNameInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNameInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblNameInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNameInfo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblNameInfo.Location = New System.Drawing.Point(38, 26)
        Me.lblNameInfo.Name = "lblNameInfo"
        Me.lblNameInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNameInfo.Size = New System.Drawing.Size(438, 20)
        Me.lblNameInfo.TabIndex = 328
        '
        'frmKPU
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(934, 632)
        Me.Controls.Add(Me.chkUnvisible)
        Me.Controls.Add(Me.lblNameInfo)
        Me.Controls.Add(Me.txtDATEBEG)
        Me.Controls.Add(NPPLabel)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.btnRESUME)
        Me.Controls.Add(Me.lblMainCaption)
        Me.Controls.Add(Me.NPPTextBox)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.BindingNavigator_KPU)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "frmKPU"
        Me.Text = "Резюме"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me._Frame1_0.ResumeLayout(False)
        Me._Frame1_0.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.KARTKPUBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_KPU, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFullShortName.ResumeLayout(False)
        Me.grpFullShortName.PerformLayout()
        Me.grpContact.ResumeLayout(False)
        Me.grpContact.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.gdJAZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JAZBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.RESUMEBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RESUMEBindingNavigator.ResumeLayout(False)
        Me.RESUMEBindingNavigator.PerformLayout()
        CType(Me.RESUMEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gdPROF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.ARCHIV_RESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdArch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.Frame5.ResumeLayout(False)
        Me.Frame5.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator_KPU, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator_KPU.ResumeLayout(False)
        Me.BindingNavigator_KPU.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
