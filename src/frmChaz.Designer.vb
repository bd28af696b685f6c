<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChaz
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmChaz))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPageVak = New System.Windows.Forms.TabPage
        Me.GroupBoxKolVak = New System.Windows.Forms.GroupBox
        Me.KOLVAkBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.KOLVAKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WdS_TORTEDEX1 = New PelreTec.DalreTroService.WDS_TORTEDEX
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.txtTotalVak = New System.Windows.Forms.TextBox
        Me.lblTotalVak = New System.Windows.Forms.Label
        Me.GroupBoxDateVak = New System.Windows.Forms.GroupBox
        Me.DATEVAKBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.DATEVakBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.lblVak = New System.Windows.Forms.Label
        Me.dgDATESVED_Vak = New System.Windows.Forms.DataGridView
        Me.DATESVED = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SELBUTTON = New System.Windows.Forms.DataGridViewButtonColumn
        Me.dgKolvak = New System.Windows.Forms.DataGridView
        Me.PROFNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KOLVAKDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabPageRes = New System.Windows.Forms.TabPage
        Me.GroupBoxProfRes = New System.Windows.Forms.GroupBox
        Me.KOLRESBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.KOLRESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.txtTotalRes = New System.Windows.Forms.TextBox
        Me.lblTotalRes = New System.Windows.Forms.Label
        Me.GroupBoxDateRes = New System.Windows.Forms.GroupBox
        Me.DATERESBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem1 = New System.Windows.Forms.ToolStripButton
        Me.DATERESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.dgDATESVED_Res = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewButtonColumn1 = New System.Windows.Forms.DataGridViewButtonColumn
        Me.dgKolres = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblRes = New System.Windows.Forms.Label
        Me.cmdClose = New System.Windows.Forms.Button
        Me.txtVak = New System.Windows.Forms.TextBox
        Me.txtRes = New System.Windows.Forms.TextBox
        Me.lblVakTime = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPageVak.SuspendLayout()
        Me.GroupBoxKolVak.SuspendLayout()
        CType(Me.KOLVAkBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KOLVAkBindingNavigator.SuspendLayout()
        CType(Me.KOLVAKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WdS_TORTEDEX1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxDateVak.SuspendLayout()
        CType(Me.DATEVAKBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DATEVAKBindingNavigator.SuspendLayout()
        CType(Me.DATEVakBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgDATESVED_Vak, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgKolvak, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageRes.SuspendLayout()
        Me.GroupBoxProfRes.SuspendLayout()
        CType(Me.KOLRESBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KOLRESBindingNavigator.SuspendLayout()
        CType(Me.KOLRESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxDateRes.SuspendLayout()
        CType(Me.DATERESBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DATERESBindingNavigator.SuspendLayout()
        CType(Me.DATERESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgDATESVED_Res, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgKolres, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPageVak)
        Me.TabControl1.Controls.Add(Me.TabPageRes)
        Me.TabControl1.Location = New System.Drawing.Point(10, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(913, 449)
        Me.TabControl1.TabIndex = 0
        '
        'TabPageVak
        '
        Me.TabPageVak.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageVak.Controls.Add(Me.lblVakTime)
        Me.TabPageVak.Controls.Add(Me.txtVak)
        Me.TabPageVak.Controls.Add(Me.GroupBoxKolVak)
        Me.TabPageVak.Controls.Add(Me.txtTotalVak)
        Me.TabPageVak.Controls.Add(Me.lblTotalVak)
        Me.TabPageVak.Controls.Add(Me.GroupBoxDateVak)
        Me.TabPageVak.Controls.Add(Me.lblVak)
        Me.TabPageVak.Controls.Add(Me.dgDATESVED_Vak)
        Me.TabPageVak.Controls.Add(Me.dgKolvak)
        Me.TabPageVak.Location = New System.Drawing.Point(4, 22)
        Me.TabPageVak.Name = "TabPageVak"
        Me.TabPageVak.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageVak.Size = New System.Drawing.Size(905, 423)
        Me.TabPageVak.TabIndex = 0
        Me.TabPageVak.Text = "Вакансии"
        '
        'GroupBoxKolVak
        '
        Me.GroupBoxKolVak.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxKolVak.Controls.Add(Me.KOLVAkBindingNavigator)
        Me.GroupBoxKolVak.Location = New System.Drawing.Point(328, 375)
        Me.GroupBoxKolVak.Name = "GroupBoxKolVak"
        Me.GroupBoxKolVak.Size = New System.Drawing.Size(350, 33)
        Me.GroupBoxKolVak.TabIndex = 13
        Me.GroupBoxKolVak.TabStop = False
        '
        'KOLVAkBindingNavigator
        '
        Me.KOLVAkBindingNavigator.AddNewItem = Me.ToolStripButton7
        Me.KOLVAkBindingNavigator.BindingSource = Me.KOLVAKBindingSource
        Me.KOLVAkBindingNavigator.CountItem = Me.ToolStripLabel2
        Me.KOLVAkBindingNavigator.DeleteItem = Me.ToolStripButton8
        Me.KOLVAkBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.KOLVAkBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton9, Me.ToolStripButton10, Me.ToolStripSeparator4, Me.ToolStripTextBox2, Me.ToolStripLabel2, Me.ToolStripSeparator5, Me.ToolStripButton11, Me.ToolStripButton12, Me.ToolStripSeparator6, Me.ToolStripButton7, Me.ToolStripButton8})
        Me.KOLVAkBindingNavigator.Location = New System.Drawing.Point(3, 5)
        Me.KOLVAkBindingNavigator.MoveFirstItem = Me.ToolStripButton9
        Me.KOLVAkBindingNavigator.MoveLastItem = Me.ToolStripButton12
        Me.KOLVAkBindingNavigator.MoveNextItem = Me.ToolStripButton11
        Me.KOLVAkBindingNavigator.MovePreviousItem = Me.ToolStripButton10
        Me.KOLVAkBindingNavigator.Name = "KOLVAkBindingNavigator"
        Me.KOLVAkBindingNavigator.PositionItem = Me.ToolStripTextBox2
        Me.KOLVAkBindingNavigator.Size = New System.Drawing.Size(344, 25)
        Me.KOLVAkBindingNavigator.TabIndex = 9
        Me.KOLVAkBindingNavigator.Text = "BindingNavigator1"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton7.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton7.Text = "Add new"
        '
        'KOLVAKBindingSource
        '
        Me.KOLVAKBindingSource.DataMember = "kolvakres"
        Me.KOLVAKBindingSource.DataSource = Me.WdS_TORTEDEX1
        Me.KOLVAKBindingSource.Filter = "REC_TYPE = 1"
        '
        'WdS_TORTEDEX1
        '
        Me.WdS_TORTEDEX1.DataSetName = "WDS_TORTEDEX"
        Me.WdS_TORTEDEX1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripLabel2.Text = "of {0}"
        Me.ToolStripLabel2.ToolTipText = "Total number of items"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton8.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton8.Text = "Delete"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton9.Image = CType(resources.GetObject("ToolStripButton9.Image"), System.Drawing.Image)
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton9.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton9.Text = "Move first"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton10.Image = CType(resources.GetObject("ToolStripButton10.Image"), System.Drawing.Image)
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton10.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton10.Text = "Move previous"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.AccessibleName = "Position"
        Me.ToolStripTextBox2.AutoSize = False
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(50, 21)
        Me.ToolStripTextBox2.Text = "0"
        Me.ToolStripTextBox2.ToolTipText = "Current position"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton11.Image = CType(resources.GetObject("ToolStripButton11.Image"), System.Drawing.Image)
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton11.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton11.Text = "Move next"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton12.Image = CType(resources.GetObject("ToolStripButton12.Image"), System.Drawing.Image)
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton12.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton12.Text = "Move last"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'txtTotalVak
        '
        Me.txtTotalVak.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalVak.Location = New System.Drawing.Point(775, 377)
        Me.txtTotalVak.Name = "txtTotalVak"
        Me.txtTotalVak.Size = New System.Drawing.Size(69, 20)
        Me.txtTotalVak.TabIndex = 12
        '
        'lblTotalVak
        '
        Me.lblTotalVak.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotalVak.AutoSize = True
        Me.lblTotalVak.Location = New System.Drawing.Point(684, 380)
        Me.lblTotalVak.Name = "lblTotalVak"
        Me.lblTotalVak.Size = New System.Drawing.Size(91, 13)
        Me.lblTotalVak.TabIndex = 11
        Me.lblTotalVak.Text = "Итого вакансий:"
        '
        'GroupBoxDateVak
        '
        Me.GroupBoxDateVak.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxDateVak.Controls.Add(Me.DATEVAKBindingNavigator)
        Me.GroupBoxDateVak.Location = New System.Drawing.Point(23, 375)
        Me.GroupBoxDateVak.Name = "GroupBoxDateVak"
        Me.GroupBoxDateVak.Size = New System.Drawing.Size(261, 33)
        Me.GroupBoxDateVak.TabIndex = 10
        Me.GroupBoxDateVak.TabStop = False
        '
        'DATEVAKBindingNavigator
        '
        Me.DATEVAKBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.DATEVAKBindingNavigator.BindingSource = Me.DATEVakBindingSource
        Me.DATEVAKBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.DATEVAKBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.DATEVAKBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DATEVAKBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem})
        Me.DATEVAKBindingNavigator.Location = New System.Drawing.Point(3, 5)
        Me.DATEVAKBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.DATEVAKBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.DATEVAKBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.DATEVAKBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.DATEVAKBindingNavigator.Name = "DATEVAKBindingNavigator"
        Me.DATEVAKBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.DATEVAKBindingNavigator.Size = New System.Drawing.Size(255, 25)
        Me.DATEVAKBindingNavigator.TabIndex = 9
        Me.DATEVAKBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'DATEVakBindingSource
        '
        Me.DATEVakBindingSource.DataMember = "datesved"
        Me.DATEVakBindingSource.DataSource = Me.WdS_TORTEDEX1
        Me.DATEVakBindingSource.Filter = "REC_TYPE = 1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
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
        'lblVak
        '
        Me.lblVak.AutoSize = True
        Me.lblVak.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblVak.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblVak.Location = New System.Drawing.Point(240, 2)
        Me.lblVak.Name = "lblVak"
        Me.lblVak.Size = New System.Drawing.Size(116, 25)
        Me.lblVak.TabIndex = 4
        Me.lblVak.Text = "Вакансии"
        '
        'dgDATESVED_Vak
        '
        Me.dgDATESVED_Vak.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgDATESVED_Vak.AutoGenerateColumns = False
        Me.dgDATESVED_Vak.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgDATESVED_Vak.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DATESVED, Me.SELBUTTON})
        Me.dgDATESVED_Vak.DataSource = Me.DATEVakBindingSource
        Me.dgDATESVED_Vak.Location = New System.Drawing.Point(23, 38)
        Me.dgDATESVED_Vak.Name = "dgDATESVED_Vak"
        Me.dgDATESVED_Vak.RowHeadersWidth = 30
        Me.dgDATESVED_Vak.Size = New System.Drawing.Size(261, 331)
        Me.dgDATESVED_Vak.TabIndex = 3
        '
        'DATESVED
        '
        Me.DATESVED.DataPropertyName = "DATE_SVED"
        Me.DATESVED.HeaderText = "Дата сведений"
        Me.DATESVED.Name = "DATESVED"
        Me.DATESVED.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DATESVED.Width = 110
        '
        'SELBUTTON
        '
        Me.SELBUTTON.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SELBUTTON.DataPropertyName = "SELBUTTON"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.DarkGreen
        Me.SELBUTTON.DefaultCellStyle = DataGridViewCellStyle1
        Me.SELBUTTON.HeaderText = "Выбор даты"
        Me.SELBUTTON.Name = "SELBUTTON"
        '
        'dgKolvak
        '
        Me.dgKolvak.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgKolvak.AutoGenerateColumns = False
        Me.dgKolvak.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgKolvak.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PROFNAMEDataGridViewTextBoxColumn, Me.KOLVAKDataGridViewTextBoxColumn})
        Me.dgKolvak.DataSource = Me.KOLVAKBindingSource
        Me.dgKolvak.Location = New System.Drawing.Point(328, 38)
        Me.dgKolvak.Name = "dgKolvak"
        Me.dgKolvak.Size = New System.Drawing.Size(516, 331)
        Me.dgKolvak.TabIndex = 2
        '
        'PROFNAMEDataGridViewTextBoxColumn
        '
        Me.PROFNAMEDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PROFNAMEDataGridViewTextBoxColumn.DataPropertyName = "PROF_NAME"
        Me.PROFNAMEDataGridViewTextBoxColumn.HeaderText = "Профессия"
        Me.PROFNAMEDataGridViewTextBoxColumn.Name = "PROFNAMEDataGridViewTextBoxColumn"
        '
        'KOLVAKDataGridViewTextBoxColumn
        '
        Me.KOLVAKDataGridViewTextBoxColumn.DataPropertyName = "KOLVAK"
        Me.KOLVAKDataGridViewTextBoxColumn.HeaderText = "Количество"
        Me.KOLVAKDataGridViewTextBoxColumn.Name = "KOLVAKDataGridViewTextBoxColumn"
        Me.KOLVAKDataGridViewTextBoxColumn.Width = 70
        '
        'TabPageRes
        '
        Me.TabPageRes.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageRes.Controls.Add(Me.Label1)
        Me.TabPageRes.Controls.Add(Me.txtRes)
        Me.TabPageRes.Controls.Add(Me.GroupBoxProfRes)
        Me.TabPageRes.Controls.Add(Me.txtTotalRes)
        Me.TabPageRes.Controls.Add(Me.lblTotalRes)
        Me.TabPageRes.Controls.Add(Me.GroupBoxDateRes)
        Me.TabPageRes.Controls.Add(Me.dgDATESVED_Res)
        Me.TabPageRes.Controls.Add(Me.dgKolres)
        Me.TabPageRes.Controls.Add(Me.lblRes)
        Me.TabPageRes.Location = New System.Drawing.Point(4, 22)
        Me.TabPageRes.Name = "TabPageRes"
        Me.TabPageRes.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageRes.Size = New System.Drawing.Size(905, 423)
        Me.TabPageRes.TabIndex = 1
        Me.TabPageRes.Text = "Резюме"
        '
        'GroupBoxProfRes
        '
        Me.GroupBoxProfRes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxProfRes.Controls.Add(Me.KOLRESBindingNavigator)
        Me.GroupBoxProfRes.Location = New System.Drawing.Point(328, 375)
        Me.GroupBoxProfRes.Name = "GroupBoxProfRes"
        Me.GroupBoxProfRes.Size = New System.Drawing.Size(350, 33)
        Me.GroupBoxProfRes.TabIndex = 15
        Me.GroupBoxProfRes.TabStop = False
        '
        'KOLRESBindingNavigator
        '
        Me.KOLRESBindingNavigator.AddNewItem = Me.ToolStripButton1
        Me.KOLRESBindingNavigator.BindingSource = Me.KOLRESBindingSource
        Me.KOLRESBindingNavigator.CountItem = Me.ToolStripLabel1
        Me.KOLRESBindingNavigator.DeleteItem = Me.ToolStripButton2
        Me.KOLRESBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.KOLRESBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripSeparator3, Me.ToolStripButton1, Me.ToolStripButton2})
        Me.KOLRESBindingNavigator.Location = New System.Drawing.Point(3, 5)
        Me.KOLRESBindingNavigator.MoveFirstItem = Me.ToolStripButton3
        Me.KOLRESBindingNavigator.MoveLastItem = Me.ToolStripButton6
        Me.KOLRESBindingNavigator.MoveNextItem = Me.ToolStripButton5
        Me.KOLRESBindingNavigator.MovePreviousItem = Me.ToolStripButton4
        Me.KOLRESBindingNavigator.Name = "KOLRESBindingNavigator"
        Me.KOLRESBindingNavigator.PositionItem = Me.ToolStripTextBox1
        Me.KOLRESBindingNavigator.Size = New System.Drawing.Size(344, 25)
        Me.KOLRESBindingNavigator.TabIndex = 10
        Me.KOLRESBindingNavigator.Text = "BindingNavigatorRes"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Add new"
        '
        'KOLRESBindingSource
        '
        Me.KOLRESBindingSource.DataMember = "kolvakres"
        Me.KOLRESBindingSource.DataSource = Me.WdS_TORTEDEX1
        Me.KOLRESBindingSource.Filter = "REC_TYPE = 2"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripLabel1.Text = "of {0}"
        Me.ToolStripLabel1.ToolTipText = "Total number of items"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Delete"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Move first"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Move previous"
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
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "Move next"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "Move last"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'txtTotalRes
        '
        Me.txtTotalRes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalRes.Location = New System.Drawing.Point(775, 377)
        Me.txtTotalRes.Name = "txtTotalRes"
        Me.txtTotalRes.Size = New System.Drawing.Size(69, 20)
        Me.txtTotalRes.TabIndex = 14
        '
        'lblTotalRes
        '
        Me.lblTotalRes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotalRes.AutoSize = True
        Me.lblTotalRes.Location = New System.Drawing.Point(684, 380)
        Me.lblTotalRes.Name = "lblTotalRes"
        Me.lblTotalRes.Size = New System.Drawing.Size(83, 13)
        Me.lblTotalRes.TabIndex = 13
        Me.lblTotalRes.Text = "Итого резюме:"
        '
        'GroupBoxDateRes
        '
        Me.GroupBoxDateRes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxDateRes.Controls.Add(Me.DATERESBindingNavigator)
        Me.GroupBoxDateRes.Location = New System.Drawing.Point(23, 375)
        Me.GroupBoxDateRes.Name = "GroupBoxDateRes"
        Me.GroupBoxDateRes.Size = New System.Drawing.Size(261, 33)
        Me.GroupBoxDateRes.TabIndex = 11
        Me.GroupBoxDateRes.TabStop = False
        '
        'DATERESBindingNavigator
        '
        Me.DATERESBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem1
        Me.DATERESBindingNavigator.BindingSource = Me.DATERESBindingSource
        Me.DATERESBindingNavigator.CountItem = Me.BindingNavigatorCountItem1
        Me.DATERESBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem1
        Me.DATERESBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DATERESBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5, Me.BindingNavigatorAddNewItem1, Me.BindingNavigatorDeleteItem1})
        Me.DATERESBindingNavigator.Location = New System.Drawing.Point(3, 5)
        Me.DATERESBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.DATERESBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.DATERESBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.DATERESBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.DATERESBindingNavigator.Name = "DATERESBindingNavigator"
        Me.DATERESBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem1
        Me.DATERESBindingNavigator.Size = New System.Drawing.Size(255, 25)
        Me.DATERESBindingNavigator.TabIndex = 10
        Me.DATERESBindingNavigator.Text = "BindingNavigatorRes"
        '
        'BindingNavigatorAddNewItem1
        '
        Me.BindingNavigatorAddNewItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem1.Image = CType(resources.GetObject("BindingNavigatorAddNewItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem1.Name = "BindingNavigatorAddNewItem1"
        Me.BindingNavigatorAddNewItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem1.Text = "Add new"
        '
        'DATERESBindingSource
        '
        Me.DATERESBindingSource.DataMember = "datesved"
        Me.DATERESBindingSource.DataSource = Me.WdS_TORTEDEX1
        Me.DATERESBindingSource.Filter = "REC_TYPE = 2"
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem1.Text = "of {0}"
        Me.BindingNavigatorCountItem1.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem1
        '
        Me.BindingNavigatorDeleteItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem1.Image = CType(resources.GetObject("BindingNavigatorDeleteItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem1.Name = "BindingNavigatorDeleteItem1"
        Me.BindingNavigatorDeleteItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem1.Text = "Delete"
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
        'dgDATESVED_Res
        '
        Me.dgDATESVED_Res.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgDATESVED_Res.AutoGenerateColumns = False
        Me.dgDATESVED_Res.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgDATESVED_Res.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewButtonColumn1})
        Me.dgDATESVED_Res.DataSource = Me.DATERESBindingSource
        Me.dgDATESVED_Res.Location = New System.Drawing.Point(23, 38)
        Me.dgDATESVED_Res.Name = "dgDATESVED_Res"
        Me.dgDATESVED_Res.RowHeadersWidth = 30
        Me.dgDATESVED_Res.Size = New System.Drawing.Size(261, 331)
        Me.dgDATESVED_Res.TabIndex = 7
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "DATE_SVED"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Дата сведений"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn1.Width = 110
        '
        'DataGridViewButtonColumn1
        '
        Me.DataGridViewButtonColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewButtonColumn1.DataPropertyName = "SELBUTTON"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.DarkBlue
        Me.DataGridViewButtonColumn1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewButtonColumn1.HeaderText = "Выбор даты"
        Me.DataGridViewButtonColumn1.Name = "DataGridViewButtonColumn1"
        '
        'dgKolres
        '
        Me.dgKolres.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgKolres.AutoGenerateColumns = False
        Me.dgKolres.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgKolres.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.dgKolres.DataSource = Me.KOLRESBindingSource
        Me.dgKolres.Location = New System.Drawing.Point(328, 38)
        Me.dgKolres.Name = "dgKolres"
        Me.dgKolres.Size = New System.Drawing.Size(516, 331)
        Me.dgKolres.TabIndex = 6
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "PROF_NAME"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Профессия"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "KOLRES"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Количество"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 70
        '
        'lblRes
        '
        Me.lblRes.AutoSize = True
        Me.lblRes.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblRes.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblRes.Location = New System.Drawing.Point(240, 2)
        Me.lblRes.Name = "lblRes"
        Me.lblRes.Size = New System.Drawing.Size(105, 25)
        Me.lblRes.TabIndex = 5
        Me.lblRes.Text = "Резюме "
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClose.ForeColor = System.Drawing.Color.Red
        Me.cmdClose.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdClose.Location = New System.Drawing.Point(830, 467)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClose.Size = New System.Drawing.Size(93, 32)
        Me.cmdClose.TabIndex = 8
        Me.cmdClose.Text = "Закрыть"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'txtVak
        '
        Me.txtVak.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVak.Location = New System.Drawing.Point(393, 7)
        Me.txtVak.Name = "txtVak"
        Me.txtVak.Size = New System.Drawing.Size(100, 20)
        Me.txtVak.TabIndex = 14
        '
        'txtRes
        '
        Me.txtRes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRes.Location = New System.Drawing.Point(394, 7)
        Me.txtRes.Name = "txtRes"
        Me.txtRes.Size = New System.Drawing.Size(100, 20)
        Me.txtRes.TabIndex = 16
        '
        'lblVakTime
        '
        Me.lblVakTime.AutoSize = True
        Me.lblVakTime.Location = New System.Drawing.Point(362, 11)
        Me.lblVakTime.Name = "lblVakTime"
        Me.lblVakTime.Size = New System.Drawing.Size(19, 13)
        Me.lblVakTime.TabIndex = 15
        Me.lblVakTime.Text = "на"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(362, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(19, 13)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "на"
        '
        'frmChaz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(935, 502)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "frmChaz"
        Me.Text = "Информация ЧАЗа"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageVak.ResumeLayout(False)
        Me.TabPageVak.PerformLayout()
        Me.GroupBoxKolVak.ResumeLayout(False)
        Me.GroupBoxKolVak.PerformLayout()
        CType(Me.KOLVAkBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KOLVAkBindingNavigator.ResumeLayout(False)
        Me.KOLVAkBindingNavigator.PerformLayout()
        CType(Me.KOLVAKBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WdS_TORTEDEX1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxDateVak.ResumeLayout(False)
        Me.GroupBoxDateVak.PerformLayout()
        CType(Me.DATEVAKBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DATEVAKBindingNavigator.ResumeLayout(False)
        Me.DATEVAKBindingNavigator.PerformLayout()
        CType(Me.DATEVakBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgDATESVED_Vak, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgKolvak, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageRes.ResumeLayout(False)
        Me.TabPageRes.PerformLayout()
        Me.GroupBoxProfRes.ResumeLayout(False)
        Me.GroupBoxProfRes.PerformLayout()
        CType(Me.KOLRESBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KOLRESBindingNavigator.ResumeLayout(False)
        Me.KOLRESBindingNavigator.PerformLayout()
        CType(Me.KOLRESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxDateRes.ResumeLayout(False)
        Me.GroupBoxDateRes.PerformLayout()
        CType(Me.DATERESBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DATERESBindingNavigator.ResumeLayout(False)
        Me.DATERESBindingNavigator.PerformLayout()
        CType(Me.DATERESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgDATESVED_Res, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgKolres, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageVak As System.Windows.Forms.TabPage
    Friend WithEvents TabPageRes As System.Windows.Forms.TabPage
    Friend WithEvents WdS_TORTEDEX1 As PelreTec.DalreTroService.WDS_TORTEDEX
    Friend WithEvents KOLVAKBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dgKolvak As System.Windows.Forms.DataGridView
    Friend WithEvents dgDATESVED_Vak As System.Windows.Forms.DataGridView
    Friend WithEvents lblVak As System.Windows.Forms.Label
    Friend WithEvents lblRes As System.Windows.Forms.Label
    Public WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents dgDATESVED_Res As System.Windows.Forms.DataGridView
    Friend WithEvents dgKolres As System.Windows.Forms.DataGridView
    Friend WithEvents KOLRESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DATERESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DATEVakBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DATEVAKBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DATERESBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GroupBoxDateVak As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxDateRes As System.Windows.Forms.GroupBox
    Friend WithEvents PROFNAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KOLVAKDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtTotalVak As System.Windows.Forms.TextBox
    Friend WithEvents lblTotalVak As System.Windows.Forms.Label
    Friend WithEvents txtTotalRes As System.Windows.Forms.TextBox
    Friend WithEvents lblTotalRes As System.Windows.Forms.Label
    Friend WithEvents GroupBoxProfRes As System.Windows.Forms.GroupBox
    Friend WithEvents KOLRESBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GroupBoxKolVak As System.Windows.Forms.GroupBox
    Friend WithEvents KOLVAkBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DATESVED As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SELBUTTON As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewButtonColumn1 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents txtVak As System.Windows.Forms.TextBox
    Friend WithEvents lblVakTime As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtRes As System.Windows.Forms.TextBox


End Class
