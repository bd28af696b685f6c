' Defines a data-entry card form that shows a record through data bindings: text boxes, combo
' boxes, a grid with combo and check columns, and a binding navigator, spread over four tab pages.
' The constructor builds the controls, places the form inside frmMain, and then attaches the
' bindings with VB6_AddADODataBinding. Dispose removes those bindings before it releases the
' designer components. Validate pushes the focused control's pending text into its bound row.
' EmptyTextAsNull walks a control tree and hooks every binding's Parse event so that a cleared box
' stores DBNull.
Option Strict Off
Option Explicit On
Imports MySql.Data.MySqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmCardVacancies
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' The order matters: InitializeComponent creates every control, so setting the parent, the
    ''' position and the bindings only works after it has run.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Assigning frmMain as the MDI parent makes the card open inside the main window, where
        ' CenterScreen sets its starting position.
        Me.MdiParent = frmMain
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        VB6_AddADODataBinding()

    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True only on an explicit Dispose call, so the bindings and components are
        ' released only then; the base Dispose runs in both cases.
        If Disposing Then
            ' The bindings are detached before the components are disposed, so no binding still
            ' refers to a control that is being torn down.
            VB6_RemoveADODataBinding()
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public WithEvents cmdPrint As System.Windows.Forms.Button
    Public WithEvents cmdClose As System.Windows.Forms.Button
    Public WithEvents cmdDelete As System.Windows.Forms.Button
    Public WithEvents cmdAdd As System.Windows.Forms.Button
    Public WithEvents picButtons As System.Windows.Forms.Panel
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents txtFromYear As System.Windows.Forms.TextBox
    Public WithEvents txtOnYear As System.Windows.Forms.TextBox
    Public WithEvents txtUtoch As System.Windows.Forms.TextBox
    Public WithEvents _SSTab1_TabPage0 As System.Windows.Forms.TabPage
    Public WithEvents _SSTab1_TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents _SSTab1_TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents _Label37_2 As System.Windows.Forms.Label
    Public WithEvents Frame5 As System.Windows.Forms.GroupBox
    Public WithEvents _SSTab1_TabPage3 As System.Windows.Forms.TabPage
    Public WithEvents SSTab1 As System.Windows.Forms.TabControl
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DS_VAK1 As PelreTec.DalreTroService.WDS_TORTEDEX
    Friend WithEvents KARTVAKBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents txtPou As System.Windows.Forms.TextBox
    Friend WithEvents btnGetPou As System.Windows.Forms.Button
    Friend WithEvents txtProf As System.Windows.Forms.TextBox
    Friend WithEvents btnProf As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents cbCODVDEJAT As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents cbCODUSTR As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents PRRUKDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents FAMELYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OTCHESDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PHONEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRKPHONEDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents cmbPostojan As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbGraf As System.Windows.Forms.ComboBox
    Friend WithEvents cmdOpenProekt As System.Windows.Forms.Button
    Friend WithEvents txtNAME_PROEKT As System.Windows.Forms.TextBox
    Friend WithEvents txtVsego As System.Windows.Forms.TextBox
    Friend WithEvents JAZBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents txtCODKDP As System.Windows.Forms.TextBox
    Friend WithEvents gdJAZ As System.Windows.Forms.DataGridView
    Friend WithEvents cmbPeriod As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDolgnost As System.Windows.Forms.ComboBox
    Friend WithEvents btnDolg As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtdeKVAL As System.Windows.Forms.TextBox
    Friend WithEvents txtdeSPEC As System.Windows.Forms.TextBox
    Friend WithEvents cmdSpec As System.Windows.Forms.Button
    Friend WithEvents txtSUBSP As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtNAME_KVAL As System.Windows.Forms.TextBox
    Friend WithEvents cmbPROFUR As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCODUROBR As System.Windows.Forms.ComboBox
    Friend WithEvents txtCODV As System.Windows.Forms.TextBox
    Friend WithEvents txtDATEBEG As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cmbRegion As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAutoRegion As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbLANG As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents cmbVLJAZ As System.Windows.Forms.DataGridViewComboBoxColumn
#End Region

    Dim m_sGroupName As String
    'вспомогательная переменная для проверки DS_VAK
    Private m_IsDS_VAKChanged As Boolean = False

    Public m_Stack As New System.Collections.Stack
    ''' <summary>
    ''' Writes the field being typed in to its row before the card checks for changes, as
    ''' Validate does in Windows Forms (ContainerControl.Validate is not implemented under Mono).
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        ' With no focused control there is nothing waiting to be written, so the call counts as
        ' success.
        If ActiveControl Is Nothing Then Return True
        Try
            ' Only the focused control's own bindings are written. Values in other controls are
            ' not touched here, because they were already written when focus left them.
            For Each b As Binding In ActiveControl.DataBindings
                b.WriteValue()
            Next
        Catch ex As Exception
            ' The first binding whose WriteValue throws, for example on text that cannot convert
            ' to the column type, makes the result False. Bindings already written earlier in the
            ' loop stay written in the row.
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' An emptied box stores DBNull, as in Windows Forms (Mono parses the empty text, which a
    ''' number or date column refuses).
    ''' </summary>
    Private Sub EmptyTextAsNull(ByVal c As Control)
        ' The handler changes only an exactly empty String. For example, "" becomes DBNull, but "
        ' " passes through unchanged, and so does a Nothing value, because TypeOf Nothing Is
        ' String is False. Calling this twice on the same control adds a second handler, but that
        ' handler then sees DBNull rather than a String and does nothing.
        For Each b As Binding In c.DataBindings
            AddHandler b.Parse, Sub(s, e) If TypeOf e.Value Is String AndAlso CStr(e.Value) = "" Then e.Value = DBNull.Value
        Next
        ' The recursion reaches nested children, so one call on the form also covers controls
        ' inside tab pages, group boxes and the button panel.
        For Each ch As Control In c.Controls
            EmptyTextAsNull(ch)
        Next
    End Sub

End Class
