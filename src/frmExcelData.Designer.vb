<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExcelData
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExcelData))
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtStatDataPath = New System.Windows.Forms.TextBox
        Me.cmdOpen = New System.Windows.Forms.Button
        Me.cmdLookData = New System.Windows.Forms.Button
        Me.cmdImportData = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnExit = New System.Windows.Forms.Button
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmdCheckSum = New System.Windows.Forms.Button
        Me.lblCheckSum = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtRNN = New System.Windows.Forms.TextBox
        Me.txtNAME_KR = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtDATEVAK = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtCheckSum = New System.Windows.Forms.TextBox
        Me.txtDATERES = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmbPeriod = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.lblNameInfo = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'txtStatDataPath
        '
        resources.ApplyResources(Me.txtStatDataPath, "txtStatDataPath")
        Me.txtStatDataPath.Name = "txtStatDataPath"
        '
        'cmdOpen
        '
        resources.ApplyResources(Me.cmdOpen, "cmdOpen")
        Me.cmdOpen.Name = "cmdOpen"
        Me.cmdOpen.UseVisualStyleBackColor = True
        '
        'cmdLookData
        '
        resources.ApplyResources(Me.cmdLookData, "cmdLookData")
        Me.cmdLookData.Name = "cmdLookData"
        Me.cmdLookData.UseVisualStyleBackColor = True
        '
        'cmdImportData
        '
        resources.ApplyResources(Me.cmdImportData, "cmdImportData")
        Me.cmdImportData.Name = "cmdImportData"
        Me.cmdImportData.UseVisualStyleBackColor = True
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'btnExit
        '
        Me.btnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.btnExit, "btnExit")
        Me.btnExit.ForeColor = System.Drawing.Color.Red
        Me.btnExit.Name = "btnExit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        resources.ApplyResources(Me.ProgressBar1, "ProgressBar1")
        Me.ProgressBar1.Name = "ProgressBar1"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Name = "Label3"
        '
        'cmdCheckSum
        '
        resources.ApplyResources(Me.cmdCheckSum, "cmdCheckSum")
        Me.cmdCheckSum.Name = "cmdCheckSum"
        Me.cmdCheckSum.UseVisualStyleBackColor = True
        '
        'lblCheckSum
        '
        resources.ApplyResources(Me.lblCheckSum, "lblCheckSum")
        Me.lblCheckSum.Name = "lblCheckSum"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'txtRNN
        '
        Me.txtRNN.BackColor = System.Drawing.Color.Bisque
        Me.txtRNN.ForeColor = System.Drawing.Color.Maroon
        resources.ApplyResources(Me.txtRNN, "txtRNN")
        Me.txtRNN.Name = "txtRNN"
        Me.txtRNN.ReadOnly = True
        '
        'txtNAME_KR
        '
        Me.txtNAME_KR.BackColor = System.Drawing.Color.Bisque
        Me.txtNAME_KR.ForeColor = System.Drawing.Color.Maroon
        resources.ApplyResources(Me.txtNAME_KR, "txtNAME_KR")
        Me.txtNAME_KR.Name = "txtNAME_KR"
        Me.txtNAME_KR.ReadOnly = True
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'txtDATEVAK
        '
        Me.txtDATEVAK.BackColor = System.Drawing.Color.Bisque
        Me.txtDATEVAK.ForeColor = System.Drawing.Color.Maroon
        resources.ApplyResources(Me.txtDATEVAK, "txtDATEVAK")
        Me.txtDATEVAK.Name = "txtDATEVAK"
        Me.txtDATEVAK.ReadOnly = True
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'txtCheckSum
        '
        Me.txtCheckSum.BackColor = System.Drawing.Color.Bisque
        Me.txtCheckSum.ForeColor = System.Drawing.Color.Maroon
        resources.ApplyResources(Me.txtCheckSum, "txtCheckSum")
        Me.txtCheckSum.Name = "txtCheckSum"
        Me.txtCheckSum.ReadOnly = True
        '
        'txtDATERES
        '
        Me.txtDATERES.BackColor = System.Drawing.Color.Bisque
        Me.txtDATERES.ForeColor = System.Drawing.Color.Maroon
        resources.ApplyResources(Me.txtDATERES, "txtDATERES")
        Me.txtDATERES.Name = "txtDATERES"
        Me.txtDATERES.ReadOnly = True
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'cmbPeriod
        '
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
        'lblNameInfo
        '
        Me.lblNameInfo.BackColor = System.Drawing.SystemColors.Control
        Me.lblNameInfo.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.lblNameInfo, "lblNameInfo")
        Me.lblNameInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNameInfo.Name = "lblNameInfo"
        '
        'frmExcelData
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblNameInfo)
        Me.Controls.Add(Me.cmbPeriod)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtDATERES)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtCheckSum)
        Me.Controls.Add(Me.txtDATEVAK)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtNAME_KR)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtRNN)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblCheckSum)
        Me.Controls.Add(Me.cmdCheckSum)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmdImportData)
        Me.Controls.Add(Me.cmdLookData)
        Me.Controls.Add(Me.cmdOpen)
        Me.Controls.Add(Me.txtStatDataPath)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmExcelData"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtStatDataPath As System.Windows.Forms.TextBox
    Friend WithEvents cmdOpen As System.Windows.Forms.Button
    Friend WithEvents cmdLookData As System.Windows.Forms.Button
    Friend WithEvents cmdImportData As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmdCheckSum As System.Windows.Forms.Button
    Friend WithEvents lblCheckSum As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtRNN As System.Windows.Forms.TextBox
    Friend WithEvents txtNAME_KR As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtDATEVAK As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtCheckSum As System.Windows.Forms.TextBox
    Friend WithEvents txtDATERES As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbPeriod As System.Windows.Forms.ComboBox
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents lblNameInfo As System.Windows.Forms.Label
End Class
