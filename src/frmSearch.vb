' Declares the state behind a search form: its public controls, including a hierarchical flex
' grid, plus data sets, fixed index and label constants, and per-instance fields. The constructor
' raises m_bIsInitializing only while InitializeComponent runs. Dispose releases the component
' container before handing off to the base form. Public fields such as m_sOrderBy, m_sTempTab and
' m_Stack can be read or set from outside the form as well as from within it.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

Imports MySql.Data.MySqlClient
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Core
Imports AxMSHierarchicalFlexGridLib
Imports Microsoft.VisualBasic.Compatibility.VB6
Imports System.ComponentModel

Imports System.Drawing.Printing


Partial Public Class frmSearch
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The controls are Public and WithEvents, so other code can reach them and handler methods can
    ''' bind to their events with Handles clauses.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents txtCod As System.Windows.Forms.TextBox
    Public WithEvents cmdTempCombo As System.Windows.Forms.Button
    Public WithEvents cmbLess As System.Windows.Forms.ComboBox
    Public WithEvents cmbMore As System.Windows.Forms.ComboBox
    Public WithEvents cmdFmSave As System.Windows.Forms.Button
    Public WithEvents cmdFmHide As System.Windows.Forms.Button
    Public WithEvents fmDouble As System.Windows.Forms.GroupBox
    Public WithEvents picNoSort As System.Windows.Forms.PictureBox
    Public WithEvents picSort As System.Windows.Forms.PictureBox
    Public WithEvents optAnd As System.Windows.Forms.RadioButton
    Public WithEvents optOr As System.Windows.Forms.RadioButton
    Public WithEvents fmRel As System.Windows.Forms.GroupBox
    Public WithEvents cboEdit As System.Windows.Forms.ComboBox
    Public WithEvents lblTop As System.Windows.Forms.Label
    Public WithEvents cmdAddNew As System.Windows.Forms.Button
    Public WithEvents cmdReturn As System.Windows.Forms.Button
    Public WithEvents cmdFind As System.Windows.Forms.Button
    Public WithEvents cmdZDelAll As System.Windows.Forms.Button
    Public WithEvents cmdZDelOne As System.Windows.Forms.Button
    Public WithEvents cmdNot As System.Windows.Forms.Button
    Public WithEvents cmdDelLine As System.Windows.Forms.Button
    Public WithEvents cmdAddLine As System.Windows.Forms.Button
    Public WithEvents Picture1 As System.Windows.Forms.Panel
    Public WithEvents HScroll1 As System.Windows.Forms.HScrollBar
    Public WithEvents chkFilter As System.Windows.Forms.CheckBox
    Public WithEvents _SSTab1_TabPage0 As System.Windows.Forms.TabPage
    Public WithEvents cmdUnCheckAll As System.Windows.Forms.Button
    Public WithEvents cmdCheckAll As System.Windows.Forms.Button
    Public WithEvents cmdSaveShem As System.Windows.Forms.Button
    Public WithEvents Picture2 As System.Windows.Forms.Panel
    Public WithEvents _SSTab1_TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents cmdDelAll As System.Windows.Forms.Button
    Public WithEvents cmdDelOne As System.Windows.Forms.Button
    Public WithEvents cmdSaveSort As System.Windows.Forms.Button
    Public WithEvents cmdDown As System.Windows.Forms.Button
    Public WithEvents cmdUp As System.Windows.Forms.Button
    Public WithEvents cmdAddSort As System.Windows.Forms.Button
    Public WithEvents fmSort As System.Windows.Forms.GroupBox
    Public WithEvents lblField As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents _SSTab1_TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents SSTab1 As System.Windows.Forms.TabControl
    Public WithEvents lvwList As System.Windows.Forms.ListView
    Public WithEvents lvwFields As System.Windows.Forms.ListView
    Public WithEvents txtLess As System.Windows.Forms.MaskedTextBox
    Public WithEvents txtMore As System.Windows.Forms.MaskedTextBox
    Public WithEvents txtEdit As System.Windows.Forms.MaskedTextBox
    Public WithEvents fgQ As AxMSHierarchicalFlexGridLib.AxMSHFlexGrid

    ''' <summary>
    ''' This flag is True from just before InitializeComponent until it returns, then False for the
    ''' rest of the form's life.
    ''' </summary>
    Private m_bIsInitializing As Boolean

    ''' <summary>
    ''' These fields start as Nothing, and they stay that way until some other code assigns them.
    ''' </summary>
    Dim adoPrimaryRS As DataSet
    Dim adoDecodeRS As DataView

    Dim adoTmpKeyRS As DataSet      ' KeyTab

    Private Const JOIN_EXIST As Integer = 0
    Private Const JOIN_EXPR As Integer = 1
    ''' <summary>
    ''' The column indexes run from 0 through 12 with no gaps, giving thirteen grid columns, so
    ''' adding a column means renumbering every constant after it.
    ''' </summary>
    Private Const COL_SORT As Integer = 0
    Private Const COL_NAME As Integer = 1
    Private Const COL_REL As Integer = 2
    Private Const COL_NOT As Integer = 3
    Private Const COL_SIGN As Integer = 4
    Private Const COL_ISCOD As Integer = 5
    Private Const COL_EXPR As Integer = 6
    Private Const COL_TYPE As Integer = 7
    Private Const COL_BASE As Integer = 8
    Private Const COL_FIELD As Integer = 9
    Private Const COL_CLASS As Integer = 10
    Private Const COL_PREFIX As Integer = 11
    Private Const COL_NPP As Integer = 12
    ''' <summary>
    ''' These three tab indexes match the order of the three tab pages, numbered 0, 1 and 2.
    ''' </summary>
    Private Const TAB_FIND As Integer = 0
    Private Const TAB_CHECK As Integer = 1
    Private Const TAB_SORT As Integer = 2
    ''' <summary>
    ''' AND_SIGN carries a space on each side but OR_SIGN carries none, so text built from them
    ''' differs in spacing.
    ''' </summary>
    Private Const OR_SIGN As String = "или"
    Private Const AND_SIGN As String = " и "
    ''' <summary>
    ''' These widths are plain numbers in a single unit, and it is not the pixel size the Windows
    ''' Forms controls use.
    ''' </summary>
    Private Const WIDTH_NAME As Integer = 3220
    Private Const WIDTH_REL As Integer = 460
    Private Const WIDTH_NOT As Integer = 330
    Private Const WIDTH_SIGN As Integer = 1245
    Private Const WIDTH_LISTCOD As Short = 1245
    Private Const WIDTH_TABKR As Integer = 3000
    Private Const OPERTYPE_REPL As String = "Replace"
    Private Const OPERTYPE_COUNT As String = "Count"
    Private Const OPERTYPE_MAX As String = "MaxNum"
    ''' <summary>
    ''' Each display sign is paired with a short token of the same sense by name: "=" marks empty
    ''' and "#" marks not empty, in both the display and the SQL forms.
    ''' </summary>
    Private Const NOT_EMPTY_SIGN As String = "# Пусто"
    Private Const EMPTY_SIGN As String = "= Пусто"
    Private Const EMPTY_SQL As String = "=E"
    Private Const NOT_EMPTY_SQL As String = "#E"
    Private Const COD_SIGN As String = "K"
    Private Const NOT_DEF As String = "НЕ"
    Private Const YES_VAL As String = "ДА"
    Private Const NO_VAL As String = "НЕТ"
    ''' <summary>
    ''' In VB.NET the trailing As Integer applies to both names, so lRelCounter and lNotCounter are
    ''' both Integer.
    ''' </summary>
    Dim lRelCounter, lNotCounter As Integer
    Dim lvarNameWidth As Integer
    Dim m_sLineKey As String

    Dim m_bInitInProgram As Boolean
    Dim m_sUser As String
    Dim m_sCodElnolin As String
    Dim m_lWidthHScroll As Integer

    Dim editX As EditData

    Dim bDontCloseTempDbRS As Boolean

    Public m_sOrderBy As String
    Public m_sGroupName As String
    Public m_sTempTab As String
    Public m_bAdd As Boolean
    Public m_sKPU As String

    Public SEC_TMP As String

    Private lRowHeight As Integer
    Private lFirstVisibleRow As Integer
    Private bFilterOn As Boolean
    Private c_PreviousTab As Integer
    Private b_DontProcess As Boolean
    Public m_Stack As New Stack

    ''' <summary>
    ''' The flag must be set before InitializeComponent and cleared after it, so that any code
    ''' checking it during control setup sees True.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        m_bIsInitializing = True
        InitializeComponent()
        m_bIsInitializing = False
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' The container is disposed only on an explicit Dispose call, not during finalization, and
        ' only if it was ever created.
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base Dispose runs on both paths, so the form's own resources are released whether or
        ' not Disposing is True.
        MyBase.Dispose(Disposing)
    End Sub

End Class
