Partial Class frmKPU
    Inherits System.Windows.Forms.Form

    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents _Label2_5 As System.Windows.Forms.Label
    Public WithEvents _Label2_2 As System.Windows.Forms.Label
    Public WithEvents txtRNN As System.Windows.Forms.TextBox
    Public WithEvents _Label18_0 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Protected WithEvents txtVsego As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents _Label2_6 As System.Windows.Forms.Label
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents _Frame1_0 As System.Windows.Forms.GroupBox
    Public WithEvents _Label2_4 As System.Windows.Forms.Label
    Public WithEvents txtNameShort As System.Windows.Forms.TextBox
    Public WithEvents txtNameFull As System.Windows.Forms.TextBox
    Public WithEvents _Label2_1 As System.Windows.Forms.Label
    Public WithEvents _Label2_0 As System.Windows.Forms.Label
    Public WithEvents cmdAdd As System.Windows.Forms.Button
    Public WithEvents cmdDelete As System.Windows.Forms.Button
    Public WithEvents cmdClose As System.Windows.Forms.Button
    Public WithEvents cmdSave As System.Windows.Forms.Button
    Public WithEvents lblGorod As System.Windows.Forms.Label
End Class
