Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports ClassShared
Imports ClassShared.dbLink
Imports ClassShared.dbInfo

Partial Public Class frmSearch
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Describes one joinable table for the keyed list built in ExecFind: bJoinExist marks whether
    ''' the join text is put in front of the finished statement, and sLinkExpr holds that join text
    ''' ending in ") ".
    ''' </summary>
    Private Structure LinkExpr
        Dim bJoinExist As Boolean
        Dim sLinkExpr As String
        Public Sub New(ByVal bJoinExist As Boolean, ByVal sLinkExpr As String)
            Me.bJoinExist = bJoinExist
            Me.sLinkExpr = sLinkExpr
        End Sub
    End Structure

    ''' <summary>
    ''' Holds the state of a cell edit; the pickers below put the chosen code in sCod of editX,
    ''' which is kept apart from the text shown in txtEdit.
    ''' </summary>
    Private Structure EditData
        Dim sCod As String
        Dim bEditNotComplete As Boolean
        Dim lCol As Integer
        Dim lRow As Integer
    End Structure

    ''' <summary>
    ''' Builds the search SELECT from the user's saved conditions for the current group, returning
    ''' the row count and, through sSql, the full statement; on an unknown field type or an
    ''' exception it returns 0 and sSql keeps its input.
    ''' </summary>
    Private Function ExecFind(ByRef sSql As String, ByRef sOrderBy As String) As Integer
        Dim rsQ As OleDbDataReader = Nothing
        Dim strSql, strWhere, strDBField, strWhereField, strJoin As String
        Dim i As Integer
        Dim j As Integer
        Dim lCount As Integer

        ' Maps a table alias to a LinkExpr. It is created only when the first query returns rows,
        ' so code below checks it for Nothing.
        Dim oList As VbCollection = Nothing
        Dim oItem As DictionaryEntry
        Dim oVal As LinkExpr
        Dim sFrom As String = Nothing

        Dim lResult As Integer = 0
        Dim lFrom As Integer

        Try
            Cursor.Current = Cursors.WaitCursor

            ' Only rows with a bound or an empty/not-empty sign are read. Sorting by base and
            ' field puts all conditions on one field next to each other, and the grouping loop
            ' below relies on that.
            strSql = "SELECT ZAPRDATA.NAME_FIELD, ZAPRDATA.CODINSP, ZAPRDATA.COD_GROUP, ZAPRDATA.NUMZAP, " & _
                "ZAPRDATA.NPPZAPR, ZAPRDATA.ZNAKZAPROS, ZAPRDATA.COND_1, " & _
                "ZAPRDATA.COND_2, ZAPRDATA.COND_G, ZAPRDATA.REL_TYPE, ZAPRDATA.FL_NOT, ZAPRDATA.FL_COD, " & _
                "DB_FIELD.DBLINK_COD, DB_FIELD.FIELD_TYPE, DB_FIELD.CL_NAME, DB_FIELD.CL_PREFIX," & _
                "IIF(ISNULL(DB_LINK.JOIN_ALIAS),DB_FIELD.BASE_ALIAS,DB_LINK.JOIN_ALIAS) AS BASE_ALIAS," & _
                "DB_LINK.BASE_ALIAS AS MASTERBASE, DB_LINK.LINK_BASE," & _
                "DB_LINK.LINK_EXPR, DB_LIST.RUS_KR, DB_FIELD.NAME_POLN " & _
                "FROM ((ZAPRDATA INNER JOIN " & _
                "DB_FIELD ON ZAPRDATA.BASE_ALIAS = DB_FIELD.DBLINK_COD AND " & _
                "ZAPRDATA.NAME_FIELD = DB_FIELD.NAME_FIELD) INNER JOIN DB_LINK ON " & _
                "ZAPRDATA.BASE_ALIAS = DB_LINK.LINK_BASE AND ZAPRDATA.COD_GROUP = DB_LINK.COD_GROUP) " & _
                "INNER JOIN DB_LIST ON ZAPRDATA.BASE_ALIAS = DB_LIST.BASE_ALIAS " & _
                "WHERE (ZAPRDATA.COD_GROUP = ?) AND (NUMZAP = 1) AND (CODINSP = ?) " & _
                "AND ((NOT ISNULL(COND_1)) OR (NOT ISNULL(COND_2 )) " & _
                "OR ((ZNAKZAPROS = '" & EMPTY_SQL & "') OR (ZNAKZAPROS = '" & NOT_EMPTY_SQL & "'))) " & _
                "ORDER BY ZAPRDATA.BASE_ALIAS , ZAPRDATA.NAME_FIELD "

            ' The first pass only collects join expressions and counts the rows into lCount.
            CloseRS(rsQ)
            rsQ = OleDbHelper.ExecuteReader(ConnectionString, CommandType.Text, strSql, New OleDbParameter() { _
                New OleDbParameter("@COD_GROUP", If(m_sGroupName, String.Empty)), _
                New OleDbParameter("@CODINSP", If(m_sUser, String.Empty))})

            If rsQ.Read Then
                oList = New VbCollection
                ' The first row's MASTERBASE is added with bJoinExist True and no text, so
                ' prepending it later adds nothing.
                oList.Add(New LinkExpr(True, Nothing), CStr(rsQ("MASTERBASE")))

                'Если таблицы фамилий связаны через iif a1 или через iif a2 ...
                'формировать связи по той таблице которая выбрана в форме запроса
                lCount = 0
                Do
                    If Not IsDBNull(rsQ("LINK_EXPR")) Then
                        If Not oList.Contains(CStr(rsQ("LINK_BASE"))) Then
                            ' Only the first LINK_EXPR seen for each LINK_BASE is kept; the
                            ' Contains check prevents a duplicate-key error from Add. The added ")
                            ' " closes one of the parentheses that are inserted after FROM further
                            ' down.
                            oList.Add(New LinkExpr(False, " " & CStr(rsQ("LINK_EXPR")) & ") "), CStr(rsQ("LINK_BASE")))
                        End If
                    End If
                    ' Each row counts, with or without a link, so lCount matches the rows the
                    ' second pass has to consume.
                    lCount = lCount + 1
                Loop While rsQ.Read
            End If

            strWhere = Nothing
            strJoin = Nothing

            j = 0
            CloseRS(rsQ)
            ' The same query runs again so that the conditions can be read from the first row.
            rsQ = OleDbHelper.ExecuteReader(ConnectionString, CommandType.Text, strSql, New OleDbParameter() { _
                New OleDbParameter("@COD_GROUP", If(m_sGroupName, String.Empty)), _
                New OleDbParameter("@CODINSP", If(m_sUser, String.Empty))})

            If rsQ.Read Then
                ' The outer loop makes one clause per field. j counts consumed rows across both
                ' loops, so it stops once all lCount rows are used.
                While j < lCount
                    If j > 0 Then strWhere = strWhere & " AND "

                    ' Key of the field group. The inner loop leaves the reader on the first row of
                    ' the next field, and the next outer pass starts from that row.
                    strDBField = rsQ("DBLINK_COD").ToString & rsQ("NAME_FIELD").ToString

                    '------ Выбор связки между таблицами
                    If Not oList Is Nothing Then
                        Call JoinFlagUP(oList, rsQ)
                    End If

                    i = 0
                    strWhereField = Nothing

                    Do
                        If strDBField <> CStr(rsQ("DBLINK_COD")) & CStr(rsQ("NAME_FIELD")) Then Exit Do

                        i = i + 1

                        ' Conditions on the same field are joined by AND when REL_TYPE is true,
                        ' otherwise by OR. For example, three rows with REL_TYPE 0 give "a OR b OR
                        ' c", which gets parentheses below.
                        If i > 1 Then
                            strWhereField = IIf(CBool(rsQ("REL_TYPE")), strWhereField & " AND ", strWhereField & " OR ")
                        End If

                        ' InStr looks for the type inside "C_M", so types C and M take the string
                        ' branch. Each branch then picks a helper by sign, and the helpers append
                        ' to strWhereField and, for the ones given strJoin, to the join text.
                        If InStr(1, "C_M", rsQ("FIELD_TYPE")) > 0 Then
                            If CStr(rsQ("ZNAKZAPROS")) = EMPTY_SQL Then
                                Call StringEmptySign(rsQ, strWhereField)

                            ElseIf CStr(rsQ("ZNAKZAPROS")) = NOT_EMPTY_SQL Then
                                Call StringNotEmptySign(rsQ, strWhereField)

                            ElseIf CStr(rsQ("ZNAKZAPROS")) = "=" Or CStr(rsQ("ZNAKZAPROS")) = "<>" Then
                                Call StringEqualSign(rsQ, i, strWhereField, strJoin)

                            ElseIf InStr(1, "[]_(]_[)_()", rsQ("ZNAKZAPROS")) > 0 Then
                                ' The interval signs [], (], [) and () all end up in BetweenSign.
                                Call BetweenSign(rsQ, i, strWhereField, strJoin)

                            ElseIf Not IsDBNull(rsQ("CL_NAME")) Then
                                Call StringWithClass(rsQ, i, strWhereField, strJoin)

                            Else
                                Call StringSimple(rsQ, strWhereField)
                            End If

                        ElseIf InStr(1, "N_$", CStr(rsQ("FIELD_TYPE"))) > 0 Then
                            If CStr(rsQ("ZNAKZAPROS")) = EMPTY_SQL Then
                                Call SimpleEmptySign(rsQ, strWhereField)

                            ElseIf CStr(rsQ("ZNAKZAPROS")) = NOT_EMPTY_SQL Then
                                Call SimpleNotEmptySign(rsQ, strWhereField)

                            ElseIf InStr(1, "[]_(]_[)_()", rsQ("ZNAKZAPROS")) > 0 Then
                                Call BetweenSign(rsQ, i, strWhereField, strJoin)

                            Else
                                Call NumericSimple(rsQ, strWhereField)
                            End If

                        ElseIf CStr(rsQ("FIELD_TYPE")) = "D" Then
                            If CStr(rsQ("ZNAKZAPROS")) = EMPTY_SQL Then
                                Call SimpleEmptySign(rsQ, strWhereField)

                            ElseIf CStr(rsQ("ZNAKZAPROS")) = NOT_EMPTY_SQL Then
                                Call SimpleNotEmptySign(rsQ, strWhereField)

                            ElseIf InStr(1, "[]_(]_[)_()", CStr(rsQ("ZNAKZAPROS"))) > 0 Then
                                Call BetweenSign(rsQ, i, strWhereField, strJoin)

                            Else
                                Call DateSimple(rsQ, strWhereField)
                            End If

                        ElseIf CStr(rsQ("FIELD_TYPE")) = "T" Then
                            If CStr(rsQ("ZNAKZAPROS")) = EMPTY_SQL Then
                                Call SimpleEmptySign(rsQ, strWhereField)

                            ElseIf CStr(rsQ("ZNAKZAPROS")) = NOT_EMPTY_SQL Then
                                Call SimpleNotEmptySign(rsQ, strWhereField)

                            ElseIf InStr(1, "[]_(]_[)_()", CStr(rsQ("ZNAKZAPROS"))) > 0 Then
                                Call BetweenSign(rsQ, i, strWhereField, strJoin)

                            Else
                                Call TimeSimple(rsQ, strWhereField)
                            End If

                        ElseIf CStr(rsQ("FIELD_TYPE")) = "L" Then
                            Call LogicalSimple(rsQ, strWhereField)

                        Else
                            ' An unknown type stops the build. lResult stays 0 and the jump skips
                            ' the count query.
                            MsgBox("Неизвестный тип " & CStr(rsQ("FIELD_TYPE")))
                            GoTo RespFail
                        End If

                        ' Advances the shared row counter for every row consumed by the inner
                        ' loop.
                        j = j + 1

                    Loop While rsQ.Read

                    ' Parentheses are added only when a field has more than one condition, so its
                    ' OR terms stay apart from the AND joining the fields.
                    If i > 1 Then
                        strWhereField = "(" & strWhereField & ")"
                    End If

                    strWhere = strWhere & strWhereField
                End While
            End If

            CloseRS(rsQ)

            'Проверка: находится ли определение группы в одной и той же таблице?
            'SvediaTel, SvediaPrd, SvediaPrm, SvediaRab, ComDir, TipOb, VidOb, GruppaOb
            If InStr(1, "_" & FULL_ACCESS_UID & "_", "_" & DefaultSettings_UID & "_") <= 0 Then
                ' The underscore wrapping makes the match exact: uid 5 is found in "1_5" as "_5_",
                ' while uid 1 is not found in "15_3". Users outside the list are limited to their
                ' own uid on the group's main table, which is the DB_LINK row with no LINK_EXPR.
                Dim strMainDb As String = Convert.ToString(OleDbHelper.ExecuteScalar(ConnectionString, CommandType.Text, "SELECT BASE_ALIAS FROM DB_LINK WHERE (COD_GROUP = ?) AND (LINK_EXPR IS NULL) ", New OleDbParameter() { _
                    New OleDbParameter("@COD_GROUP", If(m_sGroupName, String.Empty))}))
                ' An empty or missing scalar compares equal to Nothing, so no uid filter is added
                ' in that case.
                If strMainDb <> Nothing Then
                    If strWhere <> Nothing Then strWhere = strWhere & " AND "
                    strWhere = strWhere & "(" & strMainDb & ".uid = " & DefaultSettings_UID & " )"
                End If
            End If

            ' Fixed filters for some groups. Each one is joined with AND only when earlier text
            ' exists.
            Select Case m_sGroupName
                Case "POU1"
                    If strWhere <> Nothing Then strWhere = strWhere & " AND "
                    strWhere = strWhere & "(ifnull(uchet_info.pou_type,'') <> '2' AND ifnull(uchet_info.pou_type,'') <> '3')"
                Case "POU2"
                    If strWhere <> Nothing Then strWhere = strWhere & " AND "
                    strWhere = strWhere & "(uchet_info.pou_type = '2')"
                Case "POU3"
                    If strWhere <> Nothing Then strWhere = strWhere & " AND "
                    strWhere = strWhere & "(uchet_info.pou_type = '3')"
                Case "SOISK1"
                    If strWhere <> Nothing Then strWhere = strWhere & " AND "
                    strWhere = strWhere & "(ifnull(modresreg.PASSWD,'') <> '2' AND ifnull(modresreg.PASSWD,'') <> '3')"
                Case "SOISK2"
                    If strWhere <> Nothing Then strWhere = strWhere & " AND "
                    strWhere = strWhere & "(modresreg.PASSWD = '2')"
                Case "SOISK3"
                    If strWhere <> Nothing Then strWhere = strWhere & " AND "
                    strWhere = strWhere & "(modresreg.PASSWD = '3')"
            End Select

            ' strJoin is put in front of WHERE only when some condition exists; with an empty
            ' strWhere the join text is not used.
            If Not IsEmptyString(strWhere) Then strWhere = strJoin & " WHERE " & strWhere

            ' rsQ is already closed here and is passed on as it is.
            If picSort.Visible = True Then Call CheckOrderWithoutSelect(rsQ, oList)

            If Not oList Is Nothing Then
                For Each oItem In oList
                    oVal = CType(oItem.Value, LinkExpr)
                    If oVal.bJoinExist Then
                        ' Each flagged join is prepended, so the entry visited last ends up
                        ' leftmost in the statement.
                        strWhere = oVal.sLinkExpr & strWhere
                    End If
                Next
            End If

            ' Special expression
            Call SpecificExpr(strWhere, sFrom)

            ' " JOIN " is counted without regard to case. The same number of "(" is inserted once,
            ' after the first "FROM ", to match the ") " at the end of each link. For example, two
            ' joins give "FROM ((".
            lFrom = CountOccurrences(strWhere, " JOIN ", CompareMethod.Text)
            If lFrom > 0 Then
                strWhere = Replace(strWhere, "FROM ", "FROM " & New String("("c, lFrom), , 1)
            End If

            'Complex GROUP BY
            Select Case m_sGroupName
                ' These groups get a GROUP BY, so the count below counts groups rather than raw
                ' rows.
                Case "POU2"
                    strWhere = strWhere & " GROUP BY uchet_info.uid, uchet_info.gorod, uchet_info.namepol"

                Case "POU3"
                    strWhere = strWhere & " GROUP BY uchet_info.uid, uchet_info.region, uchet_info.istochpol"

                Case "SOISK2"
                    strWhere = strWhere & " GROUP BY modresreg.uid, modresreg.GOROD, modresreg.namepol"

                Case "SOISK3"
                    strWhere = strWhere & " GROUP BY modresreg.uid, modresreg.REGION, modresreg.namepol"
            End Select

            ' strWhere has to be a complete SELECT by now, because it is wrapped as a derived
            ' table. The count is taken before the sort step, so it contains no ORDER BY.
            sSql = "SELECT COUNT(*) AS TOTAL FROM (" & strWhere & ") AS T"

            If picSort.Visible = True Then strWhere = CheckSortInfo(strWhere, rsQ, sOrderBy, sFrom)

            CloseRS(rsQ)
            ' The count runs through oService, while the earlier reads use the OleDb connection
            ' string.
            lResult = oService.ReturnScalar(sSql)

            'Override whole select (For INTEGRATION)
            sSql = strWhere

