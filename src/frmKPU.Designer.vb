<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKPU
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkNoVisible As System.Windows.Forms.CheckBox
    Friend WithEvents chkYarmarka As System.Windows.Forms.CheckBox
    Friend WithEvents cmbATE As System.Windows.Forms.ComboBox
    Friend WithEvents txtDateClose As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtDateOpen As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cmbCat_UZ As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCategory As System.Windows.Forms.ComboBox
    Friend WithEvents txtCODKDP As System.Windows.Forms.TextBox
    Friend WithEvents txtPOU As System.Windows.Forms.TextBox
    Friend WithEvents btnGetVed As System.Windows.Forms.Button

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents DS_KPU As PelreTec.DalreTroService.WDS_TORTEDEX
    Friend WithEvents KARTKPUBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
 
    Friend WithEvents BindingNavigator_KPU As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lblMainCaption As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
 
    Friend WithEvents cmbSex As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtLastName As System.Windows.Forms.TextBox
    Friend WithEvents txtDateOfBirth As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtPatronomicName As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstName As System.Windows.Forms.TextBox
    Friend WithEvents cmbGorod As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbCODUROBR As System.Windows.Forms.ComboBox
    Friend WithEvents txtdeKVAL As System.Windows.Forms.TextBox
    Friend WithEvents txtdeSPEC As System.Windows.Forms.TextBox
    Friend WithEvents cmdSpec As System.Windows.Forms.Button
    Friend WithEvents txtSUBSP As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents JAZBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents gdJAZ As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage

    Friend WithEvents txtNAME_KVAL As System.Windows.Forms.TextBox
    Friend WithEvents btnRESUME As System.Windows.Forms.Button
    Friend WithEvents lblObl As System.Windows.Forms.Label
    Friend WithEvents chkSexVozr As System.Windows.Forms.CheckBox
    Friend WithEvents grpContact As System.Windows.Forms.GroupBox
    Friend WithEvents grpFullShortName As System.Windows.Forms.GroupBox
    Friend WithEvents NPPTextBox As System.Windows.Forms.TextBox
    Friend WithEvents txtDATEBEG As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cmbType As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAutoRegion As System.Windows.Forms.ComboBox
    Friend WithEvents cmbGragdan As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents RESUMEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents gdPROF As System.Windows.Forms.DataGridView

 
    Friend WithEvents RESUMEBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents chkUnvisible As System.Windows.Forms.CheckBox
    Friend WithEvents ARCHIV_RESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents grdArch As System.Windows.Forms.DataGridView
  
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents btnPROF_NAME As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents UTPROFDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmbGraf As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents cmbPostojan As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents txtMinZarp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtStaglet As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtStagMes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtKolRes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATEBEGDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmbprod_hran As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents btnUnSel_ALL As System.Windows.Forms.Button
    Friend WithEvents btnSel_All As System.Windows.Forms.Button
    Friend WithEvents Label29 As System.Windows.Forms.Label
 
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbLANG As System.Windows.Forms.DataGridViewComboBoxColumn

    Friend WithEvents cmbVLJAZ As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents cmbSex2 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSex2 As System.Windows.Forms.Label
    Friend WithEvents lblDateOfBirth2 As System.Windows.Forms.Label
    Friend WithEvents chkSexVozr2 As System.Windows.Forms.CheckBox
    Friend WithEvents txtDateOfBirth2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cmbRegion As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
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
    Friend WithEvents cmdRefresh As System.Windows.Forms.Button
    Friend WithEvents chkFL_SEL As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents txtPROF_NAME_arc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UTPROFDataGridViewTextBoxColumn_arc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmbGraf_arc As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents cmbPostojan_arc As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents txtMinZarp_arc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtStaglet_arc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtStagMes_arc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtKolRes_arc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATEBEGDataGridViewTextBoxColumn_arc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmbprod_hran_arc As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents NPP As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
