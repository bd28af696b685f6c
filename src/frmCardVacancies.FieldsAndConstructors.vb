' Partial form class that builds a vacancy card bound to a typed dataset and keeps its fields in
' step with the current vacancy row. Either constructor stores the group name, calls CLS, loads
' rows into KARTVAKBindingSource and then runs KARTVAKPositionChanged once for the starting row.
' One path shares the caller's dataset and copies the list's filter and position. The other copies
' a search result into the form's own dataset. KARTVAKReloadData repeats the search path later,
' with the position handler detached.
Imports PelreTec.Utils
Imports PelreTec.DalreTroService

Partial Friend Class frmCardVacancies
    Inherits System.Windows.Forms.Form

    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents txtZnat As System.Windows.Forms.TextBox
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents txtPlace As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents txtStagMes As System.Windows.Forms.TextBox
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents txtStag As System.Windows.Forms.TextBox
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents _Label2_4 As System.Windows.Forms.Label
    Public WithEvents Label55 As System.Windows.Forms.Label
    Public WithEvents txtURL As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Private WithEvents lblObl As System.Windows.Forms.Label
    Public WithEvents _Label18_1 As System.Windows.Forms.Label
    Public WithEvents Label59 As System.Windows.Forms.Label
    Public WithEvents Label61 As System.Windows.Forms.Label
    Public WithEvents Label60 As System.Windows.Forms.Label
    Public WithEvents lblNameInfo As System.Windows.Forms.Label

#Region "Поля"

#Region "Границы прав"
#End Region


#Region "Свойства правав"
    Private Property IsDS_VAKChanged() As Boolean
        Get
            Return m_IsDS_VAKChanged
        End Get
        Set(ByVal value As Boolean)
            m_IsDS_VAKChanged = value
        End Set
    End Property
#End Region
#End Region


#Region "Строки таблиц"
    ''' <summary>
    ''' Current vacancy row of the card's binding source, so it follows the card position rather
    ''' than the calling list.
    ''' </summary>
    Public ReadOnly Property KARTVAK_Row() As WDS_TORTEDEX.kadrvacRow
        Get
            Return BindingSourceCurrentRow(KARTVAKBindingSource)
        End Get
    End Property
#End Region

#Region "Строки таблиц зависимых"
    ''' <summary>
    ''' Current language row from JAZBindingSource, which reads from the same dataset as the card.
    ''' </summary>
    Public ReadOnly Property JAZ_Row() As WDS_TORTEDEX.inyazRow
        Get
            Return BindingSourceCurrentRow(JAZBindingSource)
        End Get
    End Property
#End Region


#Region "Конструкторы"
    Public Sub New(ByVal DS As WDS_TORTEDEX _
    , ByVal BS As BindingSource _
    , ByVal sGroupName As String)

        ' Этот вызов является обязательным для конструктора форм Windows.
        InitializeComponent()

        m_sGroupName = sGroupName
        CLS()
        KARTVAKData(DS, BS)
        KARTVAKPositionChanged()
    End Sub

    Private Sub KARTVAKData(ByVal DS As WDS_TORTEDEX _
    , ByVal BS As BindingSource)


        DS_VAK1 = DS

        ' Constraints are switched off on the shared dataset so later edits and merges into its
        ' tables do not raise constraint errors.
        DS_VAK1.EnforceConstraints = False

        ' The card reads the list's table with the list's filter: a binding source over another one
        ' does not see that one's filter under Mono.
        KARTVAKBindingSource.DataSource = CType(BS.List, DataView).Table
        KARTVAKBindingSource.Filter = BS.Filter
        ' Position is copied after the filter, so it indexes the same filtered rows as the list.
        ' For example, position 2 picks the third visible row in both.
        KARTVAKBindingSource.Position = BS.Position

        JAZBindingSource.DataSource = DS_VAK1
    End Sub

    Public Sub New(ByVal ASearchTable As WDS_TORTEDEX.kadrvacDataTable _
    , ByVal sGroupName As String)

        ' Этот вызов является обязательным для конструктора форм Windows.
        InitializeComponent()

        m_sGroupName = sGroupName
        CLS()
        KARTVAKData(ASearchTable)
        KARTVAKPositionChanged()
    End Sub

    Private Sub KARTVAKData(ByVal ASearchTable As WDS_TORTEDEX.kadrvacDataTable)

        ' Constraints are off before the merge so search rows lacking related rows still load.
        DS_VAK1.EnforceConstraints = False
        ' Clearing first leaves only the search rows, so merging a second result does not pile
        ' onto the first.
        DS_VAK1.kadrvac.Clear()
        DS_VAK1.kadrvac.Merge(ASearchTable)
        KARTVAKBindingSource.DataSource = DS_VAK1.kadrvac

        KARTVAKPositionChanged()
    End Sub

    Public Sub KARTVAKReloadData(ByVal ASearchTable As WDS_TORTEDEX.kadrvacDataTable)
        ' Detaching the handler stops rebinding from running KARTVAKPositionChanged on every
        ' position change during the reload. It runs once explicitly and is reattached afterwards.
        RemoveHandler KARTVAKBindingSource.PositionChanged, AddressOf KARTVAKBindingSource_PositionChanged
        KARTVAKData(ASearchTable)
        KARTVAKPositionChanged()
        AddHandler KARTVAKBindingSource.PositionChanged, AddressOf KARTVAKBindingSource_PositionChanged
    End Sub


#End Region

    Private Sub KARTVAKBindingSource_PositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        KARTVAKPositionChanged()
    End Sub

End Class
