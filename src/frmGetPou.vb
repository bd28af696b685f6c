''' <summary>
''' A selection dialog where the user picks one uchet_info record from three tabs: a tree grouped by
''' VIDDEJT with sprprf names, and the current rows of POU_BindingSource and POU_BindingSource2.
''' Load builds only the group level; each group gets one blank child so it shows an expand glyph,
''' and FillSubNode swaps that placeholder for record nodes on first expansion. If the caller sets
''' PouCod before showing the form, SearchPou opens the matching group and highlights that record.
''' cmdOK_Click copies the chosen NPP and namekr into PouCod and PouDeCod and sets DialogResult to
''' OK for the caller to read.
''' </summary>
Public Class frmGetPou
    ''' <summary>
    ''' In the shown code this flag only changes the caption of the message boxes in cmdOK_Click.
    ''' </summary>
    Public m_uzOnly As Boolean = False
    Private m_PouCod As Integer
    Private m_PouDeCod As String
    Friend enGETPOU_CALLED_FROM As Utils.GETPOU_CALLED_FROM = Utils.GETPOU_CALLED_FROM.NOT_frmMain

    Public ReadOnly Property KARTPOU_Row() As DalreTroService.WDS_TORTEDEX.uchet_infoRow
        Get
            ' cmdOK_Click treats a Nothing result as no row chosen on tab 1.
            Return BindingSourceCurrentRow(Me.POU_BindingSource)
        End Get
    End Property

    Public ReadOnly Property KARTPOU2_Row() As DalreTroService.WDS_TORTEDEX.uchet_infoRow
        Get
            Return BindingSourceCurrentRow(Me.POU_BindingSource2)
        End Get
    End Property


    Public Property PouCod() As Integer
        Get
            Return m_PouCod
        End Get
        Set(ByVal value As Integer)
            m_PouCod = value
        End Set
    End Property

    Public Property PouDeCod() As String
        Get
            Return m_PouDeCod
        End Get
        Set(ByVal value As String)
            m_PouDeCod = value
        End Set
    End Property

    Private Sub frmGetPou_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim oNode As TreeNode
        Dim sPouCod As String = PouCod.ToString
        Dim sWhere As String
        'Дерево отраслей ПОУ

        DS_CL1.EnforceConstraints = False

        oNode = trePou.Nodes.Add(IIf(sLANG = "ru", "ПОУ по отраслям", "  kz_ПОУ по отраслям").ToString)
        ' An empty Tag marks the root as not selectable; cmdOK_Click rejects any node whose Tag is
        ' empty.
        oNode.Tag = ""
        oNode.Expand()

        Dim sSQL As String
        Dim s00 As String = " "
        ' The underscores stop partial matches: with FULL_ACCESS_UID "1_5", "_1_5_" contains "_5_"
        ' for UID 5 but not "_15_" for UID 15. Users not in that list see only their own uid's
        ' records.
        If InStr(1, "_" & FULL_ACCESS_UID & "_", "_" & DefaultSettings_UID & "_") <= 0 Then
            s00 = " WHERE uchet_info.uid =  " & DefaultSettings_UID
        End If
        sSQL = "SELECT sprprf.COD, sprprf.NAME_KR_R FROM sprprf INNER JOIN " & _
                "(SELECT DISTINCT uchet_info.VIDDEJT  FROM uchet_info " & s00 & ") as pou ON pou.VIDDEJT=sprprf.COD  ORDER BY sprprf.COD"

        DS_CL1.sprprf.Clear()
        DS_CL1.sprprf.Merge(oService.SprprfFillFree(sSQL).sprprf)
        For Each crowPou As DalreTroService.WDS_CL.sprprfRow In DS_CL1.sprprf.Rows

            oNode = trePou.Nodes.Item(0).Nodes.Add(crowPou.COD & " " & crowPou.NAME_KR_R)
            oNode.Tag = crowPou.COD


            ' A placeholder child with no Tag; FillSubNode recognises it by the empty Tag and
            ' replaces it with the group's records.
            oNode = oNode.Nodes.Add(crowPou.NAME_KR_R)

        Next


        ' Zero means no preset record, so nothing is searched or highlighted.
        If PouCod <> 0 Then
            SearchPou(sPouCod, trePou.Nodes(0))
            GetFullPath(trePou.SelectedNode)
            trePou.Focus()
        End If
        ' Lazy loading through BeforeExpand starts only after load; during load, SearchPou calls
        ' FillSubNode itself.
        AddHandler trePou.BeforeExpand, AddressOf trePou_BeforeExpand
        trePou.Focus()
    End Sub

    Private Sub GetFullPath(ByVal Node As TreeNode)
        If Node Is Nothing Then
            Return
        End If

        ' FullPath joins levels with the tree's path separator, "\" by default, so each level goes
        ' on its own line.
        lblProf0.Text = "Полный путь " & Replace$(Node.FullPath, "\", vbCrLf)
    End Sub

    Private Sub SearchPou(ByVal Pou As String, ByVal RootNode As TreeNode)
        Dim oNode As TreeNode
        Dim bFound As Boolean
        Dim sVidDeatel As String
        Dim s00 As String = " WHERE  NPP = " & Pou

        If InStr(1, "_" & FULL_ACCESS_UID & "_", "_" & DefaultSettings_UID & "_") <= 0 Then
            s00 = s00 & " and uchet_info.uid =  " & DefaultSettings_UID
        End If

        ' The VIDDEJT comes back as text so it can be compared with the group nodes' Tag strings.
        sVidDeatel = "SELECT VIDDEJT FROM uchet_info " & s00
        If g_WEB_SERVICE = WEB_SERVICE.Yes Then
            sVidDeatel = oService.ReturnScalar(sVidDeatel)
        Else
            sVidDeatel = TestService.ReturnScalar(sVidDeatel)
        End If


        If Utils.IsEmptyString(sVidDeatel) Then
            Return
        End If

        ' Walks the group level to find the node whose Tag equals the record's VIDDEJT.
        oNode = RootNode.FirstNode
        Do
            If oNode.Tag.ToString = sVidDeatel Then
                bFound = True
                Exit Do
            End If
            oNode = oNode.NextNode
        Loop Until oNode Is Nothing

        If Not bFound Then
            Return
        End If

        oNode.Expand()
        ' Loads the group's records so the record nodes exist before the second search.
        FillSubNode(oNode)

        bFound = False
        oNode = oNode.FirstNode
        If oNode Is Nothing Then
            Return
        End If
        Do
            ' Record nodes hold NPP in Tag, so a preset PouCod of 42 matches the node whose Tag
            ' reads "42".
            If oNode.Tag.ToString = Pou Then
                bFound = True
                Exit Do
            End If
            oNode = oNode.NextNode
        Loop Until oNode Is Nothing

        If Not bFound Then
            Return
        End If

        oNode.Expand()
        oNode.EnsureVisible()
        oNode.BackColor = Color.Yellow
        trePou.SelectedNode = oNode
    End Sub

    Private Sub FillSubNode(ByVal Node As TreeNode)
        Dim oNodeBlank As TreeNode = Node.FirstNode
        Dim oNode As TreeNode
        Dim crowPou As DalreTroService.WDS_TORTEDEX.uchet_infoRow
        Dim sWhere As String
        ' Only the placeholder has an empty Tag, so a group is filled once; later expansions find
        ' a record node first and do nothing.
        If Utils.IsEmptyString(oNodeBlank.Tag) Then
            Node.Nodes.Remove(oNodeBlank)
            DS_POU2.uchet_info.Clear()
            If g_WEB_SERVICE = WEB_SERVICE.Yes Then
                ' Passes 0 as the uid argument for users in FULL_ACCESS_UID and
                ' DefaultSettings_UID otherwise, the same rule as the SQL filters.
                DS_POU2.uchet_info.Merge(oService.uchet_infoFillByVIDDEJT(Node.Tag.ToString, IIf(InStr(1, "_" & FULL_ACCESS_UID & "_", "_" & DefaultSettings_UID & "_") > 0, 0, DefaultSettings_UID)))
            End If
            ' When the web service is not used, the table stays empty after Clear, so the group
            ' ends with no children.
            For Each crowPou In DS_POU2.uchet_info.Rows
                oNode = Node.Nodes.Add(crowPou.namekr)
                oNode.Tag = crowPou.NPP
            Next
            Cursor.Current = Cursors.Default
        End If
    End Sub

    Private Sub trePou_BeforeExpand(ByVal sender As System.Object, ByVal e As TreeViewCancelEventArgs)
        FillSubNode(e.Node)
    End Sub

    Private Sub trePou_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles trePou.AfterSelect
        GetFullPath(e.Node)
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        DS_POU1.uchet_info.Clear()
        If g_WEB_SERVICE = WEB_SERVICE.Yes Then
            ' Wraps the trimmed text in %, the SQL LIKE wildcard, so names are matched by
            ' substring.
            DS_POU1.uchet_info.Merge(oService.uchet_infoFillByName("%" & Trim(txtSearch_tab.Text) & "%", IIf(InStr(1, "_" & FULL_ACCESS_UID & "_", "_" & DefaultSettings_UID & "_") > 0, 0, DefaultSettings_UID)))
        End If
    End Sub

    Public Sub New()

        InitializeComponent()

        ' Добавьте код инициализации после вызова InitializeComponent().

    End Sub

    Private Sub btnProch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub BtnClear2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear2.Click
        DS_POU1.uchet_info.Clear()
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DS_POU2.uchet_info.Clear()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Const cNoSelected As String = "Выберите значение"
        Dim sCaption As String = IIf(m_uzOnly, "Выбор учебного заведения", "Выбор предприятия").ToString
        ' Tab 0 is the tree, tab 1 reads KARTPOU_Row and tab 2 reads KARTPOU2_Row.
        If tbProf.SelectedIndex = 0 Then
            If trePou.SelectedNode Is Nothing Then
                MsgBox(cNoSelected, MsgBoxStyle.OkOnly, sCaption)
                trePou.Focus()
                Exit Sub
            End If

            ' This rejects the root; a group node is rejected just below because it has child
            ' nodes, so only record nodes pass.
            If IsEmptyString(trePou.SelectedNode.Tag) Then
                MsgBox(cNoSelected, MsgBoxStyle.OkOnly, sCaption)
                trePou.Focus()
                Exit Sub
            End If
            'если 1 уровень погашаем
            If trePou.SelectedNode.GetNodeCount(True) > 0 Then
                MsgBox("Групповое значение выбирать нельзя", MsgBoxStyle.OkOnly, sCaption)
                trePou.Focus()
                Exit Sub
            End If

            ' The Tag holds the record's NPP and is converted to Integer on assignment.
            PouCod = trePou.SelectedNode.Tag
            PouDeCod = trePou.SelectedNode.Text
            ' Setting DialogResult on a modally shown form closes it and returns OK to the caller.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Exit Sub

        ElseIf tbProf.SelectedIndex = 1 Then
            If KARTPOU_Row Is Nothing Then
                MsgBox(cNoSelected, MsgBoxStyle.OkOnly, sCaption)
                Exit Sub
            End If

            PouCod = KARTPOU_Row.NPP
            PouDeCod = KARTPOU_Row.namekr
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Exit Sub

        ElseIf tbProf.SelectedIndex = 2 Then
            If KARTPOU2_Row Is Nothing Then
                MsgBox(cNoSelected, MsgBoxStyle.OkOnly, sCaption)
                Exit Sub
            End If

            PouCod = KARTPOU2_Row.NPP
            PouDeCod = KARTPOU2_Row.namekr
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Exit Sub
        End If

    End Sub
End Class
