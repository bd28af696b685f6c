<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReportMemo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReportMemo))
        Me.DS_CL1 = New PelreTec.DS_TORTEDEX
        Me.REPORTMEMOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.REPORTMEMOBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtDATEIZ = New System.Windows.Forms.TextBox
        Me.txtTEXT = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnSAVE = New System.Windows.Forms.Button
        Me.btnEXIT = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        CType(Me.DS_CL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.REPORTMEMOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.REPORTMEMOBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.REPORTMEMOBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'DS_CL1
        '
        Me.DS_CL1.DataSetName = "DS_CL"
        Me.DS_CL1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'REPORTMEMOBindingSource
        '
        Me.REPORTMEMOBindingSource.DataMember = "REPORTMEMO"
        Me.REPORTMEMOBindingSource.DataSource = Me.DS_CL1
        '
        'REPORTMEMOBindingNavigator
        '
        Me.REPORTMEMOBindingNavigator.AddNewItem = Nothing
        Me.REPORTMEMOBindingNavigator.BindingSource = Me.REPORTMEMOBindingSource
        Me.REPORTMEMOBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.REPORTMEMOBindingNavigator.DeleteItem = Nothing
        Me.REPORTMEMOBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.REPORTMEMOBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorDeleteItem})
        Me.REPORTMEMOBindingNavigator.Location = New System.Drawing.Point(0, 447)
        Me.REPORTMEMOBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.REPORTMEMOBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.REPORTMEMOBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.REPORTMEMOBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.REPORTMEMOBindingNavigator.Name = "REPORTMEMOBindingNavigator"
        Me.REPORTMEMOBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.REPORTMEMOBindingNavigator.Size = New System.Drawing.Size(888, 25)
        Me.REPORTMEMOBindingNavigator.TabIndex = 6
        Me.REPORTMEMOBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(42, 22)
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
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
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 13)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "Имя отчета:"
        '
        'txtDATEIZ
        '
        Me.txtDATEIZ.BackColor = System.Drawing.Color.Bisque
        Me.txtDATEIZ.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.REPORTMEMOBindingSource, "NAME", True))
        Me.txtDATEIZ.Location = New System.Drawing.Point(97, 12)
        Me.txtDATEIZ.Name = "txtDATEIZ"
        Me.txtDATEIZ.ReadOnly = True
        Me.txtDATEIZ.Size = New System.Drawing.Size(378, 20)
        Me.txtDATEIZ.TabIndex = 22
        '
        'txtTEXT
        '
        Me.txtTEXT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.REPORTMEMOBindingSource, "TEXT", True))
        Me.txtTEXT.Location = New System.Drawing.Point(8, 95)
        Me.txtTEXT.Multiline = True
        Me.txtTEXT.Name = "txtTEXT"
        Me.txtTEXT.Size = New System.Drawing.Size(821, 314)
        Me.txtTEXT.TabIndex = 26
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 76)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 13)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Текст сообщения:"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnPrint.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnPrint.Location = New System.Drawing.Point(4, 416)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(81, 28)
        Me.btnPrint.TabIndex = 30
        Me.btnPrint.Text = "Печать"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnSAVE
        '
        Me.btnSAVE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSAVE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnSAVE.ForeColor = System.Drawing.Color.DarkGreen
        Me.btnSAVE.Location = New System.Drawing.Point(663, 416)
        Me.btnSAVE.Name = "btnSAVE"
        Me.btnSAVE.Size = New System.Drawing.Size(81, 28)
        Me.btnSAVE.TabIndex = 28
        Me.btnSAVE.Text = "Сохранить"
        Me.btnSAVE.UseVisualStyleBackColor = True
        '
        'btnEXIT
        '
        Me.btnEXIT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEXIT.ForeColor = System.Drawing.Color.Red
        Me.btnEXIT.Location = New System.Drawing.Point(744, 416)
        Me.btnEXIT.Name = "btnEXIT"
        Me.btnEXIT.Size = New System.Drawing.Size(81, 28)
        Me.btnEXIT.TabIndex = 29
        Me.btnEXIT.Text = "Выход"
        Me.btnEXIT.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 13)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "Дата создания:"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Bisque
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.REPORTMEMOBindingSource, "DATEIZ", True))
        Me.TextBox1.Location = New System.Drawing.Point(97, 38)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(121, 20)
        Me.TextBox1.TabIndex = 31
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(243, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 13)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "Создал абонент:"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.Bisque
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.REPORTMEMOBindingSource, "CODAB", True))
        Me.TextBox2.Location = New System.Drawing.Point(335, 41)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(140, 20)
        Me.TextBox2.TabIndex = 33
        '
        'frmReportMemo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(888, 472)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnSAVE)
        Me.Controls.Add(Me.btnEXIT)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtTEXT)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtDATEIZ)
        Me.Controls.Add(Me.REPORTMEMOBindingNavigator)
        Me.Name = "frmReportMemo"
        Me.Text = "Сообщения"
        CType(Me.DS_CL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.REPORTMEMOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        ' Mono's BindingSource sorts only once its list is bound, after EndInit.
        Me.REPORTMEMOBindingSource.Sort = "DATEIZ desc"
        CType(Me.REPORTMEMOBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.REPORTMEMOBindingNavigator.ResumeLayout(False)
        Me.REPORTMEMOBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DS_CL1 As PelreTec.DS_TORTEDEX
    Friend WithEvents REPORTMEMOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents REPORTMEMOBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtDATEIZ As System.Windows.Forms.TextBox
    Friend WithEvents txtTEXT As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnSAVE As System.Windows.Forms.Button
    Friend WithEvents btnEXIT As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
End Class