' Reached both at the normal end and from the unknown-type jump. The list is cleared and the
' reader closed on both paths.
RespFail:
            If Not oList Is Nothing Then
                oList.Clear()
                oList = Nothing
            End If

            CloseRS(rsQ)
            Cursor.Current = Cursors.Default
        Catch ex As System.Exception
            ' An exception is shown as a message, and the function still returns lResult, which is
            ' 0 if the count had not run.
            CloseRS(rsQ)
            Cursor.Current = Cursors.Default
            MessageBox.Show(ex.Message)

        End Try
        Return lResult
    End Function

    '------------------------------------------------------------------------------------
    '   РЕДАКТИРОВАНИЕ ПОЛЕЙ строк таблицы умолч.
    '   для редактирования графы Поиск щелчком на объекте или стрелке
    '------------------------------------------------------------------------------------
    Private Sub OpenPROF()
        Dim frmProf As frmGetProf

        ' For a sign other than "[]", EditExpr must accept the edit first; if it refuses, no
        ' picker opens.
        If fgQ.get_TextMatrix(fgQ.Row, 4) <> "[]" Then
            If Not EditExpr(Keys.Space, txtEdit) Then Exit Sub
        End If

        frmProf = New frmGetProf(Utils.MAY_SELECT_GROUP_IN_CLASS.Yes)

        If fgQ.get_TextMatrix(fgQ.Row, 4) = "[]" Then
            If cmdTempCombo.Top <> (fmDouble.Top + txtMore.Top) Then
            End If
        Else
            ' The picker opens on the code stored in COND_G of the current row.
            frmProf.ProfCod = GetCod("COND_G")
        End If

        If frmProf.ShowDialog(Me) = DialogResult.OK Then
            Dim strSql As String

            ' A picked code ending in "00" switches the row to code mode. FL_COD is saved as 1 for
            ' the row, identified by group, user, base, field and NPPZAPR, and column 5 gets "K".
            If Microsoft.VisualBasic.Right(frmProf.ProfCod, 2) = "00" Then
                If fgQ.get_TextMatrix(fgQ.Row, 5) <> "K" Then
                    strSql = "UPDATE ZAPRDATA SET FL_COD = 1 WHERE (COD_GROUP = ?) AND " & _
                                "(NUMZAP = 1) AND (CODINSP = ?) AND " & _
                                "(BASE_ALIAS = ?) AND " & _
                                "(NAME_FIELD = ?) AND " & _
                                "(NPPZAPR = ?) "
                    OleDbHelper.ExecuteNonQuery(ConnectionString, CommandType.Text, strSql, New OleDbParameter() { _
                        New OleDbParameter("@COD_GROUP", If(m_sGroupName, String.Empty)), _
                        New OleDbParameter("@CODINSP", If(m_sUser, String.Empty)), _
                        New OleDbParameter("@BASE_ALIAS", fgQ.get_TextMatrix(fgQ.Row, 8)), _
                        New OleDbParameter("@NAME_FIELD", fgQ.get_TextMatrix(fgQ.Row, 9)), _
                        New OleDbParameter("@NPPZAPR", Val(fgQ.get_TextMatrix(fgQ.Row, COL_NPP)))})

                    fgQ.set_TextMatrix(fgQ.Row, 5, "K")
                End If

                ' Replaces the last two characters, for example "1234500" becomes "12345__". It
                ' writes back through the property.
                Mid(frmProf.ProfCod, Len(frmProf.ProfCod) - 1, 2) = "__"
            End If

            ' A row in code mode shows the code. Otherwise the decoded text is shown, skipping the
            ' length of Token's first piece plus one separator character.
            If fgQ.get_TextMatrix(fgQ.Row, 5) = "K" Then
                txtEdit.Text = frmProf.ProfCod
            Else
                txtEdit.Text = Mid(frmProf.ProfDeCod, Len(Token(frmProf.ProfDeCod, " ", 1)) + 2)
            End If

            ' The code is kept in editX whatever the display mode, so the stored value does not
            ' depend on what txtEdit shows.
            editX.sCod = frmProf.ProfCod
            txtEdit.Focus()
        End If
        ' The profile picker is disposed after use, whether or not the user confirmed.
        frmProf.Dispose()
    End Sub

    Private Sub OpenKARTPOU()
        Dim frmPou As frmGetPou

        ' Same EditExpr gate as in OpenPROF.
        If fgQ.get_TextMatrix(fgQ.Row, 4) <> "[]" Then
            If Not EditExpr(Keys.Space, txtEdit) Then Exit Sub
        End If

        frmPou = New frmGetPou

        If fgQ.get_TextMatrix(fgQ.Row, 4) = "[]" Then
            If cmdTempCombo.Top <> (fmDouble.Top + txtMore.Top) Then
            End If
        Else
            ' For group KUZ the picker gets its own title and m_uzOnly is set, only when the sign
            ' is not "[]".
            If m_sGroupName = "KUZ" Then
                frmPou.Text = "Картотека учебных заведений"
                frmPou.m_uzOnly = True
            End If

            ' NzInt turns the stored COND_G into the integer code the picker expects.
            frmPou.PouCod = NzInt(GetCod("COND_G"))
        End If

        If frmPou.ShowDialog(Me) = DialogResult.OK Then
            ' Column 5 "K" selects code or decoded text, as in OpenPROF, but PouDeCod is shown
            ' whole.
            If fgQ.get_TextMatrix(fgQ.Row, 5) = "K" Then
                txtEdit.Text = frmPou.PouCod
            Else
                txtEdit.Text = frmPou.PouDeCod
            End If

            editX.sCod = frmPou.PouCod
            txtEdit.Focus()
        End If
    End Sub

    Private Sub OpenCLOKED()
        Dim frmOked As frmGetOked

        If fgQ.get_TextMatrix(fgQ.Row, 4) <> "[]" Then
            If Not EditExpr(Keys.Space, txtEdit) Then Exit Sub
        End If

        ' Picking a group is not allowed here. The preset OkedCod is enough for the picker.
        frmOked = New frmGetOked(Utils.MAY_SELECT_GROUP_IN_CLASS.No) 'если задано OkedCod форма найдет Group сам

        If fgQ.get_TextMatrix(fgQ.Row, 4) = "[]" Then
            If cmdTempCombo.Top <> (fmDouble.Top + txtMore.Top) Then
            End If
        Else
            frmOked.OkedCod = GetCod("COND_G")
        End If

        frmOked.StartPosition = FormStartPosition.CenterScreen 'Ширина картинки в экран не вмещается
        'ShowDialog - вызвать форму в режиме DoModal ждем выбранных данных

        If frmOked.ShowDialog(Me) = DialogResult.OK Then
            ' Same display rule as in OpenPROF, and the code itself goes to editX.sCod.
            If fgQ.get_TextMatrix(fgQ.Row, 5) = "K" Then
                txtEdit.Text = frmOked.OkedCod
            Else
                txtEdit.Text = Mid(frmOked.OkedDeCod, Len(Token(frmOked.OkedDeCod, " ", 1)) + 2)
            End If

            editX.sCod = frmOked.OkedCod
            txtEdit.Focus()
        End If
    End Sub
End Class
