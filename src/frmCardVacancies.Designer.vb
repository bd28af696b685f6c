Partial Class frmCardVacancies
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCardVacancies))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.picButtons = New System.Windows.Forms.Panel
        Me.cmdClose = New System.Windows.Forms.Button
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdAnalog = New System.Windows.Forms.Button
        Me.SSTab1 = New System.Windows.Forms.TabControl
        Me._SSTab1_TabPage0 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtStagMes = New System.Windows.Forms.TextBox
        Me.KARTVAKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_VAK1 = New PelreTec.DalreTroService.WDS_TORTEDEX
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtStag = New System.Windows.Forms.TextBox
        Me.cmbCODUROBR = New System.Windows.Forms.ComboBox
        Me.txtdeKVAL = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtdeSPEC = New System.Windows.Forms.TextBox
        Me.cmdSpec = New System.Windows.Forms.Button
        Me.txtSUBSP = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtNAME_KVAL = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblNameInfo = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtDATEBEG = New System.Windows.Forms.MaskedTextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me._Label2_4 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtPlace = New System.Windows.Forms.TextBox
        Me.btnDolg = New System.Windows.Forms.Button
        Me.Label20 = New System.Windows.Forms.Label
        Me.cmbDolgnost = New System.Windows.Forms.ComboBox
        Me.cmbPeriod = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.lblVakForPou = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtMinZarp = New System.Windows.Forms.TextBox
        Me.txtVsego = New System.Windows.Forms.TextBox
        Me.txtMaxZarp = New System.Windows.Forms.TextBox
        Me._Label33_1 = New System.Windows.Forms.Label
        Me._Label33_0 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtUtoch = New System.Windows.Forms.TextBox
        Me.cmdOpenProekt = New System.Windows.Forms.Button
        Me.txtNAME_PROEKT = New System.Windows.Forms.TextBox
        Me.lblNAME_PROEKT = New System.Windows.Forms.Label
        Me.btnProf = New System.Windows.Forms.Button
        Me.cmbGraf = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.cmbPostojan = New System.Windows.Forms.ComboBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtProf = New System.Windows.Forms.TextBox
        Me.btnGetPou = New System.Windows.Forms.Button
        Me.txtPou = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtOnYear = New System.Windows.Forms.TextBox
        Me.txtFromYear = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me._SSTab1_TabPage1 = New System.Windows.Forms.TabPage
        Me.cmbPROFUR = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtNAV = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.gdJAZ = New System.Windows.Forms.DataGridView
        Me.cmbLANG = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.cmbVLJAZ = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.JAZBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._SSTab1_TabPage2 = New System.Windows.Forms.TabPage
        Me.txtZnat = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtDOLG_OB = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me._SSTab1_TabPage3 = New System.Windows.Forms.TabPage
        Me.cmbAutoRegion = New System.Windows.Forms.ComboBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.lblObl = New System.Windows.Forms.Label
        Me.cmbRegion = New System.Windows.Forms.ComboBox
        Me._Label18_1 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.txtCODKDP = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Frame5 = New System.Windows.Forms.GroupBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.lblCODAB = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me._Label37_2 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtURL = New System.Windows.Forms.TextBox
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtCODV = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.picButtons.SuspendLayout()
        Me.SSTab1.SuspendLayout()
        Me._SSTab1_TabPage0.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.KARTVAKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_VAK1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me._SSTab1_TabPage1.SuspendLayout()
        CType(Me.gdJAZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JAZBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._SSTab1_TabPage2.SuspendLayout()
        Me._SSTab1_TabPage3.SuspendLayout()
        Me.Frame5.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picButtons
        '
        resources.ApplyResources(Me.picButtons, "picButtons")
        Me.picButtons.BackColor = System.Drawing.SystemColors.Control
        Me.picButtons.Controls.Add(Me.cmdClose)
        Me.picButtons.Controls.Add(Me.cmdPrint)
        Me.picButtons.Controls.Add(Me.cmdDelete)
        Me.picButtons.Controls.Add(Me.cmdAdd)
        Me.picButtons.Controls.Add(Me.cmdSave)
        Me.picButtons.Cursor = System.Windows.Forms.Cursors.Default
        Me.picButtons.ForeColor = System.Drawing.SystemColors.WindowText
        Me.picButtons.Name = "picButtons"
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClose.ForeColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.cmdClose, "cmdClose")
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'cmdPrint
        '
        Me.cmdPrint.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPrint.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.cmdPrint, "cmdPrint")
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.UseVisualStyleBackColor = False
        '
        'cmdDelete
        '
        Me.cmdDelete.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDelete.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDelete.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.cmdDelete, "cmdDelete")
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.TabStop = False
        Me.cmdDelete.UseVisualStyleBackColor = False
        '
        'cmdAdd
        '
        Me.cmdAdd.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAdd.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAdd.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.cmdAdd, "cmdAdd")
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.UseVisualStyleBackColor = False
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSave.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.cmdSave, "cmdSave")
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.UseVisualStyleBackColor = False
        '
        'cmdAnalog
        '
        Me.cmdAnalog.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAnalog.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAnalog.ForeColor = System.Drawing.SystemColors.AppWorkspace
        resources.ApplyResources(Me.cmdAnalog, "cmdAnalog")
        Me.cmdAnalog.Name = "cmdAnalog"
        Me.cmdAnalog.UseVisualStyleBackColor = False
        '
        'SSTab1
        '
        resources.ApplyResources(Me.SSTab1, "SSTab1")
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage0)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage1)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage2)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage3)
        Me.SSTab1.Name = "SSTab1"
        Me.SSTab1.SelectedIndex = 0
        '
        '_SSTab1_TabPage0
        '
        Me._SSTab1_TabPage0.BackColor = System.Drawing.SystemColors.Control
        Me._SSTab1_TabPage0.Controls.Add(Me.GroupBox2)
        Me._SSTab1_TabPage0.Controls.Add(Me.GroupBox1)
        Me._SSTab1_TabPage0.Controls.Add(Me.GroupBox4)
        resources.ApplyResources(Me._SSTab1_TabPage0, "_SSTab1_TabPage0")
        Me._SSTab1_TabPage0.Name = "_SSTab1_TabPage0"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.txtStagMes)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.txtStag)
        Me.GroupBox2.Controls.Add(Me.cmbCODUROBR)
        Me.GroupBox2.Controls.Add(Me.txtdeKVAL)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.txtdeSPEC)
        Me.GroupBox2.Controls.Add(Me.cmdSpec)
        Me.GroupBox2.Controls.Add(Me.txtSUBSP)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.txtNAME_KVAL)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        '
        'txtStagMes
        '
        Me.txtStagMes.AcceptsReturn = True
        Me.txtStagMes.BackColor = System.Drawing.SystemColors.Window
        Me.txtStagMes.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStagMes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTVAKBindingSource, "stag_mes", True))
        Me.txtStagMes.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.txtStagMes, "txtStagMes")
        Me.txtStagMes.Name = "txtStagMes"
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
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'txtStag
        '
        Me.txtStag.AcceptsReturn = True
        Me.txtStag.BackColor = System.Drawing.SystemColors.Window
        Me.txtStag.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStag.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTVAKBindingSource, "stag_let", True))
        Me.txtStag.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.txtStag, "txtStag")
        Me.txtStag.Name = "txtStag"
        '
        'cmbCODUROBR
        '
        Me.cmbCODUROBR.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KARTVAKBindingSource, "urobr", True))
        Me.cmbCODUROBR.FormattingEnabled = True
        resources.ApplyResources(Me.cmbCODUROBR, "cmbCODUROBR")
        Me.cmbCODUROBR.Name = "cmbCODUROBR"
        '
        'txtdeKVAL
        '
        Me.txtdeKVAL.BackColor = System.Drawing.Color.White
        Me.txtdeKVAL.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTVAKBindingSource, "deKVAL", True))
        Me.txtdeKVAL.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.txtdeKVAL, "txtdeKVAL")
        Me.txtdeKVAL.Name = "txtdeKVAL"
        Me.txtdeKVAL.ReadOnly = True
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Name = "Label5"
        '
        'txtdeSPEC
        '
        Me.txtdeSPEC.BackColor = System.Drawing.Color.White
        Me.txtdeSPEC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTVAKBindingSource, "deSPEC", True))
        Me.txtdeSPEC.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.txtdeSPEC, "txtdeSPEC")
        Me.txtdeSPEC.Name = "txtdeSPEC"
        Me.txtdeSPEC.ReadOnly = True
        Me.txtdeSPEC.TabStop = False
        '
        'cmdSpec
        '
        resources.ApplyResources(Me.cmdSpec, "cmdSpec")
        Me.cmdSpec.Name = "cmdSpec"
        Me.cmdSpec.UseVisualStyleBackColor = True
        '
        'txtSUBSP
        '
        Me.txtSUBSP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTVAKBindingSource, "NAME_SUBSP", True))
        resources.ApplyResources(Me.txtSUBSP, "txtSUBSP")
        Me.txtSUBSP.Name = "txtSUBSP"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'txtNAME_KVAL
        '
        Me.txtNAME_KVAL.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTVAKBindingSource, "NAME_KVAL", True))
        resources.ApplyResources(Me.txtNAME_KVAL, "txtNAME_KVAL")
        Me.txtNAME_KVAL.Name = "txtNAME_KVAL"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblNameInfo)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.txtDATEBEG)
        Me.GroupBox1.Controls.Add(Me.Label45)
        Me.GroupBox1.Controls.Add(Me._Label2_4)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.txtPlace)
        Me.GroupBox1.Controls.Add(Me.btnDolg)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.cmbDolgnost)
        Me.GroupBox1.Controls.Add(Me.cmbPeriod)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.lblVakForPou)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtMinZarp)
        Me.GroupBox1.Controls.Add(Me.txtVsego)
        Me.GroupBox1.Controls.Add(Me.txtMaxZarp)
        Me.GroupBox1.Controls.Add(Me._Label33_1)
        Me.GroupBox1.Controls.Add(Me._Label33_0)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txtUtoch)
        Me.GroupBox1.Controls.Add(Me.cmdOpenProekt)
        Me.GroupBox1.Controls.Add(Me.txtNAME_PROEKT)
        Me.GroupBox1.Controls.Add(Me.lblNAME_PROEKT)
        Me.GroupBox1.Controls.Add(Me.cmdAnalog)
        Me.GroupBox1.Controls.Add(Me.btnProf)
        Me.GroupBox1.Controls.Add(Me.cmbGraf)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.cmbPostojan)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.txtProf)
        Me.GroupBox1.Controls.Add(Me.btnGetPou)
        Me.GroupBox1.Controls.Add(Me.txtPou)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'lblNameInfo
        '
        Me.lblNameInfo.BackColor = System.Drawing.SystemColors.Control
        Me.lblNameInfo.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.lblNameInfo, "lblNameInfo")
        Me.lblNameInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNameInfo.Name = "lblNameInfo"
        '
        'GroupBox3
        '
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'txtDATEBEG
        '
        Me.txtDATEBEG.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTVAKBindingSource, "date_add", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "G"))
        resources.ApplyResources(Me.txtDATEBEG, "txtDATEBEG")
        Me.txtDATEBEG.Name = "txtDATEBEG"
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.Name = "Label45"
        '
        '_Label2_4
        '
        Me._Label2_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me._Label2_4, "_Label2_4")
        Me._Label2_4.Name = "_Label2_4"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Name = "Label13"
        '
        'txtPlace
        '
        Me.txtPlace.BackColor = System.Drawing.SystemColors.Window
        Me.txtPlace.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPlace.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTVAKBindingSource, "placerab", True))
        Me.txtPlace.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.txtPlace, "txtPlace")
        Me.txtPlace.Name = "txtPlace"
        '
        'btnDolg
        '
        resources.ApplyResources(Me.btnDolg, "btnDolg")
        Me.btnDolg.Name = "btnDolg"
        Me.btnDolg.UseVisualStyleBackColor = True
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Name = "Label20"
        '
        'cmbDolgnost
        '
        Me.cmbDolgnost.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KARTVAKBindingSource, "doljnost", True))
        Me.cmbDolgnost.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbDolgnost.FormattingEnabled = True
        resources.ApplyResources(Me.cmbDolgnost, "cmbDolgnost")
        Me.cmbDolgnost.Name = "cmbDolgnost"
        Me.cmbDolgnost.TabStop = False
        '
        'cmbPeriod
        '
        Me.cmbPeriod.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KARTVAKBindingSource, "prod_hran", True))
        Me.cmbPeriod.FormattingEnabled = True
        resources.ApplyResources(Me.cmbPeriod, "cmbPeriod")
        Me.cmbPeriod.Name = "cmbPeriod"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Name = "Label17"
        '
        'lblVakForPou
        '
        Me.lblVakForPou.BackColor = System.Drawing.SystemColors.Control
        Me.lblVakForPou.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVakForPou.ForeColor = System.Drawing.Color.DarkBlue
        resources.ApplyResources(Me.lblVakForPou, "lblVakForPou")
        Me.lblVakForPou.Name = "lblVakForPou"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Name = "Label6"
        '
        'txtMinZarp
        '
        Me.txtMinZarp.BackColor = System.Drawing.SystemColors.Window
        Me.txtMinZarp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMinZarp.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTVAKBindingSource, "oplatafrom", True))
        Me.txtMinZarp.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.txtMinZarp, "txtMinZarp")
        Me.txtMinZarp.Name = "txtMinZarp"
        '
        'txtVsego
        '
        Me.txtVsego.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTVAKBindingSource, "kolvak", True))
        resources.ApplyResources(Me.txtVsego, "txtVsego")
        Me.txtVsego.Name = "txtVsego"
        '
        'txtMaxZarp
        '
        Me.txtMaxZarp.BackColor = System.Drawing.SystemColors.Window
        Me.txtMaxZarp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMaxZarp.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTVAKBindingSource, "oplatato", True))
        Me.txtMaxZarp.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.txtMaxZarp, "txtMaxZarp")
        Me.txtMaxZarp.Name = "txtMaxZarp"
        '
        '_Label33_1
        '
        Me._Label33_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label33_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label33_1.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me._Label33_1, "_Label33_1")
        Me._Label33_1.Name = "_Label33_1"
        '
        '_Label33_0
        '
        Me._Label33_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label33_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label33_0.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me._Label33_0, "_Label33_0")
        Me._Label33_0.Name = "_Label33_0"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Name = "Label9"
        '
        'txtUtoch
        '
        Me.txtUtoch.BackColor = System.Drawing.SystemColors.Window
        Me.txtUtoch.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUtoch.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTVAKBindingSource, "utprof", True))
        Me.txtUtoch.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.txtUtoch, "txtUtoch")
        Me.txtUtoch.Name = "txtUtoch"
        '
        'cmdOpenProekt
        '
        resources.ApplyResources(Me.cmdOpenProekt, "cmdOpenProekt")
        Me.cmdOpenProekt.Name = "cmdOpenProekt"
        Me.cmdOpenProekt.UseVisualStyleBackColor = True
        '
        'txtNAME_PROEKT
        '
        Me.txtNAME_PROEKT.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.txtNAME_PROEKT, "txtNAME_PROEKT")
        Me.txtNAME_PROEKT.Name = "txtNAME_PROEKT"
        Me.txtNAME_PROEKT.ReadOnly = True
        '
        'lblNAME_PROEKT
        '
        Me.lblNAME_PROEKT.BackColor = System.Drawing.SystemColors.Control
        Me.lblNAME_PROEKT.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.lblNAME_PROEKT, "lblNAME_PROEKT")
        Me.lblNAME_PROEKT.ForeColor = System.Drawing.Color.DarkGray
        Me.lblNAME_PROEKT.Name = "lblNAME_PROEKT"
        '
        'btnProf
        '
        resources.ApplyResources(Me.btnProf, "btnProf")
        Me.btnProf.Name = "btnProf"
        Me.btnProf.UseVisualStyleBackColor = True
        '
        'cmbGraf
        '
        Me.cmbGraf.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.cmbGraf.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KARTVAKBindingSource, "graf", True))
        Me.cmbGraf.FormattingEnabled = True
        resources.ApplyResources(Me.cmbGraf, "cmbGraf")
        Me.cmbGraf.Name = "cmbGraf"
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.BackColor = System.Drawing.SystemColors.Control
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Name = "Label34"
        '
        'cmbPostojan
        '
        Me.cmbPostojan.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KARTVAKBindingSource, "zan", True))
        Me.cmbPostojan.FormattingEnabled = True
        resources.ApplyResources(Me.cmbPostojan, "cmbPostojan")
        Me.cmbPostojan.Name = "cmbPostojan"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Name = "Label19"
        '
        'txtProf
        '
        Me.txtProf.BackColor = System.Drawing.SystemColors.Window
        Me.txtProf.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTVAKBindingSource, "prof_name", True))
        resources.ApplyResources(Me.txtProf, "txtProf")
        Me.txtProf.Name = "txtProf"
        Me.txtProf.ReadOnly = True
        Me.txtProf.TabStop = False
        '
        'btnGetPou
        '
        resources.ApplyResources(Me.btnGetPou, "btnGetPou")
        Me.btnGetPou.Name = "btnGetPou"
        Me.btnGetPou.UseVisualStyleBackColor = True
        '
        'txtPou
        '
        Me.txtPou.BackColor = System.Drawing.SystemColors.Window
        Me.txtPou.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTVAKBindingSource, "pou_name", True))
        resources.ApplyResources(Me.txtPou, "txtPou")
        Me.txtPou.Name = "txtPou"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtOnYear)
        Me.GroupBox4.Controls.Add(Me.txtFromYear)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.ForeColor = System.Drawing.Color.DarkGray
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'txtOnYear
        '
        Me.txtOnYear.AcceptsReturn = True
        Me.txtOnYear.BackColor = System.Drawing.SystemColors.Window
        Me.txtOnYear.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOnYear.ForeColor = System.Drawing.Color.DarkGray
        resources.ApplyResources(Me.txtOnYear, "txtOnYear")
        Me.txtOnYear.Name = "txtOnYear"
        '
        'txtFromYear
        '
        Me.txtFromYear.AcceptsReturn = True
        Me.txtFromYear.BackColor = System.Drawing.SystemColors.Window
        Me.txtFromYear.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFromYear.ForeColor = System.Drawing.Color.DarkGray
        resources.ApplyResources(Me.txtFromYear, "txtFromYear")
        Me.txtFromYear.Name = "txtFromYear"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.Color.DarkGray
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.Color.DarkGray
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        '_SSTab1_TabPage1
        '
        Me._SSTab1_TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me._SSTab1_TabPage1.Controls.Add(Me.cmbPROFUR)
        Me._SSTab1_TabPage1.Controls.Add(Me.Label10)
        Me._SSTab1_TabPage1.Controls.Add(Me.txtNAV)
        Me._SSTab1_TabPage1.Controls.Add(Me.Label7)
        Me._SSTab1_TabPage1.Controls.Add(Me.Label27)
        Me._SSTab1_TabPage1.Controls.Add(Me.gdJAZ)
        resources.ApplyResources(Me._SSTab1_TabPage1, "_SSTab1_TabPage1")
        Me._SSTab1_TabPage1.Name = "_SSTab1_TabPage1"
        '
        'cmbPROFUR
        '
        Me.cmbPROFUR.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KARTVAKBindingSource, "stag", True))
        Me.cmbPROFUR.FormattingEnabled = True
        resources.ApplyResources(Me.cmbPROFUR, "cmbPROFUR")
        Me.cmbPROFUR.Name = "cmbPROFUR"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Name = "Label10"
        '
        'txtNAV
        '
        Me.txtNAV.AcceptsReturn = True
        resources.ApplyResources(Me.txtNAV, "txtNAV")
        Me.txtNAV.BackColor = System.Drawing.SystemColors.Window
        Me.txtNAV.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNAV.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTVAKBindingSource, "treb_kval", True))
        Me.txtNAV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNAV.Name = "txtNAV"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Name = "Label27"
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
        resources.ApplyResources(Me.gdJAZ, "gdJAZ")
        Me.gdJAZ.Name = "gdJAZ"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gdJAZ.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        '
        'cmbLANG
        '
        Me.cmbLANG.DataPropertyName = "LANG"
        resources.ApplyResources(Me.cmbLANG, "cmbLANG")
        Me.cmbLANG.Name = "cmbLANG"
        Me.cmbLANG.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.cmbLANG.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'cmbVLJAZ
        '
        Me.cmbVLJAZ.DataPropertyName = "LEVEL"
        resources.ApplyResources(Me.cmbVLJAZ, "cmbVLJAZ")
        Me.cmbVLJAZ.Name = "cmbVLJAZ"
        Me.cmbVLJAZ.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.cmbVLJAZ.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'JAZBindingSource
        '
        Me.JAZBindingSource.AllowNew = True
        Me.JAZBindingSource.DataMember = "inyaz"
        Me.JAZBindingSource.DataSource = Me.DS_VAK1
        '
        '_SSTab1_TabPage2
        '
        Me._SSTab1_TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me._SSTab1_TabPage2.Controls.Add(Me.txtZnat)
        Me._SSTab1_TabPage2.Controls.Add(Me.Label18)
        Me._SSTab1_TabPage2.Controls.Add(Me.txtDOLG_OB)
        Me._SSTab1_TabPage2.Controls.Add(Me.Label32)
        resources.ApplyResources(Me._SSTab1_TabPage2, "_SSTab1_TabPage2")
        Me._SSTab1_TabPage2.Name = "_SSTab1_TabPage2"
        '
        'txtZnat
        '
        Me.txtZnat.AcceptsReturn = True
        Me.txtZnat.BackColor = System.Drawing.SystemColors.Window
        Me.txtZnat.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZnat.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTVAKBindingSource, "dolg_znat", True))
        Me.txtZnat.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.txtZnat, "txtZnat")
        Me.txtZnat.Name = "txtZnat"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Name = "Label18"
        '
        'txtDOLG_OB
        '
        Me.txtDOLG_OB.AcceptsReturn = True
        resources.ApplyResources(Me.txtDOLG_OB, "txtDOLG_OB")
        Me.txtDOLG_OB.BackColor = System.Drawing.SystemColors.Window
        Me.txtDOLG_OB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDOLG_OB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTVAKBindingSource, "dolg_obyaz", True))
        Me.txtDOLG_OB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDOLG_OB.Name = "txtDOLG_OB"
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Name = "Label32"
        '
        '_SSTab1_TabPage3
        '
        Me._SSTab1_TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me._SSTab1_TabPage3.Controls.Add(Me.cmbAutoRegion)
        Me._SSTab1_TabPage3.Controls.Add(Me.Label59)
        Me._SSTab1_TabPage3.Controls.Add(Me.lblObl)
        Me._SSTab1_TabPage3.Controls.Add(Me.cmbRegion)
        Me._SSTab1_TabPage3.Controls.Add(Me._Label18_1)
        Me._SSTab1_TabPage3.Controls.Add(Me.Label55)
        Me._SSTab1_TabPage3.Controls.Add(Me.txtCODKDP)
        Me._SSTab1_TabPage3.Controls.Add(Me.Label38)
        Me._SSTab1_TabPage3.Controls.Add(Me.Frame5)
        Me._SSTab1_TabPage3.Controls.Add(Me.txtURL)
        resources.ApplyResources(Me._SSTab1_TabPage3, "_SSTab1_TabPage3")
        Me._SSTab1_TabPage3.Name = "_SSTab1_TabPage3"
        '
        'cmbAutoRegion
        '
        Me.cmbAutoRegion.BackColor = System.Drawing.Color.Bisque
        Me.cmbAutoRegion.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KARTVAKBindingSource, "pou_region", True))
        Me.cmbAutoRegion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbAutoRegion.ForeColor = System.Drawing.Color.Maroon
        Me.cmbAutoRegion.FormattingEnabled = True
        resources.ApplyResources(Me.cmbAutoRegion, "cmbAutoRegion")
        Me.cmbAutoRegion.Name = "cmbAutoRegion"
        Me.cmbAutoRegion.TabStop = False
        '
        'Label59
        '
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.BackColor = System.Drawing.SystemColors.Control
        Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Name = "Label59"
        '
        'lblObl
        '
        resources.ApplyResources(Me.lblObl, "lblObl")
        Me.lblObl.Name = "lblObl"
        '
        'cmbRegion
        '
        Me.cmbRegion.BackColor = System.Drawing.Color.Bisque
        Me.cmbRegion.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KARTVAKBindingSource, "pou_gorod", True))
        Me.cmbRegion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbRegion.ForeColor = System.Drawing.Color.Maroon
        resources.ApplyResources(Me.cmbRegion, "cmbRegion")
        Me.cmbRegion.Name = "cmbRegion"
        Me.cmbRegion.TabStop = False
        Me.cmbRegion.Tag = "'$04'"
        '
        '_Label18_1
        '
        resources.ApplyResources(Me._Label18_1, "_Label18_1")
        Me._Label18_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label18_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label18_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label18_1.Name = "_Label18_1"
        '
        'Label55
        '
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.BackColor = System.Drawing.SystemColors.Control
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Name = "Label55"
        '
        'txtCODKDP
        '
        Me.txtCODKDP.BackColor = System.Drawing.Color.Bisque
        Me.txtCODKDP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTVAKBindingSource, "NPP", True))
        Me.txtCODKDP.ForeColor = System.Drawing.Color.Maroon
        resources.ApplyResources(Me.txtCODKDP, "txtCODKDP")
        Me.txtCODKDP.Name = "txtCODKDP"
        Me.txtCODKDP.ReadOnly = True
        Me.txtCODKDP.TabStop = False
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Name = "Label38"
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.SystemColors.Control
        Me.Frame5.Controls.Add(Me.Label61)
        Me.Frame5.Controls.Add(Me.Label60)
        Me.Frame5.Controls.Add(Me.Label25)
        Me.Frame5.Controls.Add(Me.Label24)
        Me.Frame5.Controls.Add(Me.Label21)
        Me.Frame5.Controls.Add(Me.lblCODAB)
        Me.Frame5.Controls.Add(Me.Label12)
        Me.Frame5.Controls.Add(Me._Label37_2)
        Me.Frame5.Controls.Add(Me.Label14)
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Frame5, "Frame5")
        Me.Frame5.Name = "Frame5"
        Me.Frame5.TabStop = False
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.SystemColors.Control
        Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label61.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTVAKBindingSource, "show_count", True))
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label61.Name = "Label61"
        '
        'Label60
        '
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.BackColor = System.Drawing.SystemColors.Control
        Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label60.Name = "Label60"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTVAKBindingSource, "DATEIZ", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "G"))
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Name = "Label25"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Name = "Label24"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Name = "Label21"
        '
        'lblCODAB
        '
        Me.lblCODAB.BackColor = System.Drawing.SystemColors.Control
        Me.lblCODAB.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCODAB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTVAKBindingSource, "uid", True))
        resources.ApplyResources(Me.lblCODAB, "lblCODAB")
        Me.lblCODAB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCODAB.Name = "lblCODAB"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTVAKBindingSource, "date_end", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "G"))
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Name = "Label12"
        '
        '_Label37_2
        '
        resources.ApplyResources(Me._Label37_2, "_Label37_2")
        Me._Label37_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label37_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label37_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label37_2.Name = "_Label37_2"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Name = "Label14"
        '
        'txtURL
        '
        Me.txtURL.AcceptsReturn = True
        Me.txtURL.BackColor = System.Drawing.SystemColors.Window
        Me.txtURL.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtURL.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTVAKBindingSource, "url", True))
        Me.txtURL.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.txtURL, "txtURL")
        Me.txtURL.Name = "txtURL"
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.KARTVAKBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.CountItemFormat = "из: {0}"
        Me.BindingNavigator1.DeleteItem = Nothing
        resources.ApplyResources(Me.BindingNavigator1, "BindingNavigator1")
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.ToolStripLabel1, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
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
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        resources.ApplyResources(Me.BindingNavigatorSeparator1, "BindingNavigatorSeparator1")
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem, "BindingNavigatorMoveNextItem")
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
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
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Name = "Label1"
        '
        'txtCODV
        '
        Me.txtCODV.BackColor = System.Drawing.Color.Bisque
        Me.txtCODV.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KARTVAKBindingSource, "idvacansy", True))
        Me.txtCODV.ForeColor = System.Drawing.Color.Maroon
        resources.ApplyResources(Me.txtCODV, "txtCODV")
        Me.txtCODV.Name = "txtCODV"
        Me.txtCODV.ReadOnly = True
        Me.txtCODV.TabStop = False
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Name = "Label37"
        '
        'frmCardVacancies
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.txtCODV)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SSTab1)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.picButtons)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.KeyPreview = True
        Me.Name = "frmCardVacancies"
        Me.picButtons.ResumeLayout(False)
        Me.SSTab1.ResumeLayout(False)
        Me._SSTab1_TabPage0.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.KARTVAKBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_VAK1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me._SSTab1_TabPage1.ResumeLayout(False)
        Me._SSTab1_TabPage1.PerformLayout()
        CType(Me.gdJAZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JAZBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me._SSTab1_TabPage2.ResumeLayout(False)
        Me._SSTab1_TabPage2.PerformLayout()
        Me._SSTab1_TabPage3.ResumeLayout(False)
        Me._SSTab1_TabPage3.PerformLayout()
        Me.Frame5.ResumeLayout(False)
        Me.Frame5.PerformLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
