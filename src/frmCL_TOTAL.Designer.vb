<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCL_TOTAL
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.CODUOZDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CODDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SHORTNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NAMERUSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NAMEKAZDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CLTOTALBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CL = New PelreTec.DS_CL
        Me.CL_TOTALTableAdapter = New PelreTec.DS_CLTableAdapters.cl_totalTableAdapter
        Me.cmbClass = New System.Windows.Forms.ComboBox
        Me.btnEXIT = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLTOTALBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CODUOZDataGridViewTextBoxColumn, Me.CODDataGridViewTextBoxColumn, Me.SHORTNAMEDataGridViewTextBoxColumn, Me.NAMERUSDataGridViewTextBoxColumn, Me.NAMEKAZDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.CLTOTALBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(2, 32)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(827, 289)
        Me.DataGridView1.TabIndex = 0
        '
        'CODUOZDataGridViewTextBoxColumn
        '
        Me.CODUOZDataGridViewTextBoxColumn.DataPropertyName = "CODUOZ"
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CODUOZDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.CODUOZDataGridViewTextBoxColumn.HeaderText = "Код УОЗ"
        Me.CODUOZDataGridViewTextBoxColumn.Name = "CODUOZDataGridViewTextBoxColumn"
        Me.CODUOZDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CODDataGridViewTextBoxColumn
        '
        Me.CODDataGridViewTextBoxColumn.DataPropertyName = "COD"
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CODDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.CODDataGridViewTextBoxColumn.HeaderText = "Код"
        Me.CODDataGridViewTextBoxColumn.Name = "CODDataGridViewTextBoxColumn"
        Me.CODDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SHORTNAMEDataGridViewTextBoxColumn
        '
        Me.SHORTNAMEDataGridViewTextBoxColumn.DataPropertyName = "SHORT_NAME"
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.SHORTNAMEDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.SHORTNAMEDataGridViewTextBoxColumn.HeaderText = "Условное обозначение"
        Me.SHORTNAMEDataGridViewTextBoxColumn.Name = "SHORTNAMEDataGridViewTextBoxColumn"
        Me.SHORTNAMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.SHORTNAMEDataGridViewTextBoxColumn.Width = 80
        '
        'NAMERUSDataGridViewTextBoxColumn
        '
        Me.NAMERUSDataGridViewTextBoxColumn.DataPropertyName = "NAME_RUS"
        Me.NAMERUSDataGridViewTextBoxColumn.HeaderText = "Наименование русское"
        Me.NAMERUSDataGridViewTextBoxColumn.Name = "NAMERUSDataGridViewTextBoxColumn"
        Me.NAMERUSDataGridViewTextBoxColumn.ReadOnly = True
        Me.NAMERUSDataGridViewTextBoxColumn.Width = 250
        '
        'NAMEKAZDataGridViewTextBoxColumn
        '
        Me.NAMEKAZDataGridViewTextBoxColumn.DataPropertyName = "NAME_KAZ"
        Me.NAMEKAZDataGridViewTextBoxColumn.HeaderText = "Наименование казахское"
        Me.NAMEKAZDataGridViewTextBoxColumn.Name = "NAMEKAZDataGridViewTextBoxColumn"
        Me.NAMEKAZDataGridViewTextBoxColumn.ReadOnly = True
        Me.NAMEKAZDataGridViewTextBoxColumn.Width = 250
        '
        'CLTOTALBindingSource
        '
        Me.CLTOTALBindingSource.DataMember = "CL_TOTAL"
        Me.CLTOTALBindingSource.DataSource = Me.CL
        '
        'CL
        '
        Me.CL.DataSetName = "DS_CL"
        Me.CL.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CL_TOTALTableAdapter
        '
        Me.CL_TOTALTableAdapter.ClearBeforeFill = True
        '
        'cmbClass
        '
        Me.cmbClass.FormattingEnabled = True
        Me.cmbClass.Location = New System.Drawing.Point(135, 5)
        Me.cmbClass.Name = "cmbClass"
        Me.cmbClass.Size = New System.Drawing.Size(694, 21)
        Me.cmbClass.TabIndex = 1
        '
        'btnEXIT
        '
        Me.btnEXIT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEXIT.ForeColor = System.Drawing.Color.Red
        Me.btnEXIT.Location = New System.Drawing.Point(748, 329)
        Me.btnEXIT.Name = "btnEXIT"
        Me.btnEXIT.Size = New System.Drawing.Size(81, 28)
        Me.btnEXIT.TabIndex = 13
        Me.btnEXIT.Text = "Выход"
        Me.btnEXIT.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(123, 16)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Имя справочника"
        '
        'frmCL_TOTAL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(832, 362)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnEXIT)
        Me.Controls.Add(Me.cmbClass)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "frmCL_TOTAL"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Справочники"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLTOTALBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents CL As PelreTec.DS_CL
    Friend WithEvents CLTOTALBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CL_TOTALTableAdapter As PelreTec.DS_CLTableAdapters.cl_totalTableAdapter
    Friend WithEvents cmbClass As System.Windows.Forms.ComboBox
    Friend WithEvents btnEXIT As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CODUOZDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SHORTNAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NAMERUSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NAMEKAZDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
