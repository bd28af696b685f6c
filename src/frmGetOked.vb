' Shows a picker for codes from the CLOKED table, either by browsing a tree on the first tab or by
' a name search on the second tab. The tree is built lazily: Load adds the two-character codes,
' and deeper levels are queried only when a node is expanded or when a preset code is being
' located. A caller may set OkedCod before showing the form so Load opens the tree at that code.
' On OK, the chosen code and its display text are written back to OkedCod and OkedDeCod, and
' DialogResult is set.
Partial Friend Class frmGetOked


    ''' <summary>
    ''' Current row of the search tab's binding source; cmdOK treats Nothing as no selection on that
    ''' tab.
    ''' </summary>
    Public ReadOnly Property CLOKED_Row() As DS_CL.clokedRow
        Get
            Return BindingSourceCurrentRow(Me.CLOKEDBindingSource)
        End Get
    End Property
    Private Const GetCod_NameKr_r As String = "SELECT CodOKED,name_oked FROM CLOKED WHERE "
    Private Const GetCod_NameKr_k As String = "SELECT CodOKED,name_oked FROM CLOKED WHERE "
    ''' <summary>
    ''' m_OkedCod is both input (the code to reveal on Load) and output (the chosen code);
    ''' m_OkedDeCod receives the "code name" display text.
    ''' </summary>
    Private m_OkedCod, m_OkedDeCod As String
    Private m_iMAY_SELECT_GROUP_IN_CLASS As MAY_SELECT_GROUP_IN_CLASS = MAY_SELECT_GROUP_IN_CLASS.No


    Public Sub New(ByVal iMAY_SELECT_GROUP_IN_CLASS As Utils.MAY_SELECT_GROUP_IN_CLASS)

        ' Этот вызов является обязательным.
        InitializeComponent()

        ' Добавьте все инициализирующие действия после вызова InitializeComponent().
        Me.m_iMAY_SELECT_GROUP_IN_CLASS = iMAY_SELECT_GROUP_IN_CLASS


    End Sub


    Public Property OkedCod() As String
        Get
            Return m_OkedCod
        End Get
        Set(ByVal Value As String)
            m_OkedCod = Value
        End Set
    End Property
    Public Property OkedDeCod() As String
        Get
            Return m_OkedDeCod
        End Get
        Set(ByVal Value As String)
            m_OkedDeCod = Value
        End Set
    End Property

    Private Sub frmGetOked_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim r1 As System.Data.OleDb.OleDbDataReader
        Dim s, s0 As String
        Dim StartNode, SubNode As TreeNode
        s0 = Me.OkedCod
        StartNode = Me.treOked0.Nodes.Add(IIf(sLANG = "ru", "  Виды Эк.Деятельности  ", "  Виды Эк.Деятельности  ").ToString())
        StartNode.Tag = Nothing
        Me.treOked0.Nodes(0).Expand()
        ' With two underscores, LIKE matches only codes exactly two characters long.
        s = IIf(sLANG = "ru", GetCod_NameKr_r, GetCod_NameKr_k).ToString() + _
           "CodOKED LIKE '__' ORDER BY CodOKED"
        r1 = OleDbHelper.ExecuteReader(ConnectionString, CommandType.Text, s)
        Do While r1.Read()
            SubNode = Me.treOked0.Nodes(0).Nodes.Add(r1(0).ToString() & " " & r1(1).ToString())
            ' A top-level tag is the two-character code plus a dot, such as "01.", so deeper codes
            ' begin with it.
            SubNode.Tag = Strings.Left(r1(0).ToString(), 2) & "."
            ' This child has no Tag and only makes the node expandable; FillSubNode replaces it on
            ' first expansion.
            SubNode.Nodes.Add(r1(0).ToString() & " " & r1(1).ToString())
        Loop
        CloseRS(r1)
        If (Not IsEmptyString(s0)) Then
            SearchOked(s0, Me.treOked0.Nodes(0))
            GetFullPath(Me.treOked0.SelectedNode)
            Me.treOked0.Focus()
        End If
        ' Nodes expanded during the preset search are already filled by SearchOked; from here on,
        ' user expansion fills them through this handler.
        AddHandler Me.treOked0.BeforeExpand, AddressOf Me.treOked0_BeforeExpand
        Me.treOked0.Focus()
    End Sub

    Private Sub GetFullPath(ByVal Node As TreeNode)

        If Node Is Nothing Then Exit Sub
        ' FullPath joins node texts with the default "\" separator, so each level from the root
        ' down appears on its own line.
        lblOked0.Text = "Полный путь" & Replace(Node.FullPath, "\", vbNewLine)

    End Sub

    ''' <summary>
    ''' Selects one level per call: it finds the child whose tag is a prefix of Oked, fills and
    ''' expands it, and recurses until a tag equals Oked. For example, "01.11" goes through "01.",
    ''' then "01.1", then "01.11". If no child matches, the deepest match stays selected.
    ''' </summary>
    Private Sub SearchOked(ByVal Oked As String, ByVal RootNode As TreeNode)

        Dim b As Boolean
        Dim nd As TreeNode
        b = False
        nd = RootNode.FirstNode()
        If nd Is Nothing Then
            Exit Sub
        End If
        Do
            If (nd.Tag.ToString() = Strings.Left(Oked, Len(nd.Tag))) Then
                b = True
                Exit Do
            End If
            nd = nd.NextNode()
            If nd Is Nothing Then
                Exit Do
            End If
        Loop
        If Not b Then
            Exit Sub
        End If
        If Len(nd.Tag) < 6 Then
            FillSubNode(nd)
            nd.Expand()
        Else
            ' Six-character tags are leaves, so they are highlighted instead of filled.
            nd.BackColor = Color.Yellow
        End If
        nd.EnsureVisible()
        nd.TreeView.SelectedNode = nd
        If Not (nd.Tag.ToString() = Oked) Then
            SearchOked(Oked, nd)
        End If

    End Sub

    Private Sub FillSubNode(ByVal Node As TreeNode)

        Dim r1 As OleDb.OleDbDataReader
        Dim SubNode As TreeNode
        Dim s As String
        SubNode = Node.FirstNode
        ' Only a placeholder first child has an empty Tag, so a node is queried once.
        If IsEmptyString(CStr(SubNode.Tag)) Then
            ' The pattern is one character longer than the parent tag, so it matches one level
            ' down. "01." becomes "01._" and matches "01.1"; "01.1" becomes "01.1_".
            Dim s1 As String = Strings.Left(Node.Tag.ToString() & "_", 6)
            s = IIf(sLANG = "ru", GetCod_NameKr_r, GetCod_NameKr_k).ToString() + _
            "RTRIM(CodOKED) LIKE '" & s1 & "' ORDER BY CodOKED"
            r1 = OleDbHelper.ExecuteReader(ConnectionString, CommandType.Text, s)
            Cursor.Current = Cursors.WaitCursor
            Node.Nodes.Remove(SubNode)
            Do While r1.Read()
                SubNode = Node.Nodes.Add(r1(0).ToString() & " " & r1(1).ToString())
                SubNode.Tag = Strings.Left(r1(0).ToString(), Len(Node.Tag) + 1)
                s1 = SubNode.Tag.ToString & " " & r1(1).ToString()
                SubNode.Text = s1
                ' Children of tags shorter than 5 characters get a placeholder; children of
                ' 5-character tags are 6-character leaves.
                If Len(Node.Tag) < 5 Then
                    SubNode = SubNode.Nodes.Add(s1)
                End If

            Loop
            Cursor.Current = Cursors.Default
            CloseRS(r1)
        End If
    End Sub

    Private Sub treOked0_BeforeExpand(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs)
        FillSubNode(e.Node)
    End Sub

    Private Sub treOked0_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles treOked0.AfterSelect
        GetFullPath(e.Node)
    End Sub

    Private Sub cmdClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Close()
    End Sub

    Private Sub btnSearch_tab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch_tab.Click
        ' Trimmed search text is wrapped in % wildcards.
        Me.CLOKEDTableAdapter.FillByName(Me.Cl1.cloked, "%" & Trim(txtSearch_tab.Text) & "%")
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        If tbOked.SelectedIndex = 0 Then
            If (treOked0.SelectedNode Is Nothing) Then
                MsgBox("Выберите значение", MsgBoxStyle.OkOnly, "Выбор профессии")
                treOked0.Focus()
                Return
            End If
            ' The root node has no Tag, so picking it is rejected.
            If IsEmptyString(CStr(treOked0.SelectedNode.Tag)) Then
                MsgBox("Выберите значение", MsgBoxStyle.OkOnly, "Выбор Эк.Деятельности")
                treOked0.Focus()
                Return
            End If
            If (m_iMAY_SELECT_GROUP_IN_CLASS = MAY_SELECT_GROUP_IN_CLASS.No) Then
                ' GetNodeCount(True) also counts an unfilled placeholder, so any expandable node
                ' counts as a group.
                If (treOked0.SelectedNode.GetNodeCount(True) > 0) Then
                    MsgBox("Групповое значение выбирать нельзя", MsgBoxStyle.OkOnly, "Выбор профессии")
                    treOked0.Focus()
                    Return
                End If
            End If
            OkedCod = treOked0.SelectedNode.Tag.ToString()
            OkedDeCod = Strings.Left(treOked0.SelectedNode.Text, 255)
            Me.DialogResult = Windows.Forms.DialogResult.OK
        ElseIf tbOked.SelectedIndex = 1 Then
            If CLOKED_Row Is Nothing Then
                MsgBox("Выберите значение", MsgBoxStyle.OkOnly, "Выбор профессии")
                Return
            End If
            OkedCod = CLOKED_Row.CodOKED
            ' The code is padded to 6 characters, giving the same "code name" layout as tree node
            ' text.
            OkedDeCod = Padr(CLOKED_Row.CodOKED, 6, " "c) & " " & CLOKED_Row.name_oked
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If

        ' Closes whichever branch ran; DialogResult stays unset unless a selection passed the
        ' checks.
        Me.Close()
    End Sub


End Class
