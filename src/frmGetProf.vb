' Lets the user pick a profession code from the SPRPRF table, either by browsing a lazily filled
' two-level tree or by searching names in a bound grid on the second tab. On load the tree gets
' its top-level groups, each with an untagged placeholder child. FillSubNode swaps that
' placeholder for the real entries when a group is expanded. If ProfCod was set before showing,
' SearchProf walks down to that code and selects it. cmdOK checks the choice and returns it
' through ProfCod and ProfDeCod.
Imports System.Windows.Forms
Imports System.Data.OleDb
Imports ClassShared.obj_Shared
Friend Class frmGetProf
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Query prefixes that end in WHERE; callers append the condition, and the language setting
    ''' picks which name column is read.
    ''' </summary>
    Const GetCod_NameKr_r As String = "SELECT COD,NAME_KR_R FROM SPRPRF WHERE "
    Const GetCod_NameKr_k As String = "SELECT COD,NAME_KR_K FROM SPRPRF WHERE "

    ''' <summary>
    ''' Set by the caller before showing to preselect a code; after OK it holds the chosen code, and
    ''' ProfDeCod holds the code followed by its name.
    ''' </summary>
    Private m_ProfCod As String
    Private m_ProfDeCod As String
    Private m_iMAY_SELECT_GROUP_IN_CLASS As MAY_SELECT_GROUP_IN_CLASS = MAY_SELECT_GROUP_IN_CLASS.No

    ''' <summary>
    ''' Current grid row on the search tab, filled by the search button's FillByNAME call.
    ''' </summary>
    Public ReadOnly Property SPRPRF_Row() As DS_CL.sprprfRow
        Get
            Return BindingSourceCurrentRow(Me.SprPrf_BindingSource)
        End Get
    End Property


    Public Sub New( _
                ByVal iMAY_SELECT_GROUP_IN_CLASS As MAY_SELECT_GROUP_IN_CLASS)
        MyBase.New()
        InitializeComponent()
        m_iMAY_SELECT_GROUP_IN_CLASS = iMAY_SELECT_GROUP_IN_CLASS
    End Sub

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

    Private Sub frmGetProf_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Pat As String
        Dim mNode As TreeNode

        ' Only the first four characters of a preset code take part in the search.
        Pat = Strings.Left(ProfCod, 4)

        mNode = treProf0.Nodes.Add(IIf(sLANG = "ru", "  Сферы деятельности и специализация  ", "  kz_Профессии  ").ToString)
        mNode.Tag = Nothing
        treProf0.Nodes.Item(0).Expand()

        Dim sSQLCommand As String
        ' --TabPage1
        sSQLCommand = IIf(sLANG = "ru", GetCod_NameKr_r, GetCod_NameKr_k).ToString & _
                    "RIGHT(COD,2) = '00' ORDER BY CINT(COD)"

        Dim pRs As OleDbDataReader
        pRs = oleDbHelper.ExecuteReader(ConnectionString, CommandType.Text, sSQLCommand)
        While pRs.Read
            mNode = treProf0.Nodes(0).Nodes.Add(pRs(0).ToString & " " & pRs(1).ToString)
            ' Tag is the first two characters of the code left-padded to four, so "1200" becomes
            ' "12" and "500" becomes " 5". The added child is a placeholder with no tag, which
            ' gives the node an expand sign until FillSubNode replaces it.
            mNode.Tag = Strings.Left(Padl(pRs(0).ToString, 4, " "c), 2)
            mNode.Nodes.Add(pRs(0).ToString & " " & pRs(1).ToString)
        End While
        CloseRS(pRs)

        If Not IsEmptyString(Pat) Then
            SearchProf(Pat, treProf0.Nodes.Item(0))
            GetFullPath(treProf0.SelectedNode)
            treProf0.Focus()
        End If

        ' Attached only after the initial build and search, so expansions during loading depend on
        ' SearchProf calling FillSubNode itself.
        AddHandler treProf0.BeforeExpand, AddressOf treProf0_BeforeExpand

        treProf0.Focus()
    End Sub

    Private Sub GetFullPath(ByVal Node As TreeNode)
        If Node Is Nothing Then Exit Sub
        ' FullPath separates levels with the TreeView's default backslash separator, so each level
        ' ends up on its own line of the label.
        lblProf0.Text = "Полный путь" & Replace(Node.FullPath, "\", vbCrLf)
    End Sub
    Private Sub SearchProf(ByVal Prof As String, ByVal RootNode As TreeNode)
        Dim Nod1 As TreeNode
        Dim Key As Boolean

        Key = False
        Nod1 = RootNode.FirstNode
        If Nod1 Is Nothing Then
            Exit Sub
        End If
        Do
            ' Compares the tag with the same-length prefix of the padded search code, so one test
            ' works at both levels.
            If Nod1.Tag.ToString = Strings.Left(Padl(Prof, 4, " "c), Len(Nod1.Tag)) Then
                Key = True
                Exit Do
            End If
            Nod1 = Nod1.NextNode
        Loop Until Nod1 Is Nothing
        If Key = False Then
            Exit Sub
        End If

        ' Group tags have two characters and leaf tags have four, so a group is filled and
        ' expanded while a matching leaf is highlighted. Example: "1203" matches group "12",
        ' recurses, and then stops at leaf "1203".
        If Len(Nod1.Tag) < 4 Then
            FillSubNode(Nod1)
            Nod1.Expand()
        Else
            Nod1.BackColor = Color.Yellow
        End If

        Nod1.EnsureVisible()
        Nod1.TreeView.SelectedNode = Nod1

        If Nod1.Tag.ToString <> Padl(Prof, 4, " "c) Then
            Call SearchProf(Prof, Nod1)
        End If

    End Sub

    Private Sub FillSubNode(ByVal Node As TreeNode)
        Dim Nod1 As TreeNode
        Dim mNode As TreeNode
        Dim sSQLCommand As String
        Dim Key As String

        Nod1 = Node.FirstNode
        ' Only the untagged placeholder triggers a load, so expanding a group again does not query
        ' twice.
        If IsEmptyString(Nod1.Tag) Then
            ' Each underscore in LIKE matches exactly one character. Tag "12" gives "12__" and
            ' matches four-character codes, while " 5" trims to "5__" and matches three-character
            ' codes once RTRIM is applied.
            Key = Trim(Node.Tag.ToString) & "__"

            ' --TabPage1
            sSQLCommand = IIf(sLANG = "ru", GetCod_NameKr_r, GetCod_NameKr_k).ToString & _
                          "RTRIM(COD) LIKE '" & Key & "' ORDER BY CINT(COD)"

            Dim pRs1 As OleDbDataReader
            pRs1 = oleDbHelper.ExecuteReader(ConnectionString, CommandType.Text, sSQLCommand)

            Cursor.Current = Cursors.WaitCursor
            Node.Nodes.Remove(Nod1)
            While pRs1.Read
                mNode = Node.Nodes.Add(pRs1(0).ToString & " " & pRs1(1).ToString)
                mNode.Tag = Padl(pRs1(0).ToString, 4, " "c)
                Key = pRs1(0).ToString & Chr(32) & pRs1(1).ToString
                mNode.Text = Key
            End While
            Cursor.Current = Cursors.Default
            CloseRS(pRs1)
        End If
    End Sub

    Private Sub treProf0_BeforeExpand(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs)
        FillSubNode(e.Node)
    End Sub

    Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub treProf0_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles treProf0.AfterSelect
        GetFullPath(e.Node)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch_tab.Click
        ' Wrapping the text in % makes this a substring match on the name.
        Me.SPRPRFTableAdapter.FillByNAME(Me.Cl1.sprprf, "%" & Trim(txtSearch_tab.Text) & "%")
    End Sub


    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click

        If tbProf.SelectedIndex = 0 Then
            ' treProf0 tabPage1
            If treProf0.SelectedNode Is Nothing Then
                MsgBox("Выберите значение", MsgBoxStyle.OkOnly, "Выбор ")
                treProf0.Focus()
                Exit Sub
            End If
            If IsEmptyString(treProf0.SelectedNode.Tag) Then
                MsgBox("Выберите значение", MsgBoxStyle.OkOnly, "Выбор ")
                treProf0.Focus()
                Exit Sub
            Else
                If m_iMAY_SELECT_GROUP_IN_CLASS = MAY_SELECT_GROUP_IN_CLASS.No Then
                    ' Counts every descendant. An unexpanded group still has its placeholder
                    ' child, so it is rejected as a group too.
                    If treProf0.SelectedNode.GetNodeCount(True) > 0 Then
                        MsgBox("Групповое значение выбирать нельзя", MsgBoxStyle.OkOnly, "Выбор ")
                        treProf0.Focus()
                        Exit Sub
                    Else
                        If Strings.Left(treProf0.SelectedNode.Tag.ToString, 1) = "П" Then
                            MsgBox("Запрещён выбор из условной группы прочих профессий", MsgBoxStyle.OkOnly, "Выбор ")
                            treProf0.Focus()
                            Exit Sub
                        End If
                    End If
                End If

                ProfCod = ""
                ProfDeCod = ""
                If Not IsEmptyString(treProf0.SelectedNode.Tag) Then
                    ' Node text is the code, a space, then the name, so the first space-separated
                    ' token is the code.
                    ProfCod = Token(treProf0.SelectedNode.Text, " ", 1)
                    ProfDeCod = Trim(treProf0.SelectedNode.Text)
                End If
                DialogResult = System.Windows.Forms.DialogResult.OK
            End If

        ElseIf tbProf.SelectedIndex = 1 Then

            If Me.SPRPRF_Row Is Nothing Then
                MsgBox("Выберите значение", MsgBoxStyle.OkOnly, "Выбор ")
                Exit Sub
            End If
            ProfCod = Me.SPRPRF_Row.COD
            ' When the name contains "->", only the text after the arrow is kept. For example
            ' "A->B" gives InStr 2, start 4, and yields "B"; otherwise the whole name is taken
            ' from position 1.
            ProfDeCod = Me.SPRPRF_Row.COD & " " & _
                        Mid(Me.SPRPRF_Row.NAME_KR_R, IIf(InStr(Me.SPRPRF_Row.NAME_KR_R, "->") > 0, InStr(Me.SPRPRF_Row.NAME_KR_R, "->") + 2, 1))

            DialogResult = System.Windows.Forms.DialogResult.OK

        End If

        ' Runs after a valid choice on either tab; the validation failures above leave with Exit
        ' Sub and keep the form open.
        Me.Close()

    End Sub

End Class
