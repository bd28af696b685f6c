' A data-bound card that edits the current row of a modresreg table and shows related language,
' resume and archive rows for it. Two constructors feed it: one binds to the caller's list table
' with that list's filter and position, the other copies a search table into DS_KPU. On each
' position change, KARTKPUPositionChanged clears the child tables and rebuilds the name label for
' the group. When the web service is in use, it also merges child rows fetched by the row's NPP;
' the archive tab is fetched only once that tab is open. Handlers are attached in Load and
' detached in FormClosed, and closing is cancelled when IsKARTKPUEndEdit returns False.
Imports PelreTec.DalreTroService

Partial Friend Class frmKPU
    Inherits System.Windows.Forms.Form

#Region "Переменные модуля"

    ''' <summary>
    ''' Group passed to both constructors; it selects how lblNameInfo is built and which child rows
    ''' are fetched, and any value outside the listed cases raises a message box on each row change.
    ''' </summary>
    Dim m_sGroupName As String
    ''' <summary>
    ''' Set True by RowChanging on modresreg and reset to False at the end of every
    ''' KARTKPUPositionChanged, so it only reflects edits made since the last row switch or reload.
    ''' </summary>
    Dim m_IsDS_KPUChanged As Boolean = False

    ''' <summary>
    ''' Each form has its own stack: Load pushes this form and FormClosed pops it, so it holds the
    ''' form only while the form is open.
    ''' </summary>
    Public m_Stack As New Collections.Stack
    ''' <summary>
    ''' Writes the field being typed in to its row before the card checks for changes, as
    ''' Validate does in Windows Forms (ContainerControl.Validate is not implemented under Mono).
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        ' With no focused control there is no pending text to write, so the check succeeds.
        If ActiveControl Is Nothing Then Return True
        Try
            ' WriteValue runs each binding's Parse handlers, including the one EmptyTextAsNull
            ' adds, before storing into the row; a failed conversion returns False instead of
            ' throwing.
            For Each b As Binding In ActiveControl.DataBindings
                b.WriteValue()
            Next
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' An emptied box stores DBNull, as in Windows Forms (Mono parses the empty text, which a
    ''' number or date column refuses). So does a date box showing only its mask: Mono validates
    ''' every bound box on closing, also the hidden birth date of an agency.
    ''' </summary>
    Private Sub EmptyTextAsNull(ByVal c As Control)
        For Each b As Binding In c.DataBindings
            ' The lambda captures c, so the mask test uses the control owning this binding.
            ' Example: a TextBox cleared to "" stores DBNull, and a value that is not a string
            ' passes through unchanged.
            AddHandler b.Parse, Sub(s, e) If TypeOf e.Value Is String AndAlso (CStr(e.Value) = "" OrElse TypeOf c Is MaskedTextBox AndAlso IsMaskedTextEmpty(c)) Then e.Value = DBNull.Value
        Next
        ' Recursion reaches boxes nested in panels and tab pages; Load calls this with the form
        ' itself.
        For Each ch As Control In c.Controls
            EmptyTextAsNull(ch)
        Next
    End Sub

#End Region

