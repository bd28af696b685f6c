Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb
Imports System.Globalization

Partial Public Class frmSearch
  Inherits System.Windows.Forms.Form

    'константы указывающие номера столбцов в гриде

    'значение по умолчанию

    'переменная - механизм редактирования строки запроса

    Private Sub StringWithClass(ByRef adoRS As OleDbDataReader, ByRef iTotalElem As Integer, ByRef sExpr As String, ByRef sSecJoin As String)
        'Генерируем выражение по строкам (поиск внутри текста)
        Dim sQuot As String

        ' A NULL FL_COD counts as False. When it is set, CodOnly compares the stored code on the
        ' base table with the row's own operator, and no join is added. CodOnly is called with
        ' bEqualSign False, so it never switches to LIKE here.
        If CBool(IIf(IsDBNull(adoRS.Item("FL_COD")), False, adoRS.Item("FL_COD"))) Then
            CodOnly(adoRS, sExpr, False)
        Else
            ' The join is built first because the condition below refers to its alias, NAME_FIELD
            ' & iTotalElem. Both must use the same iTotalElem value, or the condition names an
            ' alias that does not exist.
            MakeSecJoin(adoRS, iTotalElem, sSecJoin)

            ' CL_NAME picks the name column of the joined reference table that the text is matched
            ' against. The mapping is the same one StringEqualSign uses.
            Select Case CStr(adoRS.Item("CL_NAME"))
                Case "clcz"
                    sQuot = ".NAME_KR_R"
                Case "cloked"
                    sQuot = ".name_oked"
                Case "cl_sphere"
                    sQuot = ".NAME_KR_R"
                Case "uchet_info"
                    sQuot = ".namekr"
                Case "cl_spec"
                    sQuot = ".NAMESPEC_R"
                Case "clpou_type"
                    sQuot = ".NAME_RUS"
                Case "clkpu_type"
                    sQuot = ".NAME_RUS"
                Case "PROEKT"
                    sQuot = ".NAME_PROEKT"
                Case "cl_total"
                    sQuot = ".NAME_RUS"
                Case "CL_OSOBO"
                    sQuot = ".NAME_RUS"
                Case "CLPROF"
                    sQuot = ".NAME_KR"
                Case "sprprf"
                    sQuot = ".NAME_KR_R"
                Case "CL_INSP"
                    sQuot = ".NAME"
            End Select

            ' ZNAKZAPROS goes into the SQL as the operator and COND_1 is escaped, but "*" is not
            ' turned into "%". Example: NAME_FIELD "SPEC", element 3, cl_spec, "=" and COND_1 a'b
            ' give (SPEC3.NAMESPEC_R = 'a''b'). A set FL_NOT wraps this as (NOT(...)).
            sExpr = sExpr & CStr(IIf(adoRS.Item("FL_NOT"), "(NOT", Nothing)) & "(" & CStr(adoRS.Item("NAME_FIELD")) & CStr(iTotalElem) & sQuot & " " & CStr(adoRS.Item("ZNAKZAPROS")) & " '" & SqlText(CStr(adoRS.Item("COND_1"))) & "')" & CStr(IIf(adoRS.Item("FL_NOT"), ")", Nothing))
        End If
    End Sub

    ''' <summary>
    ''' Each call appends one LEFT OUTER JOIN to sSecJoin. The alias is NAME_FIELD &amp; iTotalElem,
    ''' so the same field used in two query rows gets two distinct aliases. The ON clause links
    ''' BASE_ALIAS.NAME_FIELD to the key column chosen below.
    ''' </summary>
    Private Sub MakeSecJoin(ByRef adoRS As OleDbDataReader, ByRef iTotalElem As Integer, ByRef sSecJoin As String)
        'выполняет построение строки джоинов для возможности последующей сортировки результатов в гриде, непостредственно по изучаемым полям
        Dim sQuot As String = Nothing

        ' CL_NAME picks the key column of the reference table. CLPROF and sprprf share COD, and so
        ' do several others.
        Select Case CStr(adoRS.Item("CL_NAME"))
            Case "clcz"
                sQuot = ".CODUOZ"
            Case "cl_spec"
                sQuot = ".CODSPEC"
            Case "clpou_type"
                sQuot = ".COD"
            Case "clkpu_type"
                sQuot = ".COD"
            Case "uchet_info"
                sQuot = ".NPP"
            Case "cl_total"
                sQuot = ".COD"
            Case "cloked"
                sQuot = ".CodOKED"
            Case "cl_sphere"
                sQuot = ".COD"
            Case "CL_OSOBO"
                sQuot = ".COD"
            Case "CLPROF", "sprprf"
                sQuot = ".COD"
            Case "PROEKT"
                sQuot = ".CODPROEKT"
            Case "CL_INSP"
                sQuot = ".CODINSP"
        End Select

        ' For cl_sphere the joined table is sprprf, not a table named cl_sphere, using the COD key
        ' chosen above. Example: base alias K, field SPH, element 2 give " LEFT OUTER JOIN sprprf
        ' SPH2 ON K.SPH = SPH2.COD)".
        Select Case CStr(adoRS.Item("CL_NAME"))
            Case "cl_sphere"
                sSecJoin = sSecJoin & " LEFT OUTER JOIN sprprf " & CStr(adoRS.Item("NAME_FIELD")) & CStr(iTotalElem) & " ON " _
                    & CStr(adoRS.Item("BASE_ALIAS")) & "." & CStr(adoRS.Item("NAME_FIELD")) & " = " & CStr(adoRS.Item("NAME_FIELD")) & CStr(iTotalElem) & sQuot & ")"
            Case Else
                sSecJoin = sSecJoin & " LEFT OUTER JOIN " & CStr(adoRS.Item("CL_NAME")) & " " & CStr(adoRS.Item("NAME_FIELD")) & CStr(iTotalElem) & " ON " _
            & CStr(adoRS.Item("BASE_ALIAS")) & "." & CStr(adoRS.Item("NAME_FIELD")) & " = " & CStr(adoRS.Item("NAME_FIELD")) & CStr(iTotalElem) & sQuot & ")"
        End Select

    End Sub

    ''' <summary>
    ''' Hides the two-bound panel and then resets the shared edit state. Any date or time bound that
    ''' fails validation is replaced with the empty mask first, so no partial input stays in txtMore
    ''' or txtLess.
    ''' </summary>
    Private Sub CloseDouble(Optional ByRef bFocusOnGrid As Boolean = True)
        'переменная bFocusOnGrid=TRUE - фокус на грид уходит, в противном случае фокус ушел для ввода данных

        SSTab1.Enabled = True
        ' The bound boxes are checked only while the panel is shown. A second call therefore skips
        ' straight to the grid refresh and the reset.
        If fmDouble.Visible = True Then
            If fgQ.TextMatrix(fgQ.Row, 7) = "D" Then
                If Utils.IsValidDate(txtMore.Text, "D") = False Then txtMore.Text = obj_Shared.EMPTY_DATEMASK
                If Utils.IsValidDate(txtLess.Text, "D") = False Then txtLess.Text = obj_Shared.EMPTY_DATEMASK
            ElseIf fgQ.TextMatrix(fgQ.Row, 7) = "T" Then
                If Utils.IsValidDate(txtMore.Text, "T") = False Then txtMore.Text = obj_Shared.EMPTY_TIMEMASK
                If Utils.IsValidDate(txtLess.Text, "T") = False Then txtLess.Text = obj_Shared.EMPTY_TIMEMASK
            End If
            fmDouble.Visible = False
        End If
        ' Running LeaveCell and then EnterCell for the same cell replays the grid's cell-change
        ' handling without moving the cursor.
        fgQ_LeaveCell(fgQ, New System.EventArgs())
        fgQ_EnterCell(fgQ, New System.EventArgs())

        ' Clearing these fields undoes what PrepareEdit set. cmdFind_Click then searches again,
        ' and CompleteEdit finds nothing pending.
        editX.bEditNotComplete = False 'снимаем фла редактирования в незаконченном режиме
        editX.sCod = vbNullString 'обнуляем значение кода срабатывания выпадающего списка
        editX.lCol = 0
        editX.lRow = 0

        ' Passing False leaves focus wherever the caller moved it for data entry.
        If bFocusOnGrid Then fgQ.Focus()
    End Sub

    ''' <summary>
    ''' Memo fields ("M") and the cl_total and uchet_info references count only NULL as empty. Every
    ''' other field also treats an empty string as empty. A set FL_NOT negates the whole test.
    ''' </summary>
    Private Sub StringEmptySign(ByRef adoRS As OleDbDataReader, ByRef sExpr As String)
        If CStr(adoRS.Item("FIELD_TYPE")) = "M" Then
            sExpr = sExpr & CStr(IIf(adoRS.Item("FL_NOT"), "(NOT", Nothing)) & "(" & CStr(adoRS.Item("base_alias")) & "." & CStr(adoRS.Item("NAME_FIELD")) & " IS NULL)" & CStr(IIf(adoRS.Item("FL_NOT"), ")", Nothing))
        Else
            Select Case Utils.NzStr(adoRS.Item("CL_NAME"))
                Case "cl_total", "uchet_info"
                    sExpr = sExpr & CStr(IIf(adoRS.Item("FL_NOT"), "(NOT", Nothing)) & "(" & CStr(adoRS.Item("base_alias")) & "." & CStr(adoRS.Item("NAME_FIELD")) & " IS NULL)" & CStr(IIf(adoRS.Item("FL_NOT"), ")", Nothing))
                Case Else
                    sExpr = sExpr & CStr(IIf(adoRS.Item("FL_NOT"), "(NOT", Nothing)) & "((" & CStr(adoRS.Item("base_alias")) & "." & CStr(adoRS.Item("NAME_FIELD")) & " IS NULL) OR (" & CStr(adoRS.Item("base_alias")) & "." & CStr(adoRS.Item("NAME_FIELD")) & " = ''))" & CStr(IIf(adoRS.Item("FL_NOT"), ")", Nothing))
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Mirror of StringEmptySign with the NOT wrapper inverted: it is added when FL_NOT is clear.
    ''' Example: FL_NOT False and text field X.F give (NOT((X.F IS NULL) OR (X.F = ''))). A set
    ''' FL_NOT yields the plain empty test.
    ''' </summary>
    Private Sub StringNotEmptySign(ByRef adoRS As OleDbDataReader, ByRef sExpr As String)
        If CStr(adoRS.Item("FIELD_TYPE")) = "M" Then
            sExpr = sExpr & CStr(IIf(Not CBool(adoRS.Item("FL_NOT")), "(NOT", Nothing)) & "(" & CStr(adoRS.Item("base_alias")) & "." & CStr(adoRS.Item("NAME_FIELD")) & " IS NULL)" & CStr(IIf(Not CBool(adoRS.Item("FL_NOT")), ")", Nothing))
        Else
            Select Case Utils.NzStr((adoRS.Item("CL_NAME")))
                Case "cl_total", "uchet_info"
                    sExpr = sExpr & CStr(IIf(Not CBool(adoRS.Item("FL_NOT")), "(NOT", Nothing)) & "(" & CStr(adoRS.Item("base_alias")) & "." & CStr(adoRS.Item("NAME_FIELD")) & " IS NULL)" & CStr(IIf(Not CBool(adoRS.Item("FL_NOT")), ")", Nothing))
                Case Else
                    sExpr = sExpr & CStr(IIf(Not CBool(adoRS.Item("FL_NOT")), "(NOT", Nothing)) & "((" & CStr(adoRS.Item("base_alias")) & "." & CStr(adoRS.Item("NAME_FIELD")) & " IS NULL) OR (" & CStr(adoRS.Item("base_alias")) & "." & CStr(adoRS.Item("NAME_FIELD")) & " = ''))" & CStr(IIf(Not CBool(adoRS.Item("FL_NOT")), ")", Nothing))
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Tests only IS NULL, the same as the memo branch of StringEmptySign.
    ''' </summary>
    Private Sub SimpleEmptySign(ByRef adoRS As OleDbDataReader, ByRef sExpr As String)
        sExpr = sExpr & CStr(IIf(adoRS.Item("FL_NOT"), "(NOT", Nothing)) & "(" & CStr(adoRS.Item("base_alias")) & "." & CStr(adoRS.Item("NAME_FIELD")) & " IS NULL)" & CStr(IIf(adoRS.Item("FL_NOT"), ")", Nothing))
    End Sub

    ''' <summary>
    ''' The NOT wrapper appears when FL_NOT is clear, as in StringNotEmptySign.
    ''' </summary>
    Private Sub SimpleNotEmptySign(ByRef adoRS As OleDbDataReader, ByRef sExpr As String)
        sExpr = sExpr & CStr(IIf(Not CBool(adoRS.Item("FL_NOT")), "(NOT", Nothing)) & "(" & CStr(adoRS.Item("base_alias")) & "." & CStr(adoRS.Item("NAME_FIELD")) & " IS NULL)" & CStr(IIf(Not CBool(adoRS.Item("FL_NOT")), ")", Nothing))
    End Sub

    ''' <summary>
    ''' Nothing is returned unchanged. Otherwise backslashes and then single quotes are doubled so
    ''' the value cannot close its literal. Example: a'b\c becomes a''b\\c.
    ''' </summary>
    Private Shared Function SqlText(ByVal sValue As String) As String
        If sValue Is Nothing Then Return sValue
        Return sValue.Replace("\", "\\").Replace("'", "''")
    End Function

    ''' <summary>
    ''' A value that parses as an invariant-culture float is written bare, with spaces trimmed.
    ''' Anything else becomes a quoted, escaped string. Examples: " 12.5 " gives 12.5, "1,5" gives
    ''' '1,5', and Nothing gives ''.
    ''' </summary>
    Private Shared Function SqlNumber(ByVal sValue As String) As String
        Dim dValue As Double
        If sValue IsNot Nothing AndAlso Double.TryParse(sValue, NumberStyles.Float, CultureInfo.InvariantCulture, dValue) Then
            Return sValue.Trim()
        End If
        Return "'" & SqlText(sValue) & "'"
    End Function

    ''' <summary>
    ''' COND_1 is compared literally with the ZNAKZAPROS operator, and "*" is not treated as a
    ''' wildcard.
    ''' </summary>
    Private Sub StringSimple(ByRef adoRS As OleDbDataReader, ByRef sExpr As String)
        sExpr = sExpr & CStr(IIf(adoRS.Item("FL_NOT"), "(NOT", Nothing)) & "(" & CStr(adoRS.Item("base_alias")) & "." & CStr(adoRS.Item("NAME_FIELD")) & " " & CStr(adoRS.Item("ZNAKZAPROS")) & " '" & SqlText(CStr(adoRS.Item("COND_1"))) & "')" & CStr(IIf(adoRS.Item("FL_NOT"), ")", Nothing))
    End Sub

    ''' <summary>
    ''' SqlNumber decides whether COND_1 goes in bare or as a quoted string.
    ''' </summary>
    Private Sub NumericSimple(ByRef adoRS As OleDbDataReader, ByRef sExpr As String)
        sExpr = sExpr & CStr(IIf(adoRS.Item("FL_NOT"), "(NOT", Nothing)) & "(" & CStr(adoRS.Item("base_alias")) & "." & CStr(adoRS.Item("NAME_FIELD")) & " " & CStr(adoRS.Item("ZNAKZAPROS")) & " " & SqlNumber(CStr(adoRS.Item("COND_1"))) & ")" & CStr(IIf(adoRS.Item("FL_NOT"), ")", Nothing))
    End Sub

    ''' <summary>
    ''' A NULL date is replaced by ZeroDate through STR_TO_DATE, so such rows are compared rather
    ''' than dropped. DATE() drops the time, so "=" matches any moment of that day. COND_1 is parsed
    ''' with the same format expression.
    ''' </summary>
    Private Sub DateSimple(ByRef adoRS As OleDbDataReader, ByRef sExpr As String)
        sExpr = sExpr & CStr(IIf(adoRS.Item("FL_NOT"), "(NOT", Nothing)) & "(CASE WHEN " & CStr(adoRS.Item("BASE_ALIAS")) & "." & CStr(adoRS.Item("NAME_FIELD")) & " IS NULL THEN STR_TO_DATE(" & Utils.ZeroDate & ", " & Utils.dmYDateFormat & ") ELSE DATE(" & CStr(adoRS.Item("BASE_ALIAS")) & "." & CStr(adoRS.Item("NAME_FIELD")) & ") END " _
                & CStr(adoRS.Item("ZNAKZAPROS")) & " STR_TO_DATE('" & SqlText(CStr(adoRS.Item("COND_1"))) & "', " & Utils.dmYDateFormat & "))" & CStr(IIf(adoRS.Item("FL_NOT"), ")", Nothing))
    End Sub

    ''' <summary>
    ''' The column is turned into "%H:%i" text and compared as text. Ordering is therefore correct
    ''' only when COND_1 is zero-padded the same way.
    ''' </summary>
    Private Sub TimeSimple(ByRef adoRS As OleDbDataReader, ByRef sExpr As String)
        sExpr = sExpr & CStr(IIf(adoRS.Item("FL_NOT"), "(NOT", Nothing)) & "(DATE_FORMAT(" & CStr(adoRS.Item("BASE_ALIAS")) & "." & CStr(adoRS.Item("NAME_FIELD")) & ", '%H:%i') " & CStr(adoRS.Item("ZNAKZAPROS")) & " '" & SqlText(CStr(adoRS.Item("COND_1"))) & "')" & CStr(IIf(adoRS.Item("FL_NOT"), ")", Nothing))
    End Sub

    ''' <summary>
    ''' NULL is treated as 0. COND_1 equal to YES_VAL becomes 1, and any other value, including
    ''' empty, becomes 0. So "=" with a non-YES value also matches rows with no value.
    ''' </summary>
    Private Sub LogicalSimple(ByRef adoRS As OleDbDataReader, ByRef sExpr As String)
        sExpr = sExpr & CStr(IIf(adoRS.Item("FL_NOT"), "(NOT", Nothing)) & "(IFNULL(" & CStr(adoRS.Item("base_alias")) & "." & CStr(adoRS.Item("NAME_FIELD")) & ",0) " & CStr(adoRS.Item("ZNAKZAPROS")) & " " _
            & CStr(IIf(CStr(adoRS.Item("COND_1")) = YES_VAL, "1", "0")) & ")" & CStr(IIf(adoRS.Item("FL_NOT"), ")", Nothing))
    End Sub

    ''' <summary>
    ''' Builds an INSERT but does not run it. The INSERT copies into m_sTempTab those SEC_TMP rows
    ''' whose sCodField1 matches a row of sTable. Rows whose key is already in m_sTempTab are
    ''' skipped by NOT EXISTS, so a repeated run adds no duplicates for that key.
    ''' </summary>
    Private Function ContinueFind1(ByRef sTable As String, ByRef sCodField1 As String) As String
        Dim sSqlStr As String

        sSqlStr = "INSERT INTO " & m_sTempTab & " SELECT " & SEC_TMP & ".* FROM " & SEC_TMP _
            & " INNER JOIN " & sTable & " ON " & SEC_TMP & "." & sCodField1 & " = " & sTable & "." & sCodField1 _
            & " WHERE (NOT EXISTS (SELECT * FROM " & m_sTempTab & " WHERE " & m_sTempTab & "." & sCodField1 & " = " & SEC_TMP & "." & sCodField1 & " ))"

        ' The caller executes the returned statement.
        ContinueFind1 = sSqlStr
    End Function

End Class
