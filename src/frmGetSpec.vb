' Runs a modal dialog for picking a specialty code from the CL_SPEC classifier. The user can
' browse a lazily filled tree or search a bound grid by name. The tree starts with fixed
' education-level nodes, each holding a placeholder child. FillSubNode swaps placeholders for
' database rows on first expansion, and SearchSpec uses the same filling to walk down to a known
' code. SetProperties reads the selected node's depth in FullPath and writes the public result
' properties (SpecCod, SpecDeCod, KvalCod, KvalDeCod, SpecialDeCod), which the caller reads once
' the dialog returns OK.
Imports System.Data.OleDb

Friend Class frmGetSpec

    ''' <summary>
    ''' Row under the grid binding source's current position. On the search tab, cmdOK rejects
    ''' Nothing before reading CODSPEC.
    ''' </summary>
    Public ReadOnly Property CL_SPEC_Row() As DS_CL.CL_SPECRow
        Get
            Return Utils.BindingSourceCurrentRow(CL_SPEC_BindingSource)
        End Get
    End Property


    ''' <summary>
    ''' SQL prefixes that differ only in which name column they read, chosen by obj_Shared.sLANG.
    ''' </summary>
    Private Const GetCod_NameKr_r As String = "SELECT CODSPEC,NAMESPEC_R FROM CL_SPEC WHERE "
    Private Const GetCod_NameKr_k As String = "SELECT CODSPEC,NAMESPEC_K FROM CL_SPEC WHERE "
    Private m_SpecCod As String
    Private m_SpecDeCod As String
    Private m_KvalCod As String
    Private m_KvalDeCod As String
    Private m_SpecialDeCod As String
    ''' <summary>
    ''' Required education level set by the caller: Sred limits the choice to the
    ''' secondary-technical branch and Vys to higher or postgraduate. SetProperties and the
    ''' search-tab checks in cmdOK enforce it.
    ''' </summary>
    Private m_urObr As Utils.enUR_OBRAZ
    ''' <summary>
    ''' Defaults to No. Only cmdOK's tree-tab group check reads it.
    ''' </summary>
    Private m_iMAY_SELECT_GROUP_IN_CLASS As Utils.MAY_SELECT_GROUP_IN_CLASS = Utils.MAY_SELECT_GROUP_IN_CLASS.No

    Public Sub New(ByVal iMAY_SELECT_GROUP_IN_CLASS As Utils.MAY_SELECT_GROUP_IN_CLASS)

        ' Этот вызов является обязательным для конструктора.
        InitializeComponent()

        ' Добавьте все инициализирующие действия после вызова InitializeComponent().
        m_iMAY_SELECT_GROUP_IN_CLASS = iMAY_SELECT_GROUP_IN_CLASS
    End Sub

    ''' <summary>
    ''' Read by Load as the code to preselect in the tree, then overwritten by SetProperties with
    ''' the chosen specialty code.
    ''' </summary>
    Public Property SpecCod() As String
        Get
            Return m_SpecCod
        End Get
        Set(ByVal Value As String)
            m_SpecCod = Value
        End Set
    End Property

    Public Property SpecDeCod() As String
        Get
            Return m_SpecDeCod
        End Get
        Set(ByVal Value As String)
            m_SpecDeCod = Value
        End Set
    End Property

    Public Property KvalCod() As String
        Get
            Return m_KvalCod
        End Get
        Set(ByVal Value As String)
            m_KvalCod = Value
        End Set
    End Property

    Public Property KvalDeCod() As String
        Get
            Return m_KvalDeCod
        End Get
        Set(ByVal Value As String)
            m_KvalDeCod = Value
        End Set
    End Property

    ''' <summary>
    ''' Filled by SetProperties only for a six-level path, or by cmdOK for long codes from the
    ''' search tab. SearchSpec reads it to decide which node to highlight.
    ''' </summary>
    Public Property SpecialDeCod() As String
        Get
            Return m_SpecialDeCod
        End Get
        Set(ByVal Value As String)
            m_SpecialDeCod = Value
        End Set
    End Property

    Public Property MustUrObr() As Utils.enUR_OBRAZ
        Get
            Return m_urObr
        End Get
        Set(ByVal Value As Utils.enUR_OBRAZ)
            m_urObr = Value
        End Set
    End Property

    Private Sub frmGetSpec_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sSpec As String = SpecCod
        Dim RootNode1 As TreeNode
        ' Root node with a language-dependent caption and no tag. Its text is element 0 of the
        ' FullPath split in SetProperties.
        RootNode1 = treSpec0.Nodes.Add(IIf(obj_Shared.sLANG = "ru", "  Специальности  ", "  kz_Специальности  ").ToString)
        RootNode1.Tag = Nothing

        treSpec0.Nodes(0).Expand()

        Dim sSQL As String = IIf(obj_Shared.sLANG = "ru", GetCod_NameKr_r, GetCod_NameKr_k).ToString
        sSQL = sSQL & "RTRIM(COD) LIKE '__' ORDER BY COD"


        Dim Node As TreeNode = Nothing
        Dim SubNode As TreeNode = Nothing

        ' Fixed category nodes. Their tags S, V, V8, V81 and V82 select the queries in FillSubNode
        ' and the branches in SearchSpec. Each gets a placeholder child whose Tag is Nothing, so
        ' it shows an expand glyph and FillSubNode knows it is still unfilled.
        Node = treSpec0.Nodes(0).Nodes.Add("Специальности технического и профессионального, послесреднего образования")
        Node.Tag = Microsoft.VisualBasic.Left("S", 1)
        Node.Nodes.Add("S")

        Node = treSpec0.Nodes(0).Nodes.Add("Специальности высшего образования")
        Node.Tag = Microsoft.VisualBasic.Left("V", 1)
        Node.Nodes.Add("V")

        ' V8 gets no placeholder because its real children, V81 and V82, are added directly below.
        Dim PostGradNode As TreeNode = treSpec0.Nodes(0).Nodes.Add("Специальности послевузовского образования")
        PostGradNode.Tag = Microsoft.VisualBasic.Left("V8", 2)

        Node = PostGradNode.Nodes.Add("Специальности магистратуры")
        Node.Tag = Microsoft.VisualBasic.Left("V81", 3)
        SubNode = Node.Nodes.Add("V81")

        Node = PostGradNode.Nodes.Add("Специальности докторантуры")
        Node.Tag = Microsoft.VisualBasic.Left("V82", 3)
        SubNode = Node.Nodes.Add("V82")

        ' Preselection runs before the BeforeExpand handler is attached. SearchSpec therefore
        ' calls FillSubNode itself before each Expand.
        If Not Utils.IsEmptyString(sSpec) Then

            SearchSpec(sSpec, treSpec0.Nodes(0))

            GetFullPath(treSpec0.SelectedNode)

            treSpec0.Focus()
        End If

        ' Once attached, user expansions fill nodes on demand. FillSubNode's empty-tag check makes
        ' the repeat call harmless when SearchSpec later expands a node it has already filled.
        AddHandler treSpec0.BeforeExpand, AddressOf treSpec0_BeforeExpand
        treSpec0.Focus()
    End Sub

    Private Sub GetFullPath(ByVal Node As TreeNode)
        If Node Is Nothing Then Exit Sub

        ' Replacing the path separator with line breaks puts each tree level on its own line in
        ' the label.
        lblProf0.Text = "Полный путь" & Replace(Node.FullPath, "\", vbCrLf)
    End Sub

    ''' <summary>
    ''' Searches the children of RootNode for the node whose tag matches Spec, fills and expands it,
    ''' then recurses into it, so the tree opens one level per call. The first digit of Spec picks
    ''' the branch: below 5 is the secondary-technical category, 5 is higher and above 5 is
    ''' postgraduate.
    ''' </summary>
    Private Sub SearchSpec(ByVal Spec As String, ByVal RootNode As TreeNode)
        Dim bFIND As Boolean = False
        Dim Node As TreeNode = RootNode.FirstNode
        Do
            If (CStr(Node.Tag) = "S" And CType(Microsoft.VisualBasic.Left(Spec, 1), Integer) < 5) Then 'или специальности среднего образования

                bFIND = True
                Exit Do

            ElseIf (CStr(Node.Tag) = "V" And CType(Microsoft.VisualBasic.Left(Spec, 1), Integer) = 5) Then 'или специальности высшего образования

                bFIND = True
                Exit Do

            ElseIf (CStr(Node.Tag) = "V8" And CType(Microsoft.VisualBasic.Left(Spec, 1), Integer) > 5) Then 'или специальности послевузовского образования
                Node.Expand()
                Node = Node.FirstNode

                Select Case Microsoft.VisualBasic.Left(Spec, 2)
                    Case "6М"
                        If CStr(Node.Tag) = "V81" Then
                            bFIND = True
                            Exit Do
                        Else
                            MsgBox("Неожиданное значение специальности")
                            Exit Do
                        End If
                    Case "6D"
                        Node = Node.NextNode
                        If CStr(Node.Tag) = "V82" Then
                            bFIND = True
                            Exit Do
                        Else
                            MsgBox("Неожиданное значение специальности")
                            Exit Do
                        End If
                    Case Else
                        MsgBox("Неожиданное значение  специальности")
                        Exit Do
                End Select

            ElseIf CType(Microsoft.VisualBasic.Left(Spec, 1), Integer) < 5 Then 'если это послесредня специальность

                ' Specialty nodes carry tags ending in 000 and are matched on the first four
                ' characters. For example, node 0101000 matches Spec 0101012, so a qualification
                ' code still finds its parent specialty.
                If Microsoft.VisualBasic.Right(Node.Tag, 3) = "000" Then 'если нет квалификации

                    If Not Microsoft.VisualBasic.Left(Spec, 4) = Microsoft.VisualBasic.Left(Node.Tag, 4) Then
                        'если специальность и выбранная не равны
                    Else

                        bFIND = True
                        Exit Do

                    End If
                Else 'если квалификация есть

                    ' Other secondary nodes match when their tag is a prefix of Spec. For example,
                    ' group tag 01 matches Spec 0101012 through Left(Spec, 2).
                    If Node.Tag.ToString = Microsoft.VisualBasic.Left(Spec, Len(Node.Tag)) Then
                        bFIND = True
                        Exit Do
                    End If
                End If
            Else 'если это высшая специальность
                If Node.Tag.ToString = Microsoft.VisualBasic.Left(Spec, Len(Node.Tag)) Then
                    bFIND = True
                    Exit Do
                End If
            End If

            ' If no sibling matches, Node becomes Nothing and bFIND stays False, so nothing is
            ' selected at this level.
            Node = Node.NextNode

        Loop Until Node Is Nothing

        If bFIND Then
            ' A node with children is filled and expanded so the recursive call can search them.
            ' Leaves are highlighted instead.
            If Node.Nodes.Count > 0 Then
                FillSubNode(Node)
                Node.Expand()


            ElseIf SpecialDeCod <> Nothing Then
                Node.BackColor = Color.Yellow

            ElseIf CStr(Node.Tag) = CStr(Node.Parent.Tag) Then
                Node.Parent.BackColor = Color.Yellow

            Else
                Node.BackColor = Color.Yellow

            End If

            Node.EnsureVisible()
            Node.TreeView.SelectedNode = Node

            ' Descends until it reaches a node that has no children. If
            ' no sibling matches, the last matched node stays selected.
            If Node.Nodes.Count > 0 Then

                SearchSpec(Spec, Node)

            End If

        End If
    End Sub

    ''' <summary>
    ''' Replaces a node's placeholder child with rows from CL_SPEC. Which query runs depends on the
    ''' node's tag, or on the tag's length for data nodes. Each loaded row whose code can still have
    ''' children gets a placeholder of its own, so the tree can grow on later expansions.
    ''' </summary>
    Private Sub FillSubNode(ByVal Node As TreeNode)
        Dim NodeF As TreeNode = Node.FirstNode
        Dim sSQL As String = Nothing
        Dim DecodCodRS As OleDbDataReader
        Dim Params() As OleDbParameter = New OleDbParameter() {}

        ' A node counts as filled once its first child has a non-empty tag. A second call on the
        ' same node therefore does nothing.
        If Utils.IsEmptyString(Utils.NzStr(NodeF.Tag)) Then

            If CStr(Node.Tag) = "S" Then
                sSQL = "SELECT CODSPEC AS COD,NAMESPEC_R AS DECOD FROM CL_SPEC WHERE (PREFIX = 'S') AND (LEN(CODSPEC) = 2) "
            ElseIf CStr(Node.Tag) = "V" Then
                sSQL = "SELECT CODSPEC AS COD,NAMESPEC_R AS DECOD FROM CL_SPEC WHERE (PREFIX = 'V') AND (LEN(CODSPEC) = 4) AND (LEFT(CODSPEC,2) = '5В')"
            ElseIf CStr(Node.Tag) = "V81" Then
                sSQL = "SELECT CODSPEC AS COD,NAMESPEC_R AS DECOD FROM CL_SPEC WHERE (PREFIX = 'V') AND (LEN(CODSPEC) = 4) AND (LEFT(CODSPEC,2) = '6М')"
            ElseIf CStr(Node.Tag) = "V82" Then
                sSQL = "SELECT CODSPEC AS COD,NAMESPEC_R AS DECOD FROM CL_SPEC WHERE (PREFIX = 'V') AND (LEN(CODSPEC) = 4) AND (LEFT(CODSPEC,2) = '6D')"
            Else
                ' Tag length identifies the level. A 2-character group loads its specialties
                ' matching group&"__000". A 4-character higher code loads 8- and 9-character
                ' codes. A 7-character code loads either qualifications (when it ends in 000) or
                ' longer codes that begin with it. Any other length only shows a message.
                Select Case Len(Node.Tag)
                    Case 2

                        sSQL = "SELECT CODSPEC AS COD,NAMESPEC_R AS DECOD FROM CL_SPEC WHERE (PREFIX = 'S') AND (CODSPEC LIKE ?) ORDER BY CODSPEC"
                        Params = New OleDbParameter() {New OleDbParameter("CODSPEC1", CStr(Node.Tag) & "__000")}


                    Case 4

                        sSQL = "SELECT CODSPEC AS COD,NAMESPEC_R AS DECOD FROM CL_SPEC WHERE (PREFIX = 'V') AND ((CODSPEC LIKE ?) OR (CODSPEC LIKE ?)) ORDER BY CODSPEC"
                        Params = New OleDbParameter() {New OleDbParameter("CODSPEC1", CStr(Node.Tag) & "____"), New OleDbParameter("CODSPEC2", CStr(Node.Tag) & "_____")}


                    Case 7
                        If Microsoft.VisualBasic.Right(Node.Tag, 3) = "000" Then
                            'специальности среднего образования с квалификациями

                            sSQL = "SELECT CODSPEC AS COD,NAMEKVAL_R AS DECOD, NAMESPEC_R, 'NAMEKVAL_R' AS DECOD_FIELD FROM CL_SPEC WHERE (PREFIX = 'S') AND ((RIGHT(CODSPEC,3) <> '000') AND (CODSPEC LIKE ?))  ORDER BY CODSPEC"
                            Params = New OleDbParameter() {New OleDbParameter("CODSPEC1", Microsoft.VisualBasic.Left(Node.Tag, 4) & "___")}

                        Else
                            'специальности выс/послевыс

                            sSQL = "SELECT CODSPEC AS COD,NAMESPEC_R AS DECOD, NAMEKVAL_R, 'NAMESPEC_R' AS DECOD_FIELD FROM CL_SPEC WHERE (PREFIX = 'S') AND ((CODSPEC LIKE ?) ) ORDER BY CODSPEC"
                            Params = New OleDbParameter() {New OleDbParameter("CODSPEC1", CStr(Node.Tag) & "%")}

                        End If
                    Case Else

                        MsgBox("Неожиданное значение в справочнике специальностей")
                End Select
            End If

            DecodCodRS = OleDbHelper.ExecuteReader(obj_Shared.ConnectionString, CommandType.Text, sSQL, Params)
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor



            ' The placeholder is removed before the real rows are added. If the query returns no
            ' rows, the node is left with no children.
            Node.Nodes.Remove(NodeF)
            Do While DecodCodRS.Read
                NodeF = Node.Nodes.Add(DecodCodRS("COD").ToString & " " & DecodCodRS("DECOD").ToString)
                NodeF.Tag = DecodCodRS("COD").ToString

                ' sSQL is reused here as the placeholder's text, code plus name. The placeholder's
                ' Tag stays Nothing, which marks the new node as unfilled.
                sSQL = NodeF.Tag.ToString & " " & DecodCodRS("DECOD").ToString

                ' Secondary groups, specialties ending in 000, and qualifications whose row has a
                ' non-empty NAMESPEC_R get placeholders. Higher codes get one only when shorter
                ' than 8 characters, which makes 8- and 9-character codes leaves.
                If CType(Microsoft.VisualBasic.Left(NodeF.Tag, 1), Integer) < 5 Then 'техническая или старше

                    If Len(NodeF.Tag) < 7 Then 'уровни ветки
                        NodeF = NodeF.Nodes.Add(sSQL)
                    ElseIf Microsoft.VisualBasic.Right(NodeF.Tag, 3) = "000" Then 'это направление 46000 и т.д.
                        NodeF = NodeF.Nodes.Add(sSQL)
                    ElseIf (CStr(DecodCodRS("DECOD_FIELD")) = "NAMEKVAL_R" AndAlso Not Utils.IsEmptyString(Utils.NzStr(DecodCodRS("NAMESPEC_R")))) Then

                        NodeF = NodeF.Nodes.Add(sSQL)
                    End If
                Else 'высшие
                    If Len(NodeF.Tag) < 8 Then
                        NodeF = NodeF.Nodes.Add(sSQL)
                    End If
                End If

            Loop

            System.Windows.Forms.Cursor.Current = Cursors.Default
            Utils.CloseRS(DecodCodRS)
        End If
    End Sub

    Private Sub treSpec0_BeforeExpand(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs)
        FillSubNode(e.Node)
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub treSpec0_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles treSpec0.AfterSelect
        GetFullPath(e.Node)
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch_tab.Click
        ' The trimmed search text is wrapped in % wildcards and passed as both FillByName
        ' parameters, giving a substring match that refills the grid table.
        CL_SPECTableAdapter1.FillByName(Cl1.CL_SPEC, "%" + Trim(txtSearch_tab.Text) + "%", "%" + Trim(txtSearch_tab.Text) + "%")
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' Tab 0 takes the tree selection. Placeholders and the root have no tag and are rejected.
        If tbProf.SelectedIndex = 0 Then

            If treSpec0.SelectedNode Is Nothing Then
                MsgBox("Выберите значение", , "Выбор профессии")
                treSpec0.Focus()
                Exit Sub
            End If
            If Utils.IsEmptyString(treSpec0.SelectedNode.Tag) Then
                MsgBox("Выберите значение", , "Выбор профессии")
                treSpec0.Focus()
                Exit Sub
            End If

            ' A node with any child, including an unexpanded placeholder, counts as a group.
            ' SetProperties still refuses groups at several depths whatever this flag says.
            If m_iMAY_SELECT_GROUP_IN_CLASS = Utils.MAY_SELECT_GROUP_IN_CLASS.No Then
                If treSpec0.SelectedNode.GetNodeCount(True) > 0 Then
                    MsgBox("Групповое значение выбирать нельзя", , "Выбор специальности")
                    treSpec0.Focus()
                    Exit Sub
                End If
            End If

            If Not SetProperties() Then
                treSpec0.Focus()
                Exit Sub
            End If

            Me.DialogResult = System.Windows.Forms.DialogResult.OK

        ElseIf tbProf.SelectedIndex = 1 Then

            If CL_SPEC_Row Is Nothing Then
                MsgBox("Выберите значение", , "Выбор профессии")
                Exit Sub
            End If
            ' Higher and postgraduate codes carry one of the letters in "В-D-М" as their second
            ' character, for example 5В0101. That lets the search tab enforce MustUrObr before
            ' touching the tree.
            If MustUrObr = Utils.enUR_OBRAZ.Sred And InStr(1, "В-D-М", Mid(CL_SPEC_Row.CODSPEC, 2, 1)) <> 0 Then
                MsgBox("Требуется выбрать специальности технического и профессионального, послесреднего образования", , "Выбор специальности")
                Exit Sub
            End If

            If MustUrObr = Utils.enUR_OBRAZ.Vys And InStr(1, "В-D-М", Mid(CL_SPEC_Row.CODSPEC, 2, 1)) = 0 Then
                MsgBox("Требуется выбрать специальности высшего или послевузовского образования", , "Выбор специальности")
                Exit Sub
            End If

            ' Clearing the selection lets a failed SearchSpec show up as SelectedNode being
            ' Nothing.
            treSpec0.SelectedNode = Nothing

            ' A secondary code longer than 7 characters is looked up by its first 7, the
            ' qualification. The full code and name are then stored as SpecialDeCod, after
            ' SetProperties has cleared it.
            If Len(CL_SPEC_Row.CODSPEC) > 7 And InStr(1, "В-D-М", Mid(CL_SPEC_Row.CODSPEC, 2, 1)) = 0 Then

                SearchSpec(Microsoft.VisualBasic.Left(CL_SPEC_Row.CODSPEC, 7), treSpec0.Nodes(0))
                If treSpec0.SelectedNode Is Nothing OrElse Not SetProperties() Then Exit Sub
                SpecialDeCod = CL_SPEC_Row.CODSPEC & " " & CL_SPEC_Row.NAMESPEC_R
            Else
                SearchSpec(CL_SPEC_Row.CODSPEC, treSpec0.Nodes(0))
                If treSpec0.SelectedNode Is Nothing OrElse Not SetProperties() Then Exit Sub
            End If

            Me.DialogResult = System.Windows.Forms.DialogResult.OK

        End If
        ' Validation failures exit earlier, so the dialog closes here only on success or when
        ' neither tab applies.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Returns True once the result properties are set from the selected node. Exit Function
    ''' returns the default False after showing why the choice was refused. Every output is cleared
    ''' first, so a refused choice leaves them empty.
    ''' </summary>
    Private Function SetProperties() As Boolean
        ' Path depth gives the level. For example, root\secondary category\01\0101000\0101012
        ' splits into 5 parts: a qualification under specialty 0101000.
        Dim KVALStr() As String = Split(treSpec0.SelectedNode.FullPath, "\")
        SpecCod = Nothing
        SpecDeCod = Nothing
        KvalCod = Nothing
        KvalDeCod = Nothing
        SpecialDeCod = Nothing

        If KVALStr(1) = "Специальности технического и профессионального, послесреднего образования" Then 'техническое или выше
            If MustUrObr = Utils.enUR_OBRAZ.Vys Then
                MsgBox("Требуется выбрать специальности высшего образования", , "Выбор специальности")
                Exit Function
            End If


            ' Fewer than 4 parts means the root, the category or a group. A leaf here passes
            ' without setting any code.
            If KVALStr.Length < 4 Then 'короткая ветка уровень обр.+специальность
                If treSpec0.SelectedNode.GetNodeCount(True) > 0 Then
                    MsgBox("Групповое значение выбирать нельзя", , "Выбор специальности")
                    Exit Function
                End If
            ElseIf KVALStr.Length = 4 Then 'уровень обр.+специальность

                ' A specialty that still has children, placeholder included, needs a qualification
                ' chosen below it.
                If treSpec0.SelectedNode.GetNodeCount(True) > 0 Then
                    MsgBox("Для указанного уровня образования должна быть выбрана квалификация.", , "Выбор специальности")
                    Exit Function
                End If
                'квалификации нет, специальность выбрана
                SpecCod = treSpec0.SelectedNode.Tag
                SpecDeCod = treSpec0.SelectedNode.Text

            ElseIf KVALStr.Length = 5 Then 'уровень обр.+специальность+квалиф.

                SpecCod = treSpec0.SelectedNode.Parent.Tag
                SpecDeCod = treSpec0.SelectedNode.Parent.Text
                KvalCod = treSpec0.SelectedNode.Tag
                KvalDeCod = treSpec0.SelectedNode.Text
            ElseIf KVALStr.Length = 6 Then 'уровень обр.+специальность+квалиф.+специализация

                SpecCod = treSpec0.SelectedNode.Parent.Parent.Tag
                SpecDeCod = treSpec0.SelectedNode.Parent.Parent.Text
                KvalCod = treSpec0.SelectedNode.Parent.Tag
                KvalDeCod = treSpec0.SelectedNode.Parent.Text
                SpecialDeCod = treSpec0.SelectedNode.Text
            Else
                MsgBox("Неожиданнное количество вложенностей")
                Exit Function
            End If
        Else 'или высше или последвузовское образование 

            If MustUrObr = Utils.enUR_OBRAZ.Sred Then
                MsgBox("Требуется выбрать специальности технического и профессионального, послесреднего образования", , "Выбор специальности")
                Exit Function
            End If


            ' In the higher branch only leaves are accepted, and a code is stored only if the leaf
            ' has a tag.
            If treSpec0.SelectedNode.GetNodeCount(True) > 0 Then
                MsgBox("Групповое значение выбирать нельзя", , "Выбор специальности")
                Exit Function
            Else 'специальность выбрана

                If Not Utils.IsEmptyString(treSpec0.SelectedNode.Tag) Then

                    SpecCod = treSpec0.SelectedNode.Tag
                    SpecDeCod = treSpec0.SelectedNode.Text


                End If
            End If
        End If

        Return True
    End Function

End Class