#Region "Собственные свойства"

    Private Property IsDS_KPUChanged() As Boolean
        Get
            Return m_IsDS_KPUChanged
        End Get
        Set(ByVal Value As Boolean)
            m_IsDS_KPUChanged = Value
        End Set
    End Property

    ''' <summary>
    ''' KARTKPUPositionChanged treats a Nothing result as "no current row" and skips all row work.
    ''' </summary>
    Public ReadOnly Property KARTKPU_Row() As WDS_TORTEDEX.modresregRow
        Get
            Return CType(BindingSourceCurrentRow(Me.KARTKPUBindingSource), WDS_TORTEDEX.modresregRow)
        End Get
    End Property

    Public ReadOnly Property JAZ_Row() As WDS_TORTEDEX.inyazresRow
        Get
            Return CType(BindingSourceCurrentRow(Me.JAZBindingSource), WDS_TORTEDEX.inyazresRow)
        End Get
    End Property

    Public ReadOnly Property ARCHIV_RES_Row() As WDS_TORTEDEX.archiv_resRow
        Get
            Return CType(BindingSourceCurrentRow(Me.ARCHIV_RESBindingSource), WDS_TORTEDEX.archiv_resRow)
        End Get
    End Property

    Public ReadOnly Property RESUME_Row() As WDS_TORTEDEX.tabresumeRow
        Get
            Return CType(BindingSourceCurrentRow(Me.RESUMEBindingSource), WDS_TORTEDEX.tabresumeRow)
        End Get
    End Property

#End Region

#Region "Конструктор уникальный"

    ''' <summary>
    ''' CLS runs before binding so bound combos already have their lists. The name label is filled
    ''' by a direct call because the PositionChanged handler is attached only in Load.
    ''' </summary>
    Public Sub New(ByVal DS As WDS_TORTEDEX, ByVal BS As BindingSource, ByVal sGroupName As String)

        InitializeComponent()

        m_sGroupName = sGroupName 'редактируется текущий участник группы

        'Заполняем комбобоксы
        CLS()

        KARTKPUData(DS, BS)

        KARTKPUPositionChanged()

    End Sub

    Private Sub KARTKPUData(ByVal DS As WDS_TORTEDEX, ByVal BS As BindingSource)

        DS_KPU = DS
        ' With constraints off, merged child rows and partially filled rows are not checked
        ' against keys or relations while loading.
        DS_KPU.EnforceConstraints = False
        ' The card reads the list's table with the list's filter: a binding source over another one
        ' does not see that one's filter under Mono.
        Me.KARTKPUBindingSource.DataSource = CType(BS.List, DataView).Table
        Me.KARTKPUBindingSource.Filter = BS.Filter
        Me.KARTKPUBindingSource.Position = BS.Position

        Me.JAZBindingSource.DataSource = DS_KPU
        Me.RESUMEBindingSource.DataSource = DS_KPU
        Me.ARCHIV_RESBindingSource.DataSource = DS_KPU

    End Sub

    ''' <summary>
    ''' Constructor for search results: the rows are copied into DS_KPU instead of sharing the
    ''' caller's table.
    ''' </summary>
    Public Sub New(ByVal ASearchTable As WDS_TORTEDEX.modresregDataTable, ByVal sGroupName As String)

        InitializeComponent()

        m_sGroupName = sGroupName

        'Заполняем комбобоксы
        CLS()

        Me.KARTKPUData(ASearchTable)

    End Sub

    Private Sub KARTKPUData(ByVal ASearchTable As WDS_TORTEDEX.modresregDataTable)

        Me.DS_KPU.EnforceConstraints = False
        ' Clearing before Merge stops rows from an earlier search from remaining next to the new
        ' ones.
        Me.DS_KPU.modresreg.Clear()
        Me.DS_KPU.modresreg.Merge(ASearchTable)
        Me.KARTKPUBindingSource.DataSource = Me.DS_KPU.modresreg

        KARTKPUPositionChanged()

    End Sub

    Public Sub KARTKPUReloadData(ByVal ASearchTable As WDS_TORTEDEX.modresregDataTable)

        ' Detaching stops the Clear, Merge and rebinding inside KARTKPUData from running the
        ' refresh on each position event; the refresh is called explicitly instead.
        RemoveHandler Me.KARTKPUBindingSource.PositionChanged, AddressOf KARTKPUBindingSource_PositionChanged

        'Перезаполняем DS_KPU новыми данными
        KARTKPUData(ASearchTable)
        KARTKPUPositionChanged()

        AddHandler Me.KARTKPUBindingSource.PositionChanged, AddressOf KARTKPUBindingSource_PositionChanged

    End Sub

    Private Sub KARTKPUBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        KARTKPUPositionChanged()
    End Sub

    Private Sub KARTKPUPositionChanged()

        ' The previous row's child rows are removed first; emptying archive_res is also what lets
        ' the tab handler fetch the archive again for the new row.
        Me.DS_KPU.inyazres.Clear()
        Me.DS_KPU.tabresume.Clear()
        Me.DS_KPU.archiv_res.Clear()

        Me.lblNameInfo.Text = Nothing

        ' With no current row the name label stays empty and lblObl keeps its earlier text, but
        ' the change flag is still reset below.
        If Not KARTKPU_Row Is Nothing Then

            Select Case m_sGroupName

                Case "SOISK2", "SOISK2_5", "SOISK3", "SOISK3_6"
                    If Not KARTKPU_Row.IsnamepolNull Then
                        Me.lblNameInfo.Text = KARTKPU_Row.namepol
                    End If

                ' Parts are joined with leading spaces. Example: FAM null, IM "A", OT "B" gives "
                ' A B"; all three set gives "F A B".
                Case "SOISK", "SOISK1"

                    If Not KARTKPU_Row.IsFAMNull Then
                        Me.lblNameInfo.Text = KARTKPU_Row.FAM
                    End If

                    If Not KARTKPU_Row.IsIMNull Then
                        Me.lblNameInfo.Text &= " " & KARTKPU_Row.IM
                    End If

                    If Not KARTKPU_Row.IsOTNull Then
                        Me.lblNameInfo.Text &= " " & KARTKPU_Row.OT
                    End If

                Case Else

                    MsgBox("Неожиданная ошибка. m_sGroupName = " & m_sGroupName)

            End Select

            ' Child rows come only through the web service. SOISK2 and SOISK3 fetch nothing, while
            ' every other group, including SOISK2_5 and SOISK3_6, gets its language rows.
            If g_WEB_SERVICE = WEB_SERVICE.Yes Then

                Select Case m_sGroupName

                    Case "SOISK2", "SOISK3"

                    Case Else

                        'Иностранные языки
                        ' Without its new row while the rows load: Mono's grid, standing on that row,
                        ' would take the first row loaded for a row the user starts.
                        Me.gdJAZ.AllowUserToAddRows = False
                        ' DataSet.Merge places each returned table into the DS_KPU table of the
                        ' same name, here the language rows for this NPP.
                        Me.DS_KPU.Merge(oService.resume_inyazres_sel_by_CODREG(KARTKPU_Row.NPP))
                        Me.gdJAZ.AllowUserToAddRows = True

                        ' The archive is fetched here only if its tab is already showing;
                        ' otherwise TabControl1_SelectedIndexChanged fetches it when the tab is
                        ' opened.
                        Select Case TabControl1.SelectedTab.Name

                            Case "TabPage6"
                                'Архивные резюме
                                Me.DS_KPU.archiv_res.Merge(oService.archiv_resFillbyCODREG(KARTKPU_Row.NPP))

                        End Select

                End Select

            End If

            'Самая верхняя строка. Определяем область и регион
            If Not KARTKPU_Row.IsGORODNull Then
                ' The region key is the first two characters of GOROD; for GOROD "ABCDE" the query
                ' looks up coduoz "AB".
                Me.lblObl.Text = OleDbHelper.ExecuteScalar(obj_Shared.ConnectionString, CommandType.Text, _
                             "SELECT NAME_KR_R FROM clcz WHERE coduoz=?", _
                             New System.Data.OleDb.OleDbParameter("@coduoz", Mid(Me.KARTKPU_Row.GOROD, 1, 2)))

                ' The two qualification boxes swap visibility by EDUCAT code, and each branch acts
                ' only when the layout is not already in its target state; other codes leave the
                ' layout as it is. This switch runs only when GOROD is set.
                If (Not KARTKPU_Row.IsEDUCATNull AndAlso _
                   (KARTKPU_Row.EDUCAT = "00000$24В" Or KARTKPU_Row.EDUCAT = "00000$24ПВ") AndAlso _
                   (Not txtNAME_KVAL.Visible Or txtdeKVAL.Visible)) Then
                    Me.txtNAME_KVAL.Visible = True
                    Me.txtdeKVAL.Visible = False

                ElseIf Not KARTKPU_Row.IsEDUCATNull AndAlso (KARTKPU_Row.EDUCAT = "00000$24СО" Or KARTKPU_Row.EDUCAT = "00000$24СП" _
                    Or KARTKPU_Row.EDUCAT = "00000$24СС") AndAlso _
                    (Not txtdeKVAL.Visible Or txtNAME_KVAL.Visible) Then
                    Me.txtNAME_KVAL.Visible = False
                    Me.txtdeKVAL.Visible = True

                End If

            Else
                Me.lblObl.Text = ""

            End If
        End If

        ' The reset comes after loading, so the clears, merges and label text are not counted as
        ' user edits.
        Me.IsDS_KPUChanged = False

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
               TabControl1.SelectedIndexChanged

        Select Case Me.TabControl1.SelectedTab.Name

            Case "TabPage6" 'Архив
                ' The archive is fetched once per row: only while its table is empty and a current
                ' row exists.
                If Me.DS_KPU.archiv_res.Rows.Count = 0 AndAlso Me.KARTKPU_Row IsNot Nothing Then
                    Me.DS_KPU.archiv_res.Merge(oService.archiv_resFillbyCODREG(Me.KARTKPU_Row.NPP))
                End If

        End Select

    End Sub

    Private Sub frmKPU_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles _
    Me.FormClosing

        ' A False result keeps the form open with its edits.
        If Not Me.IsKARTKPUEndEdit(END_EDIT.FormClosing) Then
            e.Cancel = True
        End If

    End Sub

    Private Sub frmKPU_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Run first, so Parse handlers exist before any binding writes a value.
        EmptyTextAsNull(Me)

        DS_KPU.EnforceConstraints = False
        m_Stack.Push(Me)

        SetMaxLen()
        ComboColumnsByCode(gdJAZ)
        AddHandler gdJAZ.KeyDown, AddressOf NewRowOffOnDelete
        AddHandler gdJAZ.MouseDown, AddressOf FocusOnMouseDown
        ComboColumnsByCode(gdPROF)
        ComboColumnsByCode(grdArch)

        ' These handlers are attached only after construction, so the constructors' own loading
        ' does not mark the card as changed; FormClosed removes each one.
        AddHandler Me.KARTKPUBindingSource.PositionChanged, AddressOf KARTKPUBindingSource_PositionChanged
        AddHandler DS_KPU.modresreg.RowChanging, AddressOf DS_KPUChanging
        AddHandler DS_KPU.modresreg.RowChanged, AddressOf DS_KPUChanged

#If EB_NEW = 0 Then
        KpuTabVisible(Me, m_sGroupName)
#End If

    End Sub

    ''' <summary>
    ''' A field written back with the value it already had leaves the row unchanged.
    ''' </summary>
    Private Sub DS_KPUChanged(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs)
        ' Example: retyping "Smith" over "Smith" raises a Change while the row is Modified. Every
        ' column's original and current values match as text, so RejectChanges returns the row to
        ' Unchanged. Because String.Concat turns DBNull into "", a DBNull and an empty string
        ' count as equal. RowChanging has already set IsDS_KPUChanged, and this rejection does not
        ' clear it.
        If e.Action = DataRowAction.Change AndAlso e.Row.RowState = DataRowState.Modified AndAlso _
           e.Row.Table.Columns.Cast(Of DataColumn).All(Function(c) String.Concat(e.Row(c, DataRowVersion.Original)) = String.Concat(e.Row(c))) Then e.Row.RejectChanges()
    End Sub

    Private Sub DS_KPUChanging(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs)
        Me.IsDS_KPUChanged = True
    End Sub

    Private Sub SetMaxLen()

        ' Limits come from the typed dataset's column lengths, so typed text cannot exceed what
        ' the column accepts.
        txtLastName.MaxLength = DS_KPU.modresreg.FAMColumn.MaxLength
        txtFirstName.MaxLength = DS_KPU.modresreg.IMColumn.MaxLength
        txtPatronomicName.MaxLength = DS_KPU.modresreg.OTColumn.MaxLength
        txtNAME_KVAL.MaxLength = DS_KPU.modresreg.NAME_KVALColumn.MaxLength
        txtSUBSP.MaxLength = DS_KPU.modresreg.NAME_SUBSPColumn.MaxLength

        'Адреса и телефоны
        txtAdres.MaxLength = DS_KPU.modresreg.ADDRESSColumn.MaxLength
        txtPhone.MaxLength = DS_KPU.modresreg.TELColumn.MaxLength
        txtMobil.MaxLength = DS_KPU.modresreg.MOBILColumn.MaxLength
        txtMail.MaxLength = DS_KPU.modresreg.EMAILColumn.MaxLength
        txtFax.MaxLength = DS_KPU.modresreg.FAMColumn.MaxLength
        txtICQ.MaxLength = DS_KPU.modresreg.icqColumn.MaxLength
        txtICQ.MaxLength = DS_KPU.modresreg.icqColumn.MaxLength
        txtAgent.MaxLength = DS_KPU.modresreg.agentColumn.MaxLength
        txtSkype.MaxLength = DS_KPU.modresreg.skypeColumn.MaxLength
        txtAdrwww.MaxLength = DS_KPU.modresreg.adrwwwColumn.MaxLength
        txtAvatar.MaxLength = DS_KPU.modresreg.avatarColumn.MaxLength
        txtNamePol.MaxLength = DS_KPU.modresreg.namepolColumn.MaxLength
        txtNamekr.MaxLength = DS_KPU.modresreg.namekrColumn.MaxLength

        UTPROFDataGridViewTextBoxColumn.MaxInputLength = DS_KPU.tabresume.UTPROFColumn.MaxLength

    End Sub

    Private Sub frmKPU_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles _
         Me.FormClosed

        ' Pops the form pushed in Load.
        m_Stack.Pop()

        KARTKPUBindingSource.Filter = Nothing
        ' DS_KPU may be the caller's dataset, which outlives this form, so its table events are
        ' detached here to stop them calling into the closed card.
        RemoveHandler Me.KARTKPUBindingSource.PositionChanged, AddressOf KARTKPUBindingSource_PositionChanged
        RemoveHandler DS_KPU.modresreg.RowChanging, AddressOf DS_KPUChanging
        RemoveHandler DS_KPU.modresreg.RowChanged, AddressOf DS_KPUChanged
    End Sub

    Private Sub CLS()

        ' ValueMember is the code stored in the bound row, and DisplayMember is the text the user
        ' sees.
        Me.cmbSex.DataSource = CL_TOTAL("$04") 'Пол
        Me.cmbSex.ValueMember = "COD"
        Me.cmbSex.DisplayMember = "NAME_RUS"

        Me.cmbSex2.DataSource = CL_TOTAL("$04") 'Пол
        Me.cmbSex2.ValueMember = "COD"
        Me.cmbSex2.DisplayMember = "NAME_RUS"

        Me.cmbGorod.DataSource = CL_ELNOLIN()
        Me.cmbGorod.DisplayMember = "NAME_KR_R"
        Me.cmbGorod.ValueMember = "CODUOZ"

        Me.cmbRegion.DataSource = CL_ELNOLIN()
        Me.cmbRegion.DisplayMember = "NAME_KR_R"
        Me.cmbRegion.ValueMember = "CODUOZ"

        Me.cmbprod_hran.DataSource = CL_TOTAL("$91") 'вид работы
        Me.cmbprod_hran.ValueMember = "COD"
        Me.cmbprod_hran.DisplayMember = "NAME_RUS"

        Me.cmbprod_hran_arc.DataSource = CL_TOTAL("$91") 'вид работы - архив
        Me.cmbprod_hran_arc.ValueMember = "COD"
        Me.cmbprod_hran_arc.DisplayMember = "NAME_RUS"

        Me.cmbGragdan.DataSource = CL_STRAN()
        Me.cmbGragdan.DisplayMember = "name_rus"
        Me.cmbGragdan.ValueMember = "loid"

        Me.cmbGraf.DataSource = CL_TOTAL("$59") 'График
        Me.cmbGraf.ValueMember = "COD"
        Me.cmbGraf.DisplayMember = "NAME_RUS"

        Me.cmbPostojan.DataSource = CL_TOTAL("$55") 'Постоянство
        Me.cmbPostojan.ValueMember = "COD"
        Me.cmbPostojan.DisplayMember = "NAME_RUS"

        Me.cmbGraf_arc.DataSource = CL_TOTAL("$59") 'График
        Me.cmbGraf_arc.ValueMember = "COD"
        Me.cmbGraf_arc.DisplayMember = "NAME_RUS"

        Me.cmbPostojan_arc.DataSource = CL_TOTAL("$55") 'Постоянство
        Me.cmbPostojan_arc.ValueMember = "COD"
        Me.cmbPostojan_arc.DisplayMember = "NAME_RUS"

        Me.cmbAutoRegion.DataSource = CL_ELNOLIN()
        Me.cmbAutoRegion.DisplayMember = "NAME_KR_R"
        Me.cmbAutoRegion.ValueMember = "CODUOZ"

        Me.cmbCODUROBR.DataSource = CL_TOTAL("$24") 'Тип образования
        Me.cmbCODUROBR.ValueMember = "COD"
        Me.cmbCODUROBR.DisplayMember = "NAME_RUS"

        'Знание языков
        Dim sql As String = "SELECT RIGHT(COD,1) as COD, NAME_RUS FROM CL_TOTAL WHERE PREFIX = '$68' "
        Me.cmbVLJAZ.DataSource = OleDbHelper.ExecuteDataset(ConnectionString, CommandType.Text, sql).Tables(0) 'ВЛЖАЗ
        Me.cmbVLJAZ.ValueMember = "COD"
        Me.cmbVLJAZ.DisplayMember = "NAME_RUS"

        Me.cmbLANG.DataSource = CL_TOTAL("$46")
        Me.cmbLANG.ValueMember = "COD"
        Me.cmbLANG.DisplayMember = "NAME_RUS"

        'Тип карточки
        sql = "SELECT COD, NAME_RUS FROM CLKPU_TYPE"
        ' Card types come straight from CLKPU_TYPE rather than through a classifier helper, with
        ' the same COD/NAME_RUS pairing.
        Me.cmbType.DataSource = OleDbHelper.ExecuteDataset(ConnectionString, CommandType.Text, sql).Tables(0)
        Me.cmbType.ValueMember = "COD"
        Me.cmbType.DisplayMember = "NAME_RUS"

    End Sub

#End Region

End Class
