<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmWhatOpen
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents cmdSQL As System.Windows.Forms.Button
	Public WithEvents txtSql As System.Windows.Forms.TextBox
	Public WithEvents cmdAddQ As System.Windows.Forms.Button
	Public WithEvents cmdFind As System.Windows.Forms.Button
	Public WithEvents cmdTab As System.Windows.Forms.Button
	Public WithEvents cmdForm As System.Windows.Forms.Button
	Public WithEvents Picture2 As System.Windows.Forms.Panel
	Public WithEvents picSql As System.Windows.Forms.PictureBox
	Public WithEvents Picture1 As System.Windows.Forms.Panel
	Public WithEvents lblHeader As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmdSQL = New System.Windows.Forms.Button
		Me.txtSql = New System.Windows.Forms.TextBox
		Me.Picture2 = New System.Windows.Forms.Panel
		Me.cmdAddQ = New System.Windows.Forms.Button
		Me.cmdFind = New System.Windows.Forms.Button
		Me.cmdTab = New System.Windows.Forms.Button
		Me.cmdForm = New System.Windows.Forms.Button
		Me.Picture1 = New System.Windows.Forms.Panel
		Me.picSql = New System.Windows.Forms.PictureBox
		Me.lblHeader = New System.Windows.Forms.Label
		Me.Picture2.SuspendLayout()
		Me.Picture1.SuspendLayout()
		CType(Me.picSql, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.cmdSQL.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSQL.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSQL.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSQL.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSQL.Location = New System.Drawing.Point(24, 2)
		Me.cmdSQL.Name = "cmdSQL"
		Me.cmdSQL.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSQL.Size = New System.Drawing.Size(75, 23)
		Me.cmdSQL.TabIndex = 9
		Me.cmdSQL.Text = "SQL запрос"
		Me.cmdSQL.UseMnemonic = False
		Me.cmdSQL.UseVisualStyleBackColor = False
		Me.txtSql.AcceptsReturn = True
		Me.txtSql.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtSql.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtSql.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSql.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSql.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSql.Location = New System.Drawing.Point(168, 72)
		Me.txtSql.MaxLength = 0
		Me.txtSql.Multiline = True
		Me.txtSql.Name = "txtSql"
		Me.txtSql.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSql.Size = New System.Drawing.Size(161, 65)
		Me.txtSql.TabIndex = 7
		Me.txtSql.TabStop = False
		Me.txtSql.Visible = False
		Me.Picture2.BackColor = System.Drawing.SystemColors.Control
		Me.Picture2.Controls.Add(Me.cmdAddQ)
		Me.Picture2.Controls.Add(Me.cmdFind)
		Me.Picture2.Controls.Add(Me.cmdTab)
		Me.Picture2.Controls.Add(Me.cmdForm)
		Me.Picture2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Picture2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Picture2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Picture2.Location = New System.Drawing.Point(48, 48)
		Me.Picture2.Name = "Picture2"
		Me.Picture2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Picture2.Size = New System.Drawing.Size(273, 137)
		Me.Picture2.TabIndex = 8
		Me.Picture2.TabStop = True
		Me.cmdAddQ.BackColor = System.Drawing.SystemColors.Control
		Me.cmdAddQ.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdAddQ.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdAddQ.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdAddQ.Location = New System.Drawing.Point(17, 39)
		Me.cmdAddQ.Name = "cmdAddQ"
		Me.cmdAddQ.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdAddQ.Size = New System.Drawing.Size(233, 25)
		Me.cmdAddQ.TabIndex = 2
		Me.cmdAddQ.Text = "&Продолжение запроса"
		Me.cmdAddQ.UseVisualStyleBackColor = False
		Me.cmdAddQ.Visible = False
		Me.cmdFind.BackColor = System.Drawing.SystemColors.Control
		Me.cmdFind.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdFind.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdFind.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdFind.Location = New System.Drawing.Point(16, 8)
		Me.cmdFind.Name = "cmdFind"
		Me.cmdFind.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdFind.Size = New System.Drawing.Size(233, 25)
		Me.cmdFind.TabIndex = 1
		Me.cmdFind.Text = "&Новый запрос"
		Me.cmdFind.UseVisualStyleBackColor = False
		Me.cmdTab.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTab.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTab.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTab.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTab.Location = New System.Drawing.Point(17, 77)
		Me.cmdTab.Name = "cmdTab"
		Me.cmdTab.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTab.Size = New System.Drawing.Size(233, 25)
		Me.cmdTab.TabIndex = 3
		Me.cmdTab.Text = "&Табличная форма"
		Me.cmdTab.UseVisualStyleBackColor = False
		Me.cmdForm.BackColor = System.Drawing.SystemColors.Control
		Me.cmdForm.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdForm.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdForm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdForm.Location = New System.Drawing.Point(18, 108)
		Me.cmdForm.Name = "cmdForm"
		Me.cmdForm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdForm.Size = New System.Drawing.Size(233, 25)
		Me.cmdForm.TabIndex = 4
		Me.cmdForm.Text = "&Карточная форма"
		Me.cmdForm.UseVisualStyleBackColor = False
		Me.Picture1.BackColor = System.Drawing.SystemColors.Control
		Me.Picture1.Controls.Add(Me.picSql)
		Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Picture1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.Location = New System.Drawing.Point(0, 0)
		Me.Picture1.Name = "Picture1"
		Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Picture1.Size = New System.Drawing.Size(342, 25)
		Me.Picture1.TabIndex = 5
		Me.picSql.BackColor = System.Drawing.SystemColors.Control
		Me.picSql.Cursor = System.Windows.Forms.Cursors.Default
		Me.picSql.Enabled = False
		Me.picSql.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.picSql.ForeColor = System.Drawing.SystemColors.ControlText
		Me.picSql.Location = New System.Drawing.Point(1, 0)
		Me.picSql.Name = "picSql"
		Me.picSql.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.picSql.Size = New System.Drawing.Size(21, 21)
		Me.picSql.TabIndex = 6
		Me.picSql.TabStop = False
		Me.lblHeader.BackColor = System.Drawing.SystemColors.Control
		Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblHeader.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.lblHeader.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblHeader.Location = New System.Drawing.Point(16, 25)
		Me.lblHeader.Name = "lblHeader"
		Me.lblHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHeader.Size = New System.Drawing.Size(321, 17)
		Me.lblHeader.TabIndex = 0
		Me.lblHeader.Text = "                      Ваши дальнейшие действия"
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(351, 198)
		Me.Controls.Add(cmdSQL)
		Me.Controls.Add(txtSql)
		Me.Controls.Add(Picture2)
		Me.Controls.Add(Picture1)
		Me.Controls.Add(lblHeader)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.KeyPreview = True
		Me.Location = New System.Drawing.Point(4, 27)
		Me.Name = "frmWhatOpen"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Сделайте выбор"
		Me.Picture2.ResumeLayout(False)
		Me.Picture1.ResumeLayout(False)
		CType(Me.picSql, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region
End Class
