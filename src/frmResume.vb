' Shows one resume card at a time over the tabresume table of a typed dataset, with a second
' binding source for the modresreg row that the current resume refers to through CODREG. The card
' is built either over another list's binding source, sharing its dataset, filter and position, or
' over a search table copied into its own dataset. Every position change reloads the modresreg row
' from the web service and looks up a region name for a label. Navigating, adding and closing all
' go first through IsRESUMEEndEdit or IsRESUMESaved, which write the focused field into the row,
' end the edit and offer to save. Saving runs through RESUMECommonSave, which checks the row,
' derives its dates and months of experience, sends just that row to the service and merges the
' answer back.
Imports System.Windows.Forms
Imports System.Data.OleDb
Imports System.Data
Imports PelreTec.DalreTroService

Partial Friend Class frmResume

    Inherits System.Windows.Forms.Form

    Friend WithEvents txtPatronomicName As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstName As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Set by any RowChanging on tabresume; cleared after each position change and after a new row
    ''' has been filled with its defaults.
    ''' </summary>
    Private m_IsDS_RESUMEChanged As Boolean = False
    ''' <summary>
    ''' This form is pushed on Load and popped on FormClosed; Load and cmdAddClick scan it for forms
    ''' of other types.
    ''' </summary>
    Public m_Stack As New Stack
    ''' <summary>
    ''' Writes the field being typed in to its row before the card checks for changes, as
    ''' Validate does in Windows Forms (ContainerControl.Validate is not implemented under Mono).
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        ' With no focused control there is no typed value waiting to be written.
        If ActiveControl Is Nothing Then Return True
        Try
            For Each b As Binding In ActiveControl.DataBindings
                b.WriteValue()
            Next
        Catch ex As Exception
            ' A refused value, such as text a number column cannot take, reports False; the row
            ' keeps its old value.
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' An emptied box stores DBNull, as in Windows Forms (Mono parses the empty text, which a
    ''' number or date column refuses). So does a date box showing only its mask: Mono validates
    ''' every bound box on closing, also the read-only birth date of a seeker who has none.
    ''' </summary>
    Private Sub EmptyTextAsNull(ByVal c As Control)
        For Each b As Binding In c.DataBindings
            ' The lambda captures c, so the mask test applies to the box that owns this binding;
            ' any other non-empty text is passed on to the normal parse.
            AddHandler b.Parse, Sub(s, e) If TypeOf e.Value Is String AndAlso (CStr(e.Value) = "" OrElse TypeOf c Is MaskedTextBox AndAlso IsMaskedTextEmpty(c)) Then e.Value = DBNull.Value
        Next
        ' The recursion reaches boxes inside tab pages and group boxes, so a single call on the
        ' form in Load covers them all.
        For Each ch As Control In c.Controls
            EmptyTextAsNull(ch)
        Next
    End Sub

    Private Property IsDS_RESUMEChanged() As Boolean
        Get
            Return m_IsDS_RESUMEChanged
        End Get
        Set(ByVal value As Boolean)
            m_IsDS_RESUMEChanged = value
        End Set
    End Property

    ''' <summary>
    ''' Callers test this for Nothing before use, the case where the binding source has no current
    ''' row.
    ''' </summary>
    Public ReadOnly Property RESUME_Row() As WDS_TORTEDEX.tabresumeRow
        Get
            Return BindingSourceCurrentRow(RESUMEBindingSource)
        End Get
    End Property

    Public ReadOnly Property KPU_Row() As WDS_TORTEDEX.modresregRow
        Get
            Return BindingSourceCurrentRow(KPUBindingSource)
        End Get
    End Property

    ''' <summary>
    ''' Lookup lists are filled before the data is bound. Because the PositionChanged handler is
    ''' attached only in Load, the first region lookup has to be called here explicitly.
    ''' </summary>
    Public Sub New(ByVal DS As WDS_TORTEDEX, ByVal BS As BindingSource)
        InitializeComponent()
        CLS()
        RESUMEData(DS, BS)
        RESUMEPositionChanged()
    End Sub

    Private Sub RESUMEData(ByVal DS As WDS_TORTEDEX, ByVal BS As BindingSource)
        DS_RESUME = DS
        ' Constraint checks stay off while modresreg is cleared and merged and while partial rows
        ' come back from the service; Load and cmdAddClick turn them off again.
        DS_RESUME.EnforceConstraints = False
        ' The card reads the list's table with the list's filter: a binding source over another one
        ' does not see that one's filter under Mono.
        RESUMEBindingSource.DataSource = CType(BS.List, DataView).Table
        ' Filter and position are copied once, so later changes in the source list are not
        ' followed. The filter is set before the position so that the index counts rows in the
        ' same filtered view.
        RESUMEBindingSource.Filter = BS.Filter
        RESUMEBindingSource.Position = BS.Position
        ' Rows merged into modresreg on each position change reach the KPU binding source through
        ' this shared dataset.
        KPUBindingSource.DataSource = DS_RESUME
    End Sub

    Public Sub New(ByVal ASearchTable As WDS_TORTEDEX.tabresumeDataTable)
        Call InitializeComponent()
        Call CLS()
        Call RESUMEData(ASearchTable)
        Call RESUMEPositionChanged()
    End Sub

    Private Sub RESUMEData(ByVal ASearchTable As WDS_TORTEDEX.tabresumeDataTable)
        DS_RESUME.EnforceConstraints = False
        ' The search rows are copied into the card's own table, so edits here change those copies
        ' and not the search table.
        DS_RESUME.tabresume.Clear()
        DS_RESUME.tabresume.Merge(ASearchTable)
        RESUMEBindingSource.DataSource = DS_RESUME.tabresume
        RESUMEPositionChanged()

    End Sub

    ''' <summary>
    ''' The handler is detached while the data source is swapped, so the reset position does not
    ''' trigger a region reload halfway through. A single explicit reload follows, then the handler
    ''' is attached again.
    ''' </summary>
    Public Sub RESUMEReloadData(ByVal ASearchTable As WDS_TORTEDEX.tabresumeDataTable)
        RemoveHandler RESUMEBindingSource.PositionChanged, AddressOf RESUMEBindingSource_PositionChanged
        RESUMEData(ASearchTable)
        RESUMEPositionChanged()
        AddHandler RESUMEBindingSource.PositionChanged, AddressOf RESUMEBindingSource_PositionChanged
    End Sub

    Private Sub RESUMEBindingSource_PositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call RESUMEPositionChanged()
    End Sub

    ''' <summary>
    ''' modresreg is cleared first so it holds at most the rows for the current resume. Outside
    ''' web-service mode, or when CODREG is null, it stays empty, KPU_Row is Nothing and lblObl
    ''' keeps its previous text.
    ''' </summary>
    Private Sub RESUMEPositionChanged()
        If RESUME_Row Is Nothing = False Then
            DS_RESUME.modresreg.Clear()
            If g_WEB_SERVICE = WEB_SERVICE.Yes AndAlso RESUME_Row.IsCODREGNull = False Then
                DS_RESUME.Merge(oService.modresregFillbyNPP(RESUME_Row.CODREG))
            End If
            If KPU_Row Is Nothing = False Then
                If KPU_Row.IsGORODNull = False Then
                    ' The region code is the first two characters of GOROD, so a GOROD of "4512"
                    ' looks up coduoz "45".
                    lblObl.Text = OleDbHelper.ExecuteScalar(ConnectionString, _
                           CommandType.Text, "SELECT NAME_KR_R FROM clcz " & _
                    "WHERE coduoz=?", New OleDbParameter("@coduoz", Mid(KPU_Row.GOROD, 1, 2)))
                Else
                    lblObl.Text = ""
                End If
            End If
        End If
        ' Clearing and merging modresreg do not raise tabresume's RowChanging, so a row that was
        ' just loaded counts as unedited.
        IsDS_RESUMEChanged = False
    End Sub


    Private Sub frmRESUME_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is cancelled when the user picks Cancel, when the save fails, or when
        ' IsRESUMEEndEdit fails with an exception.
        If IsRESUMEEndEdit(END_EDIT.FormClosing) = False Then
            e.Cancel = True
        End If
    End Sub

    Private Sub frmRESUME_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Parse handlers are attached before any value is written, so blank boxes store DBNull
        ' from the first edit on.
        EmptyTextAsNull(Me)
        DS_RESUME.EnforceConstraints = False
        m_Stack.Push(Me)
        SetMaxLen()
        AddHandler RESUMEBindingSource.PositionChanged, AddressOf RESUMEBindingSource_PositionChanged
        ' These handlers sit on a table that the list form may share; FormClosed removes them
        ' again.
        AddHandler DS_RESUME.tabresume.RowChanging, AddressOf DS_RESUMEChanging
        AddHandler DS_RESUME.tabresume.RowChanged, AddressOf DS_RESUMEChanged
        Dim frm As Form
        For Each frm In m_Stack.ToArray
            ' Opened on top of a frmCardPOU, the card hides the GrBoxSpec group.
            If TypeOf frm Is frmCardPOU Then
                GrBoxSpec.Visible = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' A field written back with the value it already had leaves the row unchanged.
    ''' </summary>
    Private Sub DS_RESUMEChanged(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs)
        ' Each column's original and current values are compared as strings. String.Concat turns
        ' DBNull and Nothing into "", so a null and an empty string count as equal. Example:
        ' Validate writes "5" back over an original 5, the row turns Modified, every column
        ' matches, and RejectChanges returns it to Unchanged. GetChanges then stays Nothing and no
        ' save prompt appears. The IsDS_RESUMEChanged flag set by RowChanging remains True.
        If e.Action = DataRowAction.Change AndAlso e.Row.RowState = DataRowState.Modified AndAlso _
           e.Row.Table.Columns.Cast(Of DataColumn).All(Function(c) String.Concat(e.Row(c, DataRowVersion.Original)) = String.Concat(e.Row(c))) Then e.Row.RejectChanges()
    End Sub

    Private Sub DS_RESUMEChanging(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs)
        IsDS_RESUMEChanged = True
    End Sub

    Private Sub SetMaxLen()
        txtUtoch.MaxLength = DS_RESUME.tabresume.UTPROFColumn.MaxLength
    End Sub

    Private Sub frmRESUME_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Detaching the handlers matters when the dataset came from a list form: the list outlives
        ' this card, and its later row changes would otherwise still reach this form.
        m_Stack.Pop()
        RESUMEBindingSource.Filter = Nothing
        RemoveHandler RESUMEBindingSource.PositionChanged, AddressOf RESUMEBindingSource_PositionChanged
        RemoveHandler DS_RESUME.tabresume.RowChanging, AddressOf DS_RESUMEChanging
        RemoveHandler DS_RESUME.tabresume.RowChanged, AddressOf DS_RESUMEChanged
    End Sub


    ''' <summary>
    ''' Fills the lookup combos. Each DataSource is set before its member names, which must name
    ''' columns of the returned table.
    ''' </summary>
    Private Sub CLS()
        cmbSex.DataSource = CL_TOTAL("$04")
        cmbSex.ValueMember = "COD"
        cmbSex.DisplayMember = "NAME_RUS"

        cmbRegion.DataSource = CL_ELNOLIN()
        cmbRegion.DisplayMember = "NAME_KR_R"
        cmbRegion.ValueMember = "CODUOZ"

        cmbAutoRegion.DataSource = CL_ELNOLIN()
        cmbAutoRegion.DisplayMember = "NAME_KR_R"
        cmbAutoRegion.ValueMember = "CODUOZ"

        cmbCODUROBR.DataSource = CL_TOTAL("$24")
        cmbCODUROBR.ValueMember = "COD"
        cmbCODUROBR.DisplayMember = "NAME_RUS"

        cmbGraf.DataSource = CL_TOTAL("$59")
        cmbGraf.ValueMember = "COD"
        cmbGraf.DisplayMember = "NAME_RUS"

        cmbPostojan.DataSource = CL_TOTAL("$55")
        cmbPostojan.ValueMember = "COD"
        cmbPostojan.DisplayMember = "NAME_RUS"

        cmbPeriod.DataSource = CL_TOTAL("$91")
        cmbPeriod.ValueMember = "COD"
        cmbPeriod.DisplayMember = "NAME_RUS"

        Dim com As String = "SELECT COD, NAME_RUS FROM CLKPU_TYPE"
        cmbType.DataSource = OleDbHelper.ExecuteDataset(ConnectionString, _
              CommandType.Text, com).Tables(0)
        cmbType.ValueMember = "COD"
        cmbType.DisplayMember = "NAME_RUS"
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order and stop at the first missing field. The tab is picked by the
    ''' control's Parent.Name, so the control must sit directly on a tab page whose name is the page
    ''' key. A failed check falls off the end and returns False.
    ''' </summary>
    Private Function IsRESUMERequiredFields() As Boolean
        If RESUME_Row.IsCODNull Then
            MsgBox("Не заполнено поле Сферы деятельности и специализации", MsgBoxStyle.Exclamation, "Обязательные поля")
            TabControl1.SelectedTab = TabControl1.TabPages(txtProf.Parent.Name)
            txtProf.Focus()
        ElseIf RESUME_Row.IskolresNull Then
            MsgBox("Не заполнено поле Количество резюме.", MsgBoxStyle.Exclamation, "Обязательные поля")
            TabControl1.SelectedTab = TabControl1.TabPages(cmbPeriod.Parent.Name)
            txtKolRes.Focus()
        ElseIf RESUME_Row.Isprod_hranNull OrElse RESUME_Row.prod_hran.Trim = Nothing Then
            MsgBox("Не заполнено поле Хранить.", MsgBoxStyle.Exclamation, "Обязательные поля")
            TabControl1.SelectedTab = TabControl1.TabPages(cmbPeriod.Parent.Name)
            cmbPeriod.Focus()
        ElseIf RESUME_Row.RowState <> DataRowState.Added AndAlso RESUME_Row.IsDATEBEGNull Then
            MsgBox("Не заполнено поле Дата создания записи.", MsgBoxStyle.Exclamation, "Обязательные поля")
            TabControl1.SelectedTab = TabControl1.TabPages(txtDATEBEG.Parent.Name)
            txtDATEBEG.Focus()
        Else : Return True
        End If
    End Function

    Private Function IsRESUMELogicCheck() As Boolean

        ' Exit Function leaves the Boolean result at False, so the save stops.
        If RESUME_Row.DATEBEG > Date.Now Then
            MsgBox("Дата создания записи не может быть больше текущей даты")
            TabControl1.SelectedTab = TabControl1.TabPages(txtDATEBEG.Parent.Name)
            txtDATEBEG.Focus()
            Exit Function
        End If
        ' A new row takes DATEIZ from its DATEBEG. An existing row is stamped with the current
        ' time only when the dataset holds changes, and gets the default uid if it has none.
        If RESUME_Row.RowState = DataRowState.Added Then
            RESUME_Row.DATEIZ = RESUME_Row.DATEBEG
        ElseIf DS_RESUME.GetChanges Is Nothing = False Then
            RESUME_Row.DATEIZ = Now()
            If RESUME_Row.IsuidNull Then
                RESUME_Row.uid = DefaultSettings_UID
            End If
        End If

        ' DATEEND is DATEBEG plus the span the prod_hran code selects. Month steps clamp to the
        ' end of the month, so 31 January plus one month gives the last day of February. Any other
        ' code stops the save.
        Select Case RESUME_Row.prod_hran
            Case "00000$911N" : RESUME_Row.DATEEND = DateAdd(DateInterval.Day, 7, RESUME_Row.DATEBEG)
            Case "00000$912N" : RESUME_Row.DATEEND = DateAdd(DateInterval.Day, 14, RESUME_Row.DATEBEG)
            Case "00000$913N" : RESUME_Row.DATEEND = DateAdd(DateInterval.Day, 21, RESUME_Row.DATEBEG)
            Case "00000$911M" : RESUME_Row.DATEEND = DateAdd(DateInterval.Month, 1, RESUME_Row.DATEBEG)
            Case "00000$912M" : RESUME_Row.DATEEND = DateAdd(DateInterval.Month, 2, RESUME_Row.DATEBEG)
            Case "00000$913M" : RESUME_Row.DATEEND = DateAdd(DateInterval.Month, 3, RESUME_Row.DATEBEG)
            Case "00000$916M" : RESUME_Row.DATEEND = DateAdd(DateInterval.Month, 6, RESUME_Row.DATEBEG)
            Case Else : MsgBox("ошибочный интервал") : Exit Function
        End Select

        ' Experience is stored as total months. For example, stag_let 2 and stag_mes 3 give 2*12+3
        ' = 27. A null or non-positive part is written back as 0, and a total of 0 leaves STAG
        ' null.
        Dim stag As Integer = 0

        If RESUME_Row.Isstag_letNull = False AndAlso RESUME_Row.stag_let > 0 Then
            stag = RESUME_Row.stag_let * 12
        Else
            RESUME_Row.stag_let = 0
        End If

        If RESUME_Row.Isstag_mesNull = False AndAlso RESUME_Row.stag_mes > 0 Then
            stag = stag + RESUME_Row.stag_mes
        Else
            RESUME_Row.stag_mes = 0
        End If

        If stag > 0 Then
            RESUME_Row.STAG = stag
        Else
            RESUME_Row.SetSTAGNull()
        End If

        Return True
    End Function

    ''' <summary>
    ''' NPP is read before EndEdit because ending the edit can move the row within the sorted or
    ''' filtered view; SetBindToRow then goes back to it by NPP. Answering Yes returns the save
    ''' result and Cancel returns False. Answering No rolls back every change in the dataset,
    ''' modresreg included, and starts a new record if the table is left empty, except while
    ''' closing. An exception shows its message and leaves the result False.
    ''' </summary>
    Private Function IsRESUMEEndEdit(ByVal eEND_EDIT As END_EDIT) As Boolean
        Validate()
        If RESUME_Row Is Nothing = False Then
            Dim intNppSelectedRow As Integer = RESUME_Row.NPP
            RESUMEBindingSource.EndEdit()
            If intNppSelectedRow <> RESUME_Row.NPP Then
                SetBindToRow(RESUMEBindingSource, "NPP = " & intNppSelectedRow)
            End If
        End If
        If DS_RESUME.GetChanges Is Nothing = False Then
            Try
                Dim Res As MsgBoxResult
                Res = MsgBox("Сохранить изменения?", MsgBoxStyle.YesNoCancel, "Сохранение карточки")
                If Res = MsgBoxResult.Yes Then
                    Return RESUMECommonSave()
                ElseIf Res = MsgBoxResult.Cancel Then
                    Return False
                End If
                DS_RESUME.RejectChanges()
                If eEND_EDIT <> END_EDIT.FormClosing AndAlso DS_RESUME.tabresume.Rows.Count = 0 Then
                    cmdAddClick()
                End If
                Return True
            Catch ex As Exception
                MsgBox(CatchMessage(ex))
            End Try
        Else : Return True
        End If
    End Function

    ''' <summary>
    ''' Works like IsRESUMEEndEdit but offers only Yes or No, and No returns False, so cmdAddClick
    ''' will not add a row while changes are pending.
    ''' </summary>
    Private Function IsRESUMESaved() As Boolean

        Validate()

        If RESUME_Row Is Nothing = False Then
            Dim intNppSelectedRow As Integer = RESUME_Row.NPP
            RESUMEBindingSource.EndEdit()
            If intNppSelectedRow <> RESUME_Row.NPP Then
                SetBindToRow(RESUMEBindingSource, "NPP = " & intNppSelectedRow)
            End If
        End If

        If DS_RESUME.GetChanges Is Nothing = False Then
            Try
                If MsgBox("Сохранить изменения?", MsgBoxStyle.YesNo, "Сохранение карточки") = MsgBoxResult.Yes Then
                    Return RESUMECommonSave()
                End If
                Return False
            Catch ex As Exception
                MsgBox(CatchMessage(ex))
            End Try
        Else : Return True
        End If
    End Function


    Private Function RESUMECommonSave() As Boolean

        Dim tabresume As WDS_TORTEDEX
        Dim err_str As String = Nothing

        ' Both checks return False at their first failure, and Exit Function then returns False
        ' too, before anything is sent.
        If RESUME_Row Is Nothing = False Then
            If IsRESUMERequiredFields() = False Then Exit Function
            If IsRESUMELogicCheck() = False Then Exit Function
        End If

        If RESUME_Row Is Nothing Then
            MsgBox("Записей нет.")
            Return False
        End If

        ' Only the current row, matched by NPP, is copied into a fresh dataset, so the service
        ' receives that single row and not the table's other pending changes.
        tabresume = New WDS_TORTEDEX
        tabresume.Merge(DS_RESUME.tabresume.Select("NPP = " & RESUME_Row.NPP.ToString))

        If g_WEB_SERVICE = WEB_SERVICE.Yes Then
            ' The service answers Nothing on failure and puts its reason in err_str. Outside
            ' web-service mode the local copy passes through unchanged.
            tabresume = oService.TabResumeUpdate(tabresume, err_str)
        End If

        If tabresume Is Nothing Then
            MsgBox(err_str & vbCrLf & "    Данные не сохранены!")
            Return False
        Else
            ' If the returned row's NPP differs from the first changed local row, the two no
            ' longer match by NPP. The local row is removed so the merge does not leave both rows
            ' side by side.
            If DS_RESUME.tabresume.GetChanges Is Nothing = False AndAlso _
        CType(DS_RESUME.tabresume.GetChanges, WDS_TORTEDEX.tabresumeDataTable)(0).NPP <> tabresume.tabresume(0).NPP Then
                RESUMEBindingSource.RemoveCurrent()
            End If
            DS_RESUME.Merge(tabresume)
            ' The region is reloaded because the merge can change CODREG. AcceptChanges then marks
            ' everything as saved, and the card goes back to the row under the NPP the service
            ' returned.
            RESUMEPositionChanged()
            DS_RESUME.AcceptChanges()
            SetBindToRow(RESUMEBindingSource, "NPP = " & tabresume.tabresume(0).NPP.ToString)
            MsgBox("Cохранено.", MsgBoxStyle.Information, "Сохранение карточки")
            Return True
        End If

    End Function

    ''' <summary>
    ''' Used by the Save button, which saves without asking. The KPU edit is ended too, so edits
    ''' bound to modresreg also count in GetChanges.
    ''' </summary>
    Private Function RESUMESave() As Boolean
        If RESUME_Row Is Nothing = False Then
            Dim intNppSelectedRow As Integer = RESUME_Row.NPP
            RESUMEBindingSource.EndEdit()
            If intNppSelectedRow <> RESUME_Row.NPP Then
                SetBindToRow(RESUMEBindingSource, "NPP = " & intNppSelectedRow)
            End If
        End If

        KPUBindingSource.EndEdit()

        If DS_RESUME.GetChanges Is Nothing = False Then
            Try
                Return RESUMECommonSave()
            Catch ex As Exception
                MsgBox(CatchMessage(ex))
            End Try
        Else
            MsgBox("Изменений не было")
            Return True
        End If
    End Function

    Public Sub cmdAddClick()
        Dim Codreg As Integer = 0
        Dim frm As Form
        Dim nRowPosition As Integer

        ' For Each on a stack's array goes from top to bottom and every match overwrites Codreg,
        ' so the frmKPU pushed earliest wins. With none found, Codreg stays 0 and adding is
        ' refused.
        For Each frm In m_Stack.ToArray
            If TypeOf frm Is frmKPU Then
                Codreg = CType(frm, frmKPU).KARTKPU_Row.NPP
            End If
        Next

        If Codreg = 0 Then
            MsgBox("Добавлять резюме можно только из карточки Источник Резюме")
            Exit Sub
        End If

        Try

            ' The warning appears only when changes are still pending after the user declined the
            ' save or the save failed.
            If IsRESUMESaved() = False Then
                If DS_RESUME.GetChanges Is Nothing = False Then
                    MsgBox("Сначала необходимо сохранить карточку! ", MsgBoxStyle.Exclamation, "Добавление записи.")
                End If
                Exit Sub
            End If

            DS_RESUME.EnforceConstraints = False
            Dim tabresume As New WDS_TORTEDEX

            ' AddNew both adds the row and returns it; moving to its index makes it RESUME_Row.
            ' Its NPP is noted so the card can come back to it after EndEdit.
            RESUMEBindingSource.Position = RESUMEBindingSource.IndexOf(RESUMEBindingSource.AddNew())

            nRowPosition = RESUME_Row.NPP

            RESUME_Row.DATEBEG = Date.Now
            RESUME_Row.uid = DefaultSettings_UID
            RESUME_Row.LINE_VER = 0
            RESUME_Row.CODREG = Codreg
            ' The position change fired by AddNew ran while CODREG was still null and cleared
            ' modresreg, so the source row is loaded again now that CODREG is set.
            RESUMEPositionChanged()
            If KPU_Row Is Nothing = False Then
                ' FIO joins FAM, IM and, when it is not null, OT, separated by single spaces.
                RESUME_Row.FIO = KPU_Row.FAM & " " & KPU_Row.IM
                If KPU_Row.IsOTNull = False Then
                    RESUME_Row.FIO = RESUME_Row.FIO & " " & KPU_Row.OT
                End If
            End If

            ' When any row in the table already has FL_SEL set, the new row is marked as well.
            If (DS_RESUME.tabresume.Select("FL_SEL <> 0").Length <> 0) Then
                RESUME_Row.FL_SEL = True
            End If

            If RESUME_Row Is Nothing = False Then
                RESUMEBindingSource.EndEdit()
                If nRowPosition <> RESUME_Row.NPP Then
                    SetBindToRow(RESUMEBindingSource, "NPP = " & nRowPosition)
                End If
            End If
            ' The defaults written above do not count as user edits for the flag, but the added
            ' row still shows in GetChanges.
            IsDS_RESUMEChanged = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BindingNavigatorMoveNextItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveNextItem.Click
        ' A False result, from Cancel, a failed save or an error, keeps the card on its current
        ' record. The other move buttons follow the same rule.
        If IsRESUMEEndEdit(END_EDIT.NavigatorMove) = False Then Exit Sub
        RESUMEBindingSource.MoveNext()
    End Sub

    Private Sub BindingNavigatorMoveLastItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveLastItem.Click
        If IsRESUMEEndEdit(END_EDIT.NavigatorMove) = False Then Exit Sub
        RESUMEBindingSource.MoveLast()
    End Sub

    Private Sub BindingNavigatorMovePreviousItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorMovePreviousItem.Click
        If IsRESUMEEndEdit(END_EDIT.NavigatorMove) = False Then Exit Sub
        RESUMEBindingSource.MovePrevious()
    End Sub

    Private Sub BindingNavigatorMoveFirstItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveFirstItem.Click
        If IsRESUMEEndEdit(END_EDIT.NavigatorMove) = False Then Exit Sub
        RESUMEBindingSource.MoveFirst()
    End Sub

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        cmdAddClick()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Close()
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Dim tabresume As WDS_TORTEDEX.tabresumeDataTable = Nothing
        Dim str_err As String = Nothing
        Dim nPosition As Integer

        If RESUME_Row Is Nothing Then
            MsgBox("Записей нет.")
            Exit Sub
        End If

        If MsgBox("Вы действительно желаете удалить запись?", MsgBoxStyle.YesNo, "Удаление карточки") <> MsgBoxResult.Yes Then
            Exit Sub
        Else
            ' The position is kept so the card can return to the row if the deletion is rolled
            ' back.
            nPosition = RESUMEBindingSource.Position
            RESUME_Row.Delete()
            Try

                If DS_RESUME.tabresume.GetChanges Is Nothing = False Then

                    If g_WEB_SERVICE = WEB_SERVICE.Yes Then
                        ' Every pending change in the table is sent, not only the deletion.
                        tabresume = oService.tabresumeTableUpdate( _
                        CType(DS_RESUME.tabresume.GetChanges, WDS_TORTEDEX.tabresumeDataTable), str_err)
                    End If

                    If tabresume Is Nothing Then
                        DS_RESUME.tabresume.RejectChanges()
                        MsgBox(str_err)
                        RESUMEBindingSource.Position = nPosition
                        Exit Sub
                    End If

                End If
                ' AcceptChanges removes the deleted row from the table for good.
                DS_RESUME.tabresume.AcceptChanges()
                MsgBox("Запись успешно удалена", MsgBoxStyle.OkOnly, "")
            Catch ex As Exception
                DS_RESUME.tabresume.RejectChanges()
                MsgBox(ex.Message)
                RESUMEBindingSource.Position = nPosition
                Exit Sub
            End Try

        End If

        ' The region is reloaded for whichever row took the deleted one's place. With no current
        ' row left, the card closes.
        RESUMEPositionChanged()
        If RESUME_Row Is Nothing Then
            Close()
        ElseIf DS_RESUME.tabresume.Rows.Count = 0 Then
            cmdAddClick()
        End If
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        RESUMESave()
    End Sub

    Public Function CatchMessage(ByVal ex As Exception) As String
        ' A message holding this HRESULT is treated as a write conflict. The row is reloaded from
        ' the service by its NPP and accepted, and the card returns to it, so the user's edits to
        ' that row are replaced.
        If InStr(ex.Message, "HRESULT:0x81234567") Then
            DS_RESUME.tabresume.Merge(oService.tabresumeFillbyNPP(RESUME_Row.NPP))
            DS_RESUME.tabresume.AcceptChanges()
            SetBindToRow(RESUMEBindingSource, "NPP = " & RESUME_Row.NPP)
            Return "Запись была измененена другим пользователем." & vbCrLf & "Запись не сохранена! Загружена новая версия строки"
        Else
            Return ex.Message
        End If
    End Function

    Private Sub cmbPostojan_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbPostojan.KeyDown
        ' The Delete key nulls SHEDULE on the row, the only way to empty this combo because
        ' KeyPress swallows every key except Enter (code 13).
        If e.KeyCode = Keys.Delete Then
            RESUME_Row.SetSHEDULENull()
        End If
    End Sub

    Private Sub cmbPostojan_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbPostojan.KeyPress
        If Asc(e.KeyChar) <> 13 Then e.Handled = True
    End Sub

    Private Sub cmbGraf_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbGraf.KeyDown
        ' Same pattern as cmbPostojan: Delete nulls TYPEJ, and typed characters other than Enter
        ' are swallowed.
        If e.KeyCode = Keys.Delete Then
            RESUME_Row.SetTYPEJNull()
        End If
    End Sub

    Private Sub cmbGraf_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbGraf.KeyPress
        If Asc(e.KeyChar) <> 13 Then e.Handled = True
    End Sub

    ''' <summary>
    ''' These four handlers have no Handles clause, so they run only if attached to an event
    ''' elsewhere.
    ''' </summary>
    Private Sub cmbCODUROBR_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        e.Handled = True
    End Sub

    Private Sub cmbCODUROBR_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = True
    End Sub

    Private Sub cmbSex_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        e.Handled = True
    End Sub

    Private Sub cmbSex_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Every key is swallowed, so the selection changes only through the drop-down list.
    ''' </summary>
    Private Sub cmbRegion_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles cmbRegion.KeyDown
        e.Handled = True
    End Sub

    Private Sub cmbRegion_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles cmbRegion.KeyPress
        e.Handled = True
    End Sub

    Private Sub cmbAutoRegion_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles cmbAutoRegion.KeyDown
        e.Handled = True
    End Sub

    Private Sub cmbAutoRegion_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles cmbAutoRegion.KeyPress
        e.Handled = True
    End Sub

    Private Sub cmbType_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles cmbType.KeyDown
        e.Handled = True
    End Sub

    Private Sub cmbType_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles cmbType.KeyPress
        e.Handled = True
    End Sub

    Private Sub btnProf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProf.Click
        Dim frmProf As frmGetProf = Nothing
        ' The picker opens on the current COD when one is set. On OK, the name and code are
        ' written to the row and the text box.
        frmProf = New frmGetProf(MAY_SELECT_GROUP_IN_CLASS.No)

        If RESUME_Row.IsCODNull = False Then
            frmProf.ProfCod = RESUME_Row.COD
        End If

        frmProf.ShowDialog()

        If frmProf.DialogResult = Windows.Forms.DialogResult.OK Then
            RESUME_Row.prof_name = frmProf.ProfDeCod
            RESUME_Row.COD = frmProf.ProfCod
            txtProf.Text = frmProf.ProfDeCod
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here once
        ' its values have been read.
        frmProf.Dispose()

    End Sub

    Private Sub cmbPeriod_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbPeriod.KeyDown
        ' As with the region combos, all keys are swallowed here so the storage period is chosen
        ' only from the list.
        e.Handled = True
    End Sub

    Private Sub cmbPeriod_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbPeriod.KeyPress
        e.Handled = True
    End Sub
End Class
