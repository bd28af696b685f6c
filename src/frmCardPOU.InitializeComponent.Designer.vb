Partial Class frmCardPOU
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCardPOU))
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Picture3 = New System.Windows.Forms.Panel()
        Me.cmdOrg = New System.Windows.Forms.Button()
        Me.cmdAdd = New System.Windows.Forms.Button()
        Me.cmdDelete = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.cmdVak = New System.Windows.Forms.Button()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.lblMainCaption = New System.Windows.Forms.Label()
        Me.KARTPOUBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_POU1 = New PelreTec.DalreTroService.WDS_TORTEDEX()
        Me.BindingNavigator_POU = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me._SSTab2_TabPage4 = New System.Windows.Forms.TabPage()
        Me.cmbAutoRegion = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me._Label2_2 = New System.Windows.Forms.Label()
        Me.txtRNN = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.txtVsego = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me._SSTab2_TabPage0 = New System.Windows.Forms.TabPage()
        Me.grpSmiName = New System.Windows.Forms.GroupBox()
        Me.cmbRegion = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtIstochPol = New System.Windows.Forms.TextBox()
        Me.txtIstochKr = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lblDescript = New System.Windows.Forms.Label()
        Me.cmbType = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.grpFullShortName = New System.Windows.Forms.GroupBox()
        Me.cmbVIDDEJT = New System.Windows.Forms.ComboBox()
        Me._Label2_4 = New System.Windows.Forms.Label()
        Me.txtNameShort = New System.Windows.Forms.TextBox()
        Me.txtNameFull = New System.Windows.Forms.TextBox()
        Me._Label2_1 = New System.Windows.Forms.Label()
        Me._Label2_0 = New System.Windows.Forms.Label()
        Me.grpContact = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtAvatar = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtUrl = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtFax = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cmbGorod = New System.Windows.Forms.ComboBox()
        Me.lblObl = New System.Windows.Forms.Label()
        Me.txtSkype = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me._Label2_6 = New System.Windows.Forms.Label()
        Me.cmbCat_UZ = New System.Windows.Forms.ComboBox()
        Me.cmbCategory = New System.Windows.Forms.ComboBox()
        Me.txtAgent = New System.Windows.Forms.TextBox()
        Me.txtICQ = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtAdresPOU = New System.Windows.Forms.TextBox()
        Me._Label18_1 = New System.Windows.Forms.Label()
        Me.txtMail = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtPhone1 = New System.Windows.Forms.TextBox()
        Me.txtPhone2 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtOtch = New System.Windows.Forms.TextBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtFamely = New System.Windows.Forms.TextBox()
        Me.txtDescript = New System.Windows.Forms.TextBox()
        Me.cmbATE = New System.Windows.Forms.ComboBox()
        Me._Label18_0 = New System.Windows.Forms.Label()
        Me.txtDateClose = New System.Windows.Forms.MaskedTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtDATEBEG = New System.Windows.Forms.MaskedTextBox()
        Me.chkUnvisible = New System.Windows.Forms.CheckBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.cmdRefresh = New System.Windows.Forms.Button()
        Me.btnUnSel_ALL = New System.Windows.Forms.Button()
        Me.btnSel_All = New System.Windows.Forms.Button()
        Me.btnRestArch = New System.Windows.Forms.Button()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.KARTVAKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.FL_SEL = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PounameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProfnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UTPROF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kolvak = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.oplatafrom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.oplatato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pou_gorod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pou_region = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.date_add = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DATEIZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.idvacansy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtPOU = New System.Windows.Forms.TextBox()
        Me.btnGetVed = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.chkNoVisible = New System.Windows.Forms.CheckBox()
        Me.chkYarmarka = New System.Windows.Forms.CheckBox()
        Me._Label2_5 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtCODKDP = New System.Windows.Forms.TextBox()
        Me._Label18_3 = New System.Windows.Forms.Label()
        Me._Label18_4 = New System.Windows.Forms.Label()
        Me.txtProezd = New System.Windows.Forms.TextBox()
        Me.txtPost = New System.Windows.Forms.TextBox()
        Me.lblNameInfo = New System.Windows.Forms.Label()
        Me.Picture3.SuspendLayout()
        CType(Me.KARTPOUBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_POU1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator_POU, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator_POU.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._SSTab2_TabPage4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me._SSTab2_TabPage0.SuspendLayout()
        Me.grpSmiName.SuspendLayout()
        Me.grpFullShortName.SuspendLayout()
        Me.grpContact.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.KARTVAKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Picture3
        '
        resources.ApplyResources(Me.Picture3, "Picture3")
        Me.Picture3.BackColor = System.Drawing.SystemColors.Control
        Me.Picture3.Controls.Add(Me.cmdOrg)
        Me.Picture3.Controls.Add(Me.cmdAdd)
        Me.Picture3.Controls.Add(Me.cmdDelete)
        Me.Picture3.Controls.Add(Me.cmdClose)
        Me.Picture3.Controls.Add(Me.cmdVak)
        Me.Picture3.Controls.Add(Me.cmdSave)
        Me.Picture3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture3.Name = "Picture3"
        '
        'cmdOrg
        '
        Me.cmdOrg.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOrg.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.cmdOrg, "cmdOrg")
        Me.cmdOrg.ForeColor = System.Drawing.Color.DarkGreen
        Me.cmdOrg.Name = "cmdOrg"
        Me.cmdOrg.UseVisualStyleBackColor = False
        '
        'cmdAdd
        '
        Me.cmdAdd.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAdd.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAdd.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.cmdAdd, "cmdAdd")
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Tag = "58130"
        Me.cmdAdd.UseVisualStyleBackColor = False
        '
        'cmdDelete
        '
        Me.cmdDelete.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDelete.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDelete.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.cmdDelete, "cmdDelete")
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.TabStop = False
        Me.cmdDelete.Tag = "58134"
        Me.cmdDelete.UseVisualStyleBackColor = False
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClose.ForeColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.cmdClose, "cmdClose")
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Tag = "58138"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'cmdVak
        '
        Me.cmdVak.BackColor = System.Drawing.SystemColors.Control
        Me.cmdVak.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.cmdVak, "cmdVak")
        Me.cmdVak.ForeColor = System.Drawing.Color.DarkGreen
        Me.cmdVak.Name = "cmdVak"
        Me.cmdVak.UseVisualStyleBackColor = False
        '
        'cmdSave
        '
        Me.cmdSave.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.cmdSave, "cmdSave")
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'lblMainCaption
        '
        Me.lblMainCaption.BackColor = System.Drawing.SystemColors.Control
        Me.lblMainCaption.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.lblMainCaption, "lblMainCaption")
        Me.lblMainCaption.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMainCaption.Name = "lblMainCaption"
        '
        'KARTPOUBindingSource
        '
        Me.KARTPOUBindingSource.DataMember = "uchet_info"
        Me.KARTPOUBindingSource.DataSource = Me.DS_POU1
        '
        'DS_POU1
        '
        Me.DS_POU1.DataSetName = "WDS_TORTEDEX"
        Me.DS_POU1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigator_POU
        '
        Me.BindingNavigator_POU.AddNewItem = Nothing
        Me.BindingNavigator_POU.BindingSource = Me.KARTPOUBindingSource
        Me.BindingNavigator_POU.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator_POU.CountItemFormat = "из: {0}"
        Me.BindingNavigator_POU.DeleteItem = Nothing
        resources.ApplyResources(Me.BindingNavigator_POU, "BindingNavigator_POU")
        Me.BindingNavigator_POU.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.ToolStripLabel1, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.BindingNavigator_POU.MoveFirstItem = Nothing
        Me.BindingNavigator_POU.MoveLastItem = Nothing
        Me.BindingNavigator_POU.MoveNextItem = Nothing
        Me.BindingNavigator_POU.MovePreviousItem = Nothing
        Me.BindingNavigator_POU.Name = "BindingNavigator_POU"
        Me.BindingNavigator_POU.PositionItem = Me.BindingNavigatorPositionItem
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        resources.ApplyResources(Me.BindingNavigatorCountItem, "BindingNavigatorCountItem")
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem, "BindingNavigatorMoveFirstItem")
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem, "BindingNavigatorMovePreviousItem")
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        resources.ApplyResources(Me.BindingNavigatorSeparator, "BindingNavigatorSeparator")
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        resources.ApplyResources(Me.ToolStripLabel1, "ToolStripLabel1")
        '
        'BindingNavigatorPositionItem
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem, "BindingNavigatorPositionItem")
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem, "BindingNavigatorMoveNextItem")
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        resources.ApplyResources(Me.BindingNavigatorSeparator1, "BindingNavigatorSeparator1")
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem, "BindingNavigatorMoveLastItem")
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        resources.ApplyResources(Me.BindingNavigatorSeparator2, "BindingNavigatorSeparator2")
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        '_SSTab2_TabPage4
        '
        Me._SSTab2_TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me._SSTab2_TabPage4.Controls.Add(Me.cmbAutoRegion)
        Me._SSTab2_TabPage4.Controls.Add(Me.Label6)
        Me._SSTab2_TabPage4.Controls.Add(Me.Label3)
        Me._SSTab2_TabPage4.Controls.Add(Me.Button1)
        Me._SSTab2_TabPage4.Controls.Add(Me.TextBox3)
        Me._SSTab2_TabPage4.Controls.Add(Me._Label2_2)
        Me._SSTab2_TabPage4.Controls.Add(Me.txtRNN)
        Me._SSTab2_TabPage4.Controls.Add(Me.GroupBox3)
        Me._SSTab2_TabPage4.Controls.Add(Me.TextBox2)
        resources.ApplyResources(Me._SSTab2_TabPage4, "_SSTab2_TabPage4")
        Me._SSTab2_TabPage4.Name = "_SSTab2_TabPage4"
        '
        'cmbAutoRegion
        '
        Me.cmbAutoRegion.BackColor = System.Drawing.Color.Bisque
        Me.cmbAutoRegion.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KARTPOUBindingSource, "region", True))
        Me.cmbAutoRegion.DataSource = Me.KARTPOUBindingSource
        Me.cmbAutoRegion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbAutoRegion.ForeColor = System.Drawing.Color.Maroon
        Me.cmbAutoRegion.FormattingEnabled = True
        resources.ApplyResources(Me.cmbAutoRegion, "cmbAutoRegion")
        Me.cmbAutoRegion.Name = "cmbAutoRegion"
        Me.cmbAutoRegion.TabStop = False
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Name = "Label6"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Name = "Label3"
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.Bisque
        Me.TextBox3.ForeColor = System.Drawing.Color.Maroon
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.TabStop = False
        '
        '_Label2_2
        '
        resources.ApplyResources(Me._Label2_2, "_Label2_2")
        Me._Label2_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_2.Name = "_Label2_2"
        '
        'txtRNN
        '
        Me.txtRNN.AcceptsReturn = True
        Me.txtRNN.BackColor = System.Drawing.Color.Bisque
        Me.txtRNN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRNN.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTPOUBindingSource, "rnn", True))
        Me.txtRNN.ForeColor = System.Drawing.Color.Maroon
        resources.ApplyResources(Me.txtRNN, "txtRNN")
        Me.txtRNN.Name = "txtRNN"
        Me.txtRNN.ReadOnly = True
        Me.txtRNN.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.TextBox1)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.AcceptsReturn = True
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTPOUBindingSource, "uid", True))
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.TabStop = False
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Name = "Label16"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTPOUBindingSource, "dateiz", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "G"))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Name = "Label18"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Name = "Label19"
        '
        'TextBox2
        '
        Me.TextBox2.AcceptsReturn = True
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTPOUBindingSource, "url", True))
        Me.TextBox2.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KARTPOUBindingSource, "fairgrounds", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'txtVsego
        '
        Me.txtVsego.AcceptsReturn = True
        Me.txtVsego.BackColor = System.Drawing.SystemColors.Window
        Me.txtVsego.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtVsego.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTPOUBindingSource, "outnum", True))
        Me.txtVsego.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.txtVsego, "txtVsego")
        Me.txtVsego.Name = "txtVsego"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Name = "Label4"
        '
        '_SSTab2_TabPage0
        '
        Me._SSTab2_TabPage0.BackColor = System.Drawing.SystemColors.Control
        Me._SSTab2_TabPage0.Controls.Add(Me.grpSmiName)
        Me._SSTab2_TabPage0.Controls.Add(Me.lblDescript)
        Me._SSTab2_TabPage0.Controls.Add(Me.cmbType)
        Me._SSTab2_TabPage0.Controls.Add(Me.Label23)
        Me._SSTab2_TabPage0.Controls.Add(Me.grpFullShortName)
        Me._SSTab2_TabPage0.Controls.Add(Me.grpContact)
        Me._SSTab2_TabPage0.Controls.Add(Me.txtDescript)
        Me._SSTab2_TabPage0.Controls.Add(Me.cmbATE)
        Me._SSTab2_TabPage0.Controls.Add(Me._Label18_0)
        Me._SSTab2_TabPage0.Controls.Add(Me.txtDateClose)
        Me._SSTab2_TabPage0.Controls.Add(Me.Label14)
        resources.ApplyResources(Me._SSTab2_TabPage0, "_SSTab2_TabPage0")
        Me._SSTab2_TabPage0.Name = "_SSTab2_TabPage0"
        '
        'grpSmiName
        '
        Me.grpSmiName.Controls.Add(Me.cmbRegion)
        Me.grpSmiName.Controls.Add(Me.Label24)
        Me.grpSmiName.Controls.Add(Me.txtIstochPol)
        Me.grpSmiName.Controls.Add(Me.txtIstochKr)
        Me.grpSmiName.Controls.Add(Me.Label22)
        Me.grpSmiName.Controls.Add(Me.Label25)
        resources.ApplyResources(Me.grpSmiName, "grpSmiName")
        Me.grpSmiName.Name = "grpSmiName"
        Me.grpSmiName.TabStop = False
        '
        'cmbRegion
        '
        Me.cmbRegion.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KARTPOUBindingSource, "region", True))
        Me.cmbRegion.DataSource = Me.KARTPOUBindingSource
        Me.cmbRegion.FormattingEnabled = True
        resources.ApplyResources(Me.cmbRegion, "cmbRegion")
        Me.cmbRegion.Name = "cmbRegion"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Name = "Label24"
        '
        'txtIstochPol
        '
        Me.txtIstochPol.AcceptsReturn = True
        resources.ApplyResources(Me.txtIstochPol, "txtIstochPol")
        Me.txtIstochPol.BackColor = System.Drawing.SystemColors.Window
        Me.txtIstochPol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtIstochPol.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTPOUBindingSource, "istochpol", True))
        Me.txtIstochPol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIstochPol.Name = "txtIstochPol"
        '
        'txtIstochKr
        '
        Me.txtIstochKr.AcceptsReturn = True
        resources.ApplyResources(Me.txtIstochKr, "txtIstochKr")
        Me.txtIstochKr.BackColor = System.Drawing.SystemColors.Window
        Me.txtIstochKr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtIstochKr.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTPOUBindingSource, "istochkr", True))
        Me.txtIstochKr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIstochKr.Name = "txtIstochKr"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Name = "Label22"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Name = "Label25"
        '
        'lblDescript
        '
        resources.ApplyResources(Me.lblDescript, "lblDescript")
        Me.lblDescript.BackColor = System.Drawing.SystemColors.Control
        Me.lblDescript.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDescript.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDescript.Name = "lblDescript"
        '
        'cmbType
        '
        Me.cmbType.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KARTPOUBindingSource, "pou_type", True))
        Me.cmbType.DataSource = Me.KARTPOUBindingSource
        Me.cmbType.FormattingEnabled = True
        resources.ApplyResources(Me.cmbType, "cmbType")
        Me.cmbType.Name = "cmbType"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Name = "Label23"
        '
        'grpFullShortName
        '
        Me.grpFullShortName.BackColor = System.Drawing.SystemColors.Control
        Me.grpFullShortName.Controls.Add(Me.cmbVIDDEJT)
        Me.grpFullShortName.Controls.Add(Me._Label2_4)
        Me.grpFullShortName.Controls.Add(Me.txtNameShort)
        Me.grpFullShortName.Controls.Add(Me.txtNameFull)
        Me.grpFullShortName.Controls.Add(Me._Label2_1)
        Me.grpFullShortName.Controls.Add(Me._Label2_0)
        Me.grpFullShortName.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.grpFullShortName, "grpFullShortName")
        Me.grpFullShortName.Name = "grpFullShortName"
        Me.grpFullShortName.TabStop = False
        '
        'cmbVIDDEJT
        '
        Me.cmbVIDDEJT.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KARTPOUBindingSource, "viddejt", True))
        Me.cmbVIDDEJT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVIDDEJT.FormattingEnabled = True
        resources.ApplyResources(Me.cmbVIDDEJT, "cmbVIDDEJT")
        Me.cmbVIDDEJT.Name = "cmbVIDDEJT"
        '
        '_Label2_4
        '
        Me._Label2_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me._Label2_4, "_Label2_4")
        Me._Label2_4.Name = "_Label2_4"
        '
        'txtNameShort
        '
        Me.txtNameShort.AcceptsReturn = True
        Me.txtNameShort.BackColor = System.Drawing.SystemColors.Window
        Me.txtNameShort.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNameShort.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTPOUBindingSource, "namekr", True))
        Me.txtNameShort.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.txtNameShort, "txtNameShort")
        Me.txtNameShort.Name = "txtNameShort"
        '
        'txtNameFull
        '
        Me.txtNameFull.AcceptsReturn = True
        Me.txtNameFull.BackColor = System.Drawing.SystemColors.Window
        Me.txtNameFull.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNameFull.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTPOUBindingSource, "namepol", True))
        Me.txtNameFull.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.txtNameFull, "txtNameFull")
        Me.txtNameFull.Name = "txtNameFull"
        '
        '_Label2_1
        '
        resources.ApplyResources(Me._Label2_1, "_Label2_1")
        Me._Label2_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_1.Name = "_Label2_1"
        '
        '_Label2_0
        '
        resources.ApplyResources(Me._Label2_0, "_Label2_0")
        Me._Label2_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_0.Name = "_Label2_0"
        '
        'grpContact
        '
        resources.ApplyResources(Me.grpContact, "grpContact")
        Me.grpContact.BackColor = System.Drawing.SystemColors.Control
        Me.grpContact.Controls.Add(Me.CheckBox2)
        Me.grpContact.Controls.Add(Me.Label13)
        Me.grpContact.Controls.Add(Me.txtAvatar)
        Me.grpContact.Controls.Add(Me.Label11)
        Me.grpContact.Controls.Add(Me.Label36)
        Me.grpContact.Controls.Add(Me.txtUrl)
        Me.grpContact.Controls.Add(Me.Label9)
        Me.grpContact.Controls.Add(Me.txtFax)
        Me.grpContact.Controls.Add(Me.Label1)
        Me.grpContact.Controls.Add(Me.Label10)
        Me.grpContact.Controls.Add(Me.cmbGorod)
        Me.grpContact.Controls.Add(Me.lblObl)
        Me.grpContact.Controls.Add(Me.txtSkype)
        Me.grpContact.Controls.Add(Me.Label20)
        Me.grpContact.Controls.Add(Me._Label2_6)
        Me.grpContact.Controls.Add(Me.cmbCat_UZ)
        Me.grpContact.Controls.Add(Me.txtVsego)
        Me.grpContact.Controls.Add(Me.Label4)
        Me.grpContact.Controls.Add(Me.cmbCategory)
        Me.grpContact.Controls.Add(Me.txtAgent)
        Me.grpContact.Controls.Add(Me.txtICQ)
        Me.grpContact.Controls.Add(Me.Label17)
        Me.grpContact.Controls.Add(Me.Label15)
        Me.grpContact.Controls.Add(Me.Label5)
        Me.grpContact.Controls.Add(Me.txtAdresPOU)
        Me.grpContact.Controls.Add(Me._Label18_1)
        Me.grpContact.Controls.Add(Me.txtMail)
        Me.grpContact.Controls.Add(Me.Label12)
        Me.grpContact.Controls.Add(Me.Label8)
        Me.grpContact.Controls.Add(Me.txtPhone1)
        Me.grpContact.Controls.Add(Me.txtPhone2)
        Me.grpContact.Controls.Add(Me.Label7)
        Me.grpContact.Controls.Add(Me.txtOtch)
        Me.grpContact.Controls.Add(Me.txtName)
        Me.grpContact.Controls.Add(Me.Label2)
        Me.grpContact.Controls.Add(Me.txtFamely)
        Me.grpContact.Name = "grpContact"
        Me.grpContact.TabStop = False
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Name = "Label13"
        '
        'txtAvatar
        '
        Me.txtAvatar.AcceptsReturn = True
        Me.txtAvatar.BackColor = System.Drawing.SystemColors.Window
        Me.txtAvatar.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAvatar.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTPOUBindingSource, "avatar", True))
        Me.txtAvatar.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.txtAvatar, "txtAvatar")
        Me.txtAvatar.Name = "txtAvatar"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Name = "Label11"
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Name = "Label36"
        '
        'txtUrl
        '
        Me.txtUrl.AcceptsReturn = True
        Me.txtUrl.BackColor = System.Drawing.SystemColors.Window
        Me.txtUrl.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUrl.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTPOUBindingSource, "adrwww", True))
        Me.txtUrl.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.txtUrl, "txtUrl")
        Me.txtUrl.Name = "txtUrl"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'txtFax
        '
        Me.txtFax.AcceptsReturn = True
        Me.txtFax.BackColor = System.Drawing.SystemColors.Window
        Me.txtFax.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTPOUBindingSource, "fax", True))
        Me.txtFax.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.txtFax, "txtFax")
        Me.txtFax.Name = "txtFax"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Name = "Label1"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label10.Name = "Label10"
        '
        'cmbGorod
        '
        Me.cmbGorod.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KARTPOUBindingSource, "gorod", True))
        Me.cmbGorod.DataSource = Me.KARTPOUBindingSource
        Me.cmbGorod.FormattingEnabled = True
        resources.ApplyResources(Me.cmbGorod, "cmbGorod")
        Me.cmbGorod.Name = "cmbGorod"
        '
        'lblObl
        '
        resources.ApplyResources(Me.lblObl, "lblObl")
        Me.lblObl.Name = "lblObl"
        '
        'txtSkype
        '
        Me.txtSkype.AcceptsReturn = True
        Me.txtSkype.BackColor = System.Drawing.SystemColors.Window
        Me.txtSkype.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSkype.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTPOUBindingSource, "skype", True))
        Me.txtSkype.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.txtSkype, "txtSkype")
        Me.txtSkype.Name = "txtSkype"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Name = "Label20"
        '
        '_Label2_6
        '
        resources.ApplyResources(Me._Label2_6, "_Label2_6")
        Me._Label2_6.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_6.ForeColor = System.Drawing.SystemColors.ControlDark
        Me._Label2_6.Name = "_Label2_6"
        '
        'cmbCat_UZ
        '
        Me.cmbCat_UZ.FormattingEnabled = True
        resources.ApplyResources(Me.cmbCat_UZ, "cmbCat_UZ")
        Me.cmbCat_UZ.Name = "cmbCat_UZ"
        '
        'cmbCategory
        '
        Me.cmbCategory.FormattingEnabled = True
        resources.ApplyResources(Me.cmbCategory, "cmbCategory")
        Me.cmbCategory.Name = "cmbCategory"
        '
        'txtAgent
        '
        Me.txtAgent.AcceptsReturn = True
        Me.txtAgent.BackColor = System.Drawing.SystemColors.Window
        Me.txtAgent.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAgent.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTPOUBindingSource, "agent", True))
        Me.txtAgent.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.txtAgent, "txtAgent")
        Me.txtAgent.Name = "txtAgent"
        '
        'txtICQ
        '
        Me.txtICQ.AcceptsReturn = True
        Me.txtICQ.BackColor = System.Drawing.SystemColors.Window
        Me.txtICQ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtICQ.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTPOUBindingSource, "icq", True))
        Me.txtICQ.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.txtICQ, "txtICQ")
        Me.txtICQ.Name = "txtICQ"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Name = "Label17"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Name = "Label15"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Name = "Label5"
        '
        'txtAdresPOU
        '
        Me.txtAdresPOU.AcceptsReturn = True
        Me.txtAdresPOU.BackColor = System.Drawing.SystemColors.Window
        Me.txtAdresPOU.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAdresPOU.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTPOUBindingSource, "address", True))
        Me.txtAdresPOU.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.txtAdresPOU, "txtAdresPOU")
        Me.txtAdresPOU.Name = "txtAdresPOU"
        '
        '_Label18_1
        '
        resources.ApplyResources(Me._Label18_1, "_Label18_1")
        Me._Label18_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label18_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label18_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label18_1.Name = "_Label18_1"
        '
        'txtMail
        '
        Me.txtMail.AcceptsReturn = True
        Me.txtMail.BackColor = System.Drawing.SystemColors.Window
        Me.txtMail.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTPOUBindingSource, "emailk", True))
        Me.txtMail.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.txtMail, "txtMail")
        Me.txtMail.Name = "txtMail"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'txtPhone1
        '
        Me.txtPhone1.AcceptsReturn = True
        Me.txtPhone1.BackColor = System.Drawing.SystemColors.Window
        Me.txtPhone1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPhone1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTPOUBindingSource, "phonek", True))
        Me.txtPhone1.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.txtPhone1, "txtPhone1")
        Me.txtPhone1.Name = "txtPhone1"
        '
        'txtPhone2
        '
        Me.txtPhone2.AcceptsReturn = True
        Me.txtPhone2.BackColor = System.Drawing.SystemColors.Window
        Me.txtPhone2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPhone2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTPOUBindingSource, "mobilk", True))
        Me.txtPhone2.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.txtPhone2, "txtPhone2")
        Me.txtPhone2.Name = "txtPhone2"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Name = "Label7"
        '
        'txtOtch
        '
        Me.txtOtch.AcceptsReturn = True
        Me.txtOtch.BackColor = System.Drawing.SystemColors.Window
        Me.txtOtch.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtch.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTPOUBindingSource, "otchk", True))
        Me.txtOtch.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.txtOtch, "txtOtch")
        Me.txtOtch.Name = "txtOtch"
        '
        'txtName
        '
        Me.txtName.AcceptsReturn = True
        Me.txtName.BackColor = System.Drawing.SystemColors.Window
        Me.txtName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTPOUBindingSource, "namek", True))
        Me.txtName.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.txtName, "txtName")
        Me.txtName.Name = "txtName"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Name = "Label2"
        '
        'txtFamely
        '
        Me.txtFamely.AcceptsReturn = True
        Me.txtFamely.BackColor = System.Drawing.SystemColors.Window
        Me.txtFamely.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFamely.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTPOUBindingSource, "familyk", True))
        Me.txtFamely.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.txtFamely, "txtFamely")
        Me.txtFamely.Name = "txtFamely"
        '
        'txtDescript
        '
        Me.txtDescript.AcceptsReturn = True
        resources.ApplyResources(Me.txtDescript, "txtDescript")
        Me.txtDescript.BackColor = System.Drawing.SystemColors.Window
        Me.txtDescript.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDescript.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTPOUBindingSource, "descript", True))
        Me.txtDescript.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDescript.Name = "txtDescript"
        '
        'cmbATE
        '
        Me.cmbATE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbATE.FormattingEnabled = True
        resources.ApplyResources(Me.cmbATE, "cmbATE")
        Me.cmbATE.Name = "cmbATE"
        '
        '_Label18_0
        '
        resources.ApplyResources(Me._Label18_0, "_Label18_0")
        Me._Label18_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label18_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label18_0.ForeColor = System.Drawing.SystemColors.ControlDark
        Me._Label18_0.Name = "_Label18_0"
        '
        'txtDateClose
        '
        resources.ApplyResources(Me.txtDateClose, "txtDateClose")
        Me.txtDateClose.Name = "txtDateClose"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label14.Name = "Label14"
        '
        'txtDATEBEG
        '
        Me.txtDATEBEG.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTPOUBindingSource, "datebeg", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "G"))
        resources.ApplyResources(Me.txtDATEBEG, "txtDATEBEG")
        Me.txtDATEBEG.Name = "txtDATEBEG"
        '
        'chkUnvisible
        '
        resources.ApplyResources(Me.chkUnvisible, "chkUnvisible")
        Me.chkUnvisible.BackColor = System.Drawing.Color.LightYellow
        Me.chkUnvisible.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KARTPOUBindingSource, "fl_visible", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.chkUnvisible.ForeColor = System.Drawing.Color.Black
        Me.chkUnvisible.Name = "chkUnvisible"
        Me.chkUnvisible.UseVisualStyleBackColor = False
        '
        'Label45
        '
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Name = "Label45"
        '
        'TabControl1
        '
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Controls.Add(Me._SSTab2_TabPage0)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me._SSTab2_TabPage4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.cmdRefresh)
        Me.TabPage2.Controls.Add(Me.btnUnSel_ALL)
        Me.TabPage2.Controls.Add(Me.btnSel_All)
        Me.TabPage2.Controls.Add(Me.btnRestArch)
        Me.TabPage2.Controls.Add(Me.BindingNavigator1)
        Me.TabPage2.Controls.Add(Me.DataGridView1)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        '
        'cmdRefresh
        '
        resources.ApplyResources(Me.cmdRefresh, "cmdRefresh")
        Me.cmdRefresh.Name = "cmdRefresh"
        Me.cmdRefresh.UseVisualStyleBackColor = True
        '
        'btnUnSel_ALL
        '
        resources.ApplyResources(Me.btnUnSel_ALL, "btnUnSel_ALL")
        Me.btnUnSel_ALL.Name = "btnUnSel_ALL"
        Me.btnUnSel_ALL.UseVisualStyleBackColor = True
        '
        'btnSel_All
        '
        resources.ApplyResources(Me.btnSel_All, "btnSel_All")
        Me.btnSel_All.Name = "btnSel_All"
        Me.btnSel_All.UseVisualStyleBackColor = True
        '
        'btnRestArch
        '
        resources.ApplyResources(Me.btnRestArch, "btnRestArch")
        Me.btnRestArch.BackColor = System.Drawing.SystemColors.Control
        Me.btnRestArch.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnRestArch.ForeColor = System.Drawing.Color.Purple
        Me.btnRestArch.Name = "btnRestArch"
        Me.btnRestArch.UseVisualStyleBackColor = False
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.KARTVAKBindingSource
        Me.BindingNavigator1.CountItem = Me.ToolStripLabel2
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel2, Me.ToolStripSeparator2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator3})
        resources.ApplyResources(Me.BindingNavigator1, "BindingNavigator1")
        Me.BindingNavigator1.MoveFirstItem = Me.ToolStripButton1
        Me.BindingNavigator1.MoveLastItem = Me.ToolStripButton4
        Me.BindingNavigator1.MoveNextItem = Me.ToolStripButton3
        Me.BindingNavigator1.MovePreviousItem = Me.ToolStripButton2
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.ToolStripTextBox1
        '
        'KARTVAKBindingSource
        '
        Me.KARTVAKBindingSource.DataMember = "archiv_vac"
        Me.KARTVAKBindingSource.DataSource = Me.DS_POU1
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        resources.ApplyResources(Me.ToolStripLabel2, "ToolStripLabel2")
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton1, "ToolStripButton1")
        Me.ToolStripButton1.Name = "ToolStripButton1"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton2, "ToolStripButton2")
        Me.ToolStripButton2.Name = "ToolStripButton2"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'ToolStripTextBox1
        '
        resources.ApplyResources(Me.ToolStripTextBox1, "ToolStripTextBox1")
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton3, "ToolStripButton3")
        Me.ToolStripButton3.Name = "ToolStripButton3"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton4, "ToolStripButton4")
        Me.ToolStripButton4.Name = "ToolStripButton4"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.DataGridView1, "DataGridView1")
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FL_SEL, Me.PounameDataGridViewTextBoxColumn, Me.ProfnameDataGridViewTextBoxColumn, Me.UTPROF, Me.kolvak, Me.oplatafrom, Me.oplatato, Me.pou_gorod, Me.pou_region, Me.date_add, Me.DATEIZ, Me.idvacansy})
        Me.DataGridView1.DataSource = Me.KARTVAKBindingSource
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle19
        '
        'FL_SEL
        '
        Me.FL_SEL.DataPropertyName = "FL_SEL"
        resources.ApplyResources(Me.FL_SEL, "FL_SEL")
        Me.FL_SEL.Name = "FL_SEL"
        '
        'PounameDataGridViewTextBoxColumn
        '
        Me.PounameDataGridViewTextBoxColumn.DataPropertyName = "pou_name"
        resources.ApplyResources(Me.PounameDataGridViewTextBoxColumn, "PounameDataGridViewTextBoxColumn")
        Me.PounameDataGridViewTextBoxColumn.Name = "PounameDataGridViewTextBoxColumn"
        Me.PounameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProfnameDataGridViewTextBoxColumn
        '
        Me.ProfnameDataGridViewTextBoxColumn.DataPropertyName = "prof_name"
        resources.ApplyResources(Me.ProfnameDataGridViewTextBoxColumn, "ProfnameDataGridViewTextBoxColumn")
        Me.ProfnameDataGridViewTextBoxColumn.Name = "ProfnameDataGridViewTextBoxColumn"
        Me.ProfnameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UTPROF
        '
        Me.UTPROF.DataPropertyName = "utprof"
        resources.ApplyResources(Me.UTPROF, "UTPROF")
        Me.UTPROF.Name = "UTPROF"
        Me.UTPROF.ReadOnly = True
        '
        'kolvak
        '
        Me.kolvak.DataPropertyName = "kolvak"
        resources.ApplyResources(Me.kolvak, "kolvak")
        Me.kolvak.Name = "kolvak"
        Me.kolvak.ReadOnly = True
        '
        'oplatafrom
        '
        Me.oplatafrom.DataPropertyName = "oplatafrom"
        resources.ApplyResources(Me.oplatafrom, "oplatafrom")
        Me.oplatafrom.Name = "oplatafrom"
        Me.oplatafrom.ReadOnly = True
        '
        'oplatato
        '
        Me.oplatato.DataPropertyName = "oplatato"
        resources.ApplyResources(Me.oplatato, "oplatato")
        Me.oplatato.Name = "oplatato"
        Me.oplatato.ReadOnly = True
        '
        'pou_gorod
        '
        Me.pou_gorod.DataPropertyName = "pou_gorod"
        resources.ApplyResources(Me.pou_gorod, "pou_gorod")
        Me.pou_gorod.Name = "pou_gorod"
        Me.pou_gorod.ReadOnly = True
        '
        'pou_region
        '
        Me.pou_region.DataPropertyName = "pou_region"
        resources.ApplyResources(Me.pou_region, "pou_region")
        Me.pou_region.Name = "pou_region"
        Me.pou_region.ReadOnly = True
        '
        'date_add
        '
        Me.date_add.DataPropertyName = "date_add"
        DataGridViewCellStyle14.Format = "G"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.date_add.DefaultCellStyle = DataGridViewCellStyle14
        resources.ApplyResources(Me.date_add, "date_add")
        Me.date_add.Name = "date_add"
        Me.date_add.ReadOnly = True
        '
        'DATEIZ
        '
        Me.DATEIZ.DataPropertyName = "DATEIZ"
        DataGridViewCellStyle15.Format = "G"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.DATEIZ.DefaultCellStyle = DataGridViewCellStyle15
        resources.ApplyResources(Me.DATEIZ, "DATEIZ")
        Me.DATEIZ.Name = "DATEIZ"
        Me.DATEIZ.ReadOnly = True
        '
        'idvacansy
        '
        Me.idvacansy.DataPropertyName = "idvacansy"
        resources.ApplyResources(Me.idvacansy, "idvacansy")
        Me.idvacansy.Name = "idvacansy"
        '
        'txtPOU
        '
        Me.txtPOU.BackColor = System.Drawing.Color.Bisque
        Me.txtPOU.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTPOUBindingSource, "deVIDDEJT", True))
        Me.txtPOU.ForeColor = System.Drawing.Color.Maroon
        resources.ApplyResources(Me.txtPOU, "txtPOU")
        Me.txtPOU.Name = "txtPOU"
        Me.txtPOU.ReadOnly = True
        Me.txtPOU.TabStop = False
        '
        'btnGetVed
        '
        resources.ApplyResources(Me.btnGetVed, "btnGetVed")
        Me.btnGetVed.Name = "btnGetVed"
        Me.btnGetVed.UseVisualStyleBackColor = True
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Name = "Label21"
        '
        'chkNoVisible
        '
        resources.ApplyResources(Me.chkNoVisible, "chkNoVisible")
        Me.chkNoVisible.BackColor = System.Drawing.SystemColors.Window
        Me.chkNoVisible.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KARTPOUBindingSource, "fl_visible", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.chkNoVisible.Name = "chkNoVisible"
        Me.chkNoVisible.UseVisualStyleBackColor = False
        '
        'chkYarmarka
        '
        resources.ApplyResources(Me.chkYarmarka, "chkYarmarka")
        Me.chkYarmarka.BackColor = System.Drawing.SystemColors.Control
        Me.chkYarmarka.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KARTPOUBindingSource, "fairgrounds", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.chkYarmarka.Name = "chkYarmarka"
        Me.chkYarmarka.UseVisualStyleBackColor = False
        '
        '_Label2_5
        '
        resources.ApplyResources(Me._Label2_5, "_Label2_5")
        Me._Label2_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_5.Name = "_Label2_5"
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.Name = "Label38"
        '
        'txtCODKDP
        '
        Me.txtCODKDP.BackColor = System.Drawing.Color.Bisque
        Me.txtCODKDP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTPOUBindingSource, "NPP", True))
        Me.txtCODKDP.ForeColor = System.Drawing.Color.Maroon
        resources.ApplyResources(Me.txtCODKDP, "txtCODKDP")
        Me.txtCODKDP.Name = "txtCODKDP"
        Me.txtCODKDP.ReadOnly = True
        Me.txtCODKDP.TabStop = False
        '
        '_Label18_3
        '
        resources.ApplyResources(Me._Label18_3, "_Label18_3")
        Me._Label18_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label18_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label18_3.ForeColor = System.Drawing.SystemColors.ControlDark
        Me._Label18_3.Name = "_Label18_3"
        '
        '_Label18_4
        '
        resources.ApplyResources(Me._Label18_4, "_Label18_4")
        Me._Label18_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label18_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label18_4.ForeColor = System.Drawing.SystemColors.ControlDark
        Me._Label18_4.Name = "_Label18_4"
        '
        'txtProezd
        '
        Me.txtProezd.AcceptsReturn = True
        Me.txtProezd.BackColor = System.Drawing.SystemColors.Window
        Me.txtProezd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtProezd.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.txtProezd, "txtProezd")
        Me.txtProezd.Name = "txtProezd"
        '
        'txtPost
        '
        Me.txtPost.AcceptsReturn = True
        Me.txtPost.BackColor = System.Drawing.SystemColors.Window
        Me.txtPost.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPost.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.txtPost, "txtPost")
        Me.txtPost.Name = "txtPost"
        '
        'lblNameInfo
        '
        Me.lblNameInfo.BackColor = System.Drawing.SystemColors.Control
        Me.lblNameInfo.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.lblNameInfo, "lblNameInfo")
        Me.lblNameInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNameInfo.Name = "lblNameInfo"
        '
        'frmCardPOU
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.txtDATEBEG)
        Me.Controls.Add(Me.lblNameInfo)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.txtCODKDP)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.chkUnvisible)
        Me.Controls.Add(Me.BindingNavigator_POU)
        Me.Controls.Add(Me.Picture3)
        Me.Controls.Add(Me.lblMainCaption)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.KeyPreview = True
        Me.Name = "frmCardPOU"
        Me.Picture3.ResumeLayout(False)
        CType(Me.KARTPOUBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_POU1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator_POU, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator_POU.ResumeLayout(False)
        Me.BindingNavigator_POU.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me._SSTab2_TabPage4.ResumeLayout(False)
        Me._SSTab2_TabPage4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me._SSTab2_TabPage0.ResumeLayout(False)
        Me._SSTab2_TabPage0.PerformLayout()
        Me.grpSmiName.ResumeLayout(False)
        Me.grpSmiName.PerformLayout()
        Me.grpFullShortName.ResumeLayout(False)
        Me.grpFullShortName.PerformLayout()
        Me.grpContact.ResumeLayout(False)
        Me.grpContact.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.KARTVAKBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
