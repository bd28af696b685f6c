Partial Class frmKPU
    Inherits System.Windows.Forms.Form

    Public WithEvents lblNameInfo As System.Windows.Forms.Label
    Public WithEvents btnRestArch As System.Windows.Forms.Button
    Public WithEvents lblRegion As System.Windows.Forms.Label
    Public WithEvents cmdProfAdd As System.Windows.Forms.Button
    Public WithEvents cmdProfDel As System.Windows.Forms.Button
    Public WithEvents lblWarning As System.Windows.Forms.Label
End Class
