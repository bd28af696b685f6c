<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCardPOU
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    Public WithEvents cmdAdd As System.Windows.Forms.Button
    Public WithEvents cmdDelete As System.Windows.Forms.Button
    Public WithEvents cmdClose As System.Windows.Forms.Button
    Public WithEvents cmdVak As System.Windows.Forms.Button
    Public WithEvents Picture3 As System.Windows.Forms.Panel
    Public WithEvents lblMainCaption As System.Windows.Forms.Label
    Friend WithEvents BindingNavigator_POU As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents DS_POU1 As PelreTec.DalreTroService.WDS_TORTEDEX
    Friend WithEvents KARTPOUBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents cbCODUSTR As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents CODUSLDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cbCODVDEJAT As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents clmCODVID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRRUKDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents FAMELYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OTCHESDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PHONEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRKPHONEDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents cmbATE As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCat_UZ As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCategory As System.Windows.Forms.ComboBox
    Friend WithEvents txtDateClose As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtPOU As System.Windows.Forms.TextBox
    Friend WithEvents btnGetVed As System.Windows.Forms.Button
    Friend WithEvents chkNoVisible As System.Windows.Forms.CheckBox
    Friend WithEvents chkYarmarka As System.Windows.Forms.CheckBox
    Friend WithEvents cmbVIDDEJT As System.Windows.Forms.ComboBox
    Friend WithEvents grpContact As System.Windows.Forms.GroupBox
    Friend WithEvents lblObl As System.Windows.Forms.Label
    Friend WithEvents cmbGorod As System.Windows.Forms.ComboBox
    Friend WithEvents txtCODKDP As System.Windows.Forms.TextBox
    Friend WithEvents cmbType As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUnvisible As System.Windows.Forms.CheckBox
    Friend WithEvents txtDATEBEG As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cmbAutoRegion As System.Windows.Forms.ComboBox
    Friend WithEvents grpSmiName As System.Windows.Forms.GroupBox
    Friend WithEvents cmbRegion As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents KARTVAKBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents btnUnSel_ALL As System.Windows.Forms.Button
    Friend WithEvents btnSel_All As System.Windows.Forms.Button
    Friend WithEvents cmdRefresh As System.Windows.Forms.Button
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
    Friend WithEvents idvacansy As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
