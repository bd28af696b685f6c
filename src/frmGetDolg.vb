' Implements a dialog for picking a position code from the CLDOLJ classifier, either by browsing a
' lazily loaded tree or by a name search on a second tab. Load builds the two-character top level,
' and each level below is fetched by FillSubNode the first time it is expanded or reached while
' preselecting. SearchProf walks down that tree to preselect the code already in ProfCod. On OK
' the chosen code and text are written back to ProfCod and ProfDeCod for the caller to read after
' the dialog closes.
Option Strict Off
Option Explicit On

Friend Class frmGetDolg
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Callers append only the WHERE condition; sLANG picks which of the two constants is used.
    ''' </summary>
    Private Const GetCod_NameKr_r As String = "SELECT COD,NAIM FROM CLDOLJ WHERE "
    Private Const GetCod_NameKr_k As String = "SELECT COD,NAIM FROM CLDOLJ WHERE "

    Private m_ProfCod As String
    Private m_ProfDeCod As String
    ''' <summary>
    ''' When No, OK rejects any tree node that has child nodes, and any code starting with "П".
    ''' </summary>
    Private m_iMAY_SELECT_GROUP_IN_CLASS As MAY_SELECT_GROUP_IN_CLASS = MAY_SELECT_GROUP_IN_CLASS.No

    ''' <summary>
    ''' This is the current row of the search tab's binding source, and it is read by OK when the
    ''' second tab is active.
    ''' </summary>
    Public ReadOnly Property CLDOLJ_Row() As DS_CL.cldoljRow
        Get
            Return BindingSourceCurrentRow(cldoljBindingSource)
        End Get
    End Property

    Public Sub New(ByVal iMAY_SELECT_GROUP_IN_CLASS As MAY_SELECT_GROUP_IN_CLASS)
        MyBase.New()
        InitializeComponent()
        m_iMAY_SELECT_GROUP_IN_CLASS = iMAY_SELECT_GROUP_IN_CLASS
    End Sub

    ''' <summary>
    ''' Set before showing the form to preselect a code, and read after an OK result.
    ''' </summary>
    Public Property ProfCod() As String
        Get
            ProfCod = m_ProfCod
        End Get
        Set(ByVal Value As String)
            m_ProfCod = Value
        End Set
    End Property

    Public Property ProfDeCod() As String
        Get
            ProfDeCod = m_ProfDeCod
        End Get
        Set(ByVal Value As String)
            m_ProfDeCod = Value
        End Set
    End Property

    Private Sub frmGetDolg_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim rsT As System.Data.OleDb.OleDbDataReader = Nothing
        Dim Node As System.Windows.Forms.TreeNode
        Dim sSQL As String
        Dim sProfCod As String = ProfCod

        ' The root node has no Tag, so OK treats it as an empty choice.
        Node = treProf0.Nodes.Add(IIf(sLANG = "ru", "  Должности  ", "  kz_Должности  ").ToString)
        Node.Tag = Nothing

        treProf0.Nodes.Item(0).Expand()
        ' The pattern '__' keeps only two-character codes, which form the top level.
        sSQL = IIf(sLANG = "ru", GetCod_NameKr_r, GetCod_NameKr_k).ToString & _
                "COD LIKE '__' ORDER BY COD"

        rsT = OleDbHelper.ExecuteReader(ConnectionString, CommandType.Text, sSQL)
        Do While rsT.Read
            Node = treProf0.Nodes.Item(0).Nodes.Add(rsT.Item(1).ToString)
            Node.Tag = Strings.Left(rsT.Item(0).ToString, 2)
            ' This placeholder has no Tag, so the expand arrow shows and FillSubNode can tell that
            ' the real children are not loaded yet.
            Node.Nodes.Add(rsT.Item(0).ToString & " " & rsT.Item(1).ToString)
        Loop

        Call CloseRS(rsT)

        If Not IsEmptyString(sProfCod) Then
            Call SearchProf(sProfCod, treProf0.Nodes.Item(0))
            Call GetFullPath(treProf0.SelectedNode)
            treProf0.Focus()
        End If
        ' The handler is attached only after preselection, which calls FillSubNode directly. A
        ' repeated call adds nothing anyway once the placeholder is gone.
        AddHandler treProf0.BeforeExpand, AddressOf treProf0_BeforeExpand
        treProf0.Focus()

    End Sub

    Private Sub GetFullPath(ByVal Node As System.Windows.Forms.TreeNode)

        If Node Is Nothing Then
            Exit Sub
        End If
        ' FullPath joins node texts with backslashes, so each tree level ends up on its own line
        ' of the label.
        lblProf0.Text = "Полный путь" & Replace(Node.FullPath, "\", vbCrLf)
    End Sub
    ''' <summary>
    ''' It descends one level per call. For Prof "123456", it matches "12", then loads and expands
    ''' it; matches "123", then loads it; then matches "123456", highlights it and stops.
    ''' </summary>
    Private Sub SearchProf(ByVal Prof As String, ByVal RootNode As System.Windows.Forms.TreeNode)
        Dim bFind As Boolean
        Dim Node As System.Windows.Forms.TreeNode
        bFind = False
        Node = RootNode.FirstNode
        Do While Not Node Is Nothing
            ' The node matches when its Tag equals the prefix of Prof that has the Tag's length.
            If Node.Tag.ToString = Strings.Left(Prof, Len(Node.Tag)) Then
                bFind = True
                Exit Do
            End If
            Node = Node.NextNode
        Loop
        If Not bFind Then Exit Sub

        ' Tags shorter than six characters are group levels that must be loaded before their
        ' children can be searched.
        If Len(Node.Tag) < 6 Then
            Call FillSubNode(Node)
            Node.Expand()
        Else
            Node.BackColor = System.Drawing.Color.Yellow
        End If
        Node.EnsureVisible()
        Node.TreeView.SelectedNode = Node
        If Node.Tag.ToString <> Prof Then
            SearchProf(Prof, Node)
        End If
    End Sub
    Private Sub FillSubNode(ByVal Node As System.Windows.Forms.TreeNode)
        Dim rsT As System.Data.OleDb.OleDbDataReader
        Dim NodeChild As System.Windows.Forms.TreeNode
        Dim sSQL, sNodeChildTag As String

        NodeChild = Node.FirstNode
        ' Only the untagged placeholder triggers a query, so later expansions do not reload.
        If IsEmptyString(NodeChild.Tag) Then
            ' For a parent "123" the pattern is "123___", which finds six-character codes. For a
            ' parent "12" it is "12_", which finds three-character codes.
            If Len(Node.Tag) = 3 Then
                sNodeChildTag = Node.Tag.ToString & "___"
            Else
                sNodeChildTag = Strings.Left(Node.Tag.ToString & "_", 6)
            End If
            sSQL = IIf(sLANG = "ru", GetCod_NameKr_r, GetCod_NameKr_k).ToString & _
                    "RTRIM(COD) LIKE ? ORDER BY COD"

            rsT = OleDbHelper.ExecuteReader(ConnectionString, CommandType.Text, sSQL, _
                    New System.Data.OleDb.OleDbParameter("@COD", sNodeChildTag))
            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            Node.Nodes.Remove(NodeChild)

            Do While rsT.Read
                NodeChild = Node.Nodes.Add(rsT.Item(0).ToString & " " & rsT.Item(1).ToString)
                ' A child's tag is its parent tag plus one character at the 2→3 step, or plus
                ' three at the 3→6 step. The displayed text is rebuilt from that shortened tag.
                NodeChild.Tag = Strings.Left(rsT.Item(0).ToString, Len(Node.Tag) + CInt(IIf(Len(Node.Tag) = 3, 3, 1)))
                sNodeChildTag = NodeChild.Tag.ToString & " " & rsT.Item(1).ToString
                NodeChild.Text = sNodeChildTag
                ' Only three-character children get a placeholder, because six-character codes are
                ' leaves.
                If Len(Node.Tag) < 3 Then
                    NodeChild = NodeChild.Nodes.Add(sNodeChildTag)
                End If
            Loop
            Cursor.Current = System.Windows.Forms.Cursors.Default
            Call CloseRS(rsT)
        End If
    End Sub

    Private Sub treProf0_BeforeExpand(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs)
        Call FillSubNode(e.Node)
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub treProf0_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles treProf0.AfterSelect
        Call GetFullPath(e.Node)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch_tab.Click
        ' Wrapping the text in % makes the name match a substring match.
        Me.CldoljTableAdapter.FillByName(Me.Cl1.cldolj, "%" & Trim(txtSearch_tab.Text) & "%")
    End Sub

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        If Me.tbProf.SelectedIndex = 0 Then
            If treProf0.SelectedNode Is Nothing Then
                MsgBox("Выберите значение", MsgBoxStyle.OkOnly, "Выбор должности")
                treProf0.Focus()
                Exit Sub
            End If

            If IsEmptyString(treProf0.SelectedNode.Tag) Then
                MsgBox("Выберите значение", MsgBoxStyle.OkOnly, "Выбор должности")
                treProf0.Focus()
                Exit Sub
            End If

            If m_iMAY_SELECT_GROUP_IN_CLASS = MAY_SELECT_GROUP_IN_CLASS.No Then
                ' Descendants include an unexpanded placeholder, so an unopened group node is also
                ' rejected.
                If treProf0.SelectedNode.GetNodeCount(True) > 0 Then
                    MsgBox("Групповое значение выбирать нельзя", MsgBoxStyle.OkOnly, "Выбор должности")
                    treProf0.Focus()
                    Exit Sub
                End If
                If Strings.Left(treProf0.SelectedNode.Tag.ToString, 1) = "П" Then
                    MsgBox("Запрещён выбор из условной группы прочих должностей", MsgBoxStyle.OkOnly, "Выбор должности")
                    treProf0.Focus()
                    Exit Sub
                End If

            End If

            ' Both values are cleared first so that stale input cannot survive a selection.
            ProfCod = ""
            ProfDeCod = ""
            If Not IsEmptyString(treProf0.SelectedNode.Tag) Then
                ProfCod = treProf0.SelectedNode.Tag.ToString
                ProfDeCod = treProf0.SelectedNode.Text
            End If
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ElseIf Me.tbProf.SelectedIndex = 1 Then
            If Me.CLDOLJ_Row Is Nothing Then
                MsgBox("Выберите значение", MsgBoxStyle.OkOnly, "Выбор должности")
                Exit Sub
            End If
            ProfCod = Me.CLDOLJ_Row.COD
            ProfDeCod = Me.CLDOLJ_Row.NAIM
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If
        ' The form closes without OK if neither tab index matched. Validation failures return
        ' earlier and keep the form open.
        Me.Close()
    End Sub

End Class
