' Declares the controls of frmCardVacancies (buttons, labels and text boxes) as public WithEvents
' fields, plus two public procedures with empty bodies, so the rest of the partial class can reach
' every control.
Imports MySql.Data.MySqlClient

Partial Class frmCardVacancies
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' With an empty body, a call returns at once and changes nothing, so callers may invoke it any
    ''' number of times and in any order.
    ''' </summary>
    Public Sub VB6_AddADODataBinding()
    End Sub
    Public Sub VB6_RemoveADODataBinding()
    End Sub
    ''' <summary>
    ''' WithEvents lets Handles clauses on cmdSave attach whenever a Button is assigned here;
    ''' assigning another instance moves those handlers to it, and assigning Nothing detaches them.
    ''' </summary>
    Public WithEvents cmdSave As System.Windows.Forms.Button
    Public WithEvents lblCODAB As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents cmdAnalog As System.Windows.Forms.Button
    Public WithEvents lblNAME_PROEKT As System.Windows.Forms.Label
    Public WithEvents txtDOLG_OB As System.Windows.Forms.TextBox
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents txtMinZarp As System.Windows.Forms.TextBox
    Public WithEvents txtMaxZarp As System.Windows.Forms.TextBox
    Public WithEvents _Label33_1 As System.Windows.Forms.Label
    Public WithEvents _Label33_0 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents txtNAV As System.Windows.Forms.TextBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents lblVakForPou As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
End Class
