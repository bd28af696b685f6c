' Turns one search-condition row of an OleDbDataReader into a SQL predicate and appends it to the
' caller's sExpr string. StringEqualSign handles "=" and "<>" on text, switching to LIKE when the
' value holds pattern characters, and passes coded fields to CodOnly. BetweenSign handles range
' conditions. SqlText and SqlNumber prepare values before they are concatenated into the SQL. The
' reader must already be on the row, and no AND or OR is added between fragments, so the caller
' has to supply any joining text around each call.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Office
Imports Microsoft.Office.Interop

Partial Public Class frmSearch
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Doubles backslashes and single quotes so the value can sit inside a quoted string literal.
    ''' Backslashes are doubled first, so the quotes added by the second Replace are not affected.
    ''' </summary>
    Private Function SqlText(ByVal value As Object) As String
        Return Convert.ToString(value).Replace("\", "\\").Replace("'", "''")
    End Function

    ''' <summary>
    ''' Parsing and reprinting in the invariant culture makes the value a bare SQL number: " 1.50 "
    ''' gives 1.50 and "1e3" gives 1000. Text that is not a number, such as "1,000" or "abc", makes
    ''' Decimal.Parse throw instead of reaching the SQL.
    ''' </summary>
    Private Function SqlNumber(ByVal value As Object) As String
        Dim n As Decimal = Decimal.Parse(Convert.ToString(value).Trim(), System.Globalization.NumberStyles.Float, System.Globalization.CultureInfo.InvariantCulture)
        Return n.ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' The lookup branch matches against a joined classifier table named by NAME_FIELD plus
    ''' iTotalElem. The other branch matches against the base table column directly.
    ''' </summary>
    Private Sub StringEqualSign(ByRef adoRS As OleDb.OleDbDataReader, ByRef iTotalElem As Integer, ByRef sExpr As String, ByRef sSecJoin As String)
        Dim bNot As Boolean
        Dim sField As String = Nothing
        Dim sCondition As String
        Dim sCl_name As String
        ' The joined branch is taken only when CL_NAME is present and names a table other than the
        ' base alias.
        If Not IsDBNull(adoRS("CL_NAME")) AndAlso adoRS("CL_NAME").ToString <> adoRS("BASE_ALIAS").ToString Then
            ' A NULL FL_COD counts as False here.
            If VB.IIf(IsDBNull(adoRS("FL_COD")), False, adoRS("FL_COD")) Then
                CodOnly(adoRS, sExpr, True)
            Else
                MakeSecJoin(adoRS, iTotalElem, sSecJoin)
                sCondition = SqlText(adoRS("COND_1"))
                ' The user's "*" wildcard becomes SQL "%", so "Ab*" is tested as LIKE 'Ab%'.
                sCondition = VB.Replace(sCondition, "*", "%")
                sCl_name = adoRS("CL_NAME")
                ' Picks the display-name column of the joined classifier. If CL_NAME matches none
                ' of these cases, sField stays Nothing and adds no text to the column reference.
                Select Case sCl_name
                    Case "clcz"
                        sField = ".NAME_KR_R"
                    Case "uchet_info"
                        sField = ".namekr"
                    Case "cl_spec"
                        sField = ".NAMESPEC_R"
                    Case "clpou_type"
                        sField = ".NAME_RUS"
                    Case "clkpu_type"
                        sField = ".NAME_RUS"
                    Case "cloked"
                        sField = ".name_oked"
                    Case "cl_sphere"
                        sField = ".NAME_KR_R"
                    Case "PROEKT"
                        sField = ".NAME_PROEKT"
                    Case "cl_total"
                        sField = ".NAME_RUS"
                    Case "CL_OSOBO"
                        sField = ".NAME_RUS"
                    Case "CLPROF"
                        sField = ".NAME_KR"
                    Case "sprprf"
                        sField = ".NAME_KR_R"
                    Case "CL_INSP"
                        sField = ".NAME"
                End Select
                ' "<>" flips the meaning of FL_NOT, so bNot is set for FL_NOT with "=" or for no
                ' FL_NOT with "<>". Any other operator leaves bNot False, and the SQL below always
                ' uses "=" or LIKE.
                bNot = (CBool(adoRS("FL_NOT")) And CStr(adoRS("ZNAKZAPROS")) = "=") Or (Not CBool(adoRS("FL_NOT")) And CStr(adoRS("ZNAKZAPROS")) = "<>")
                ' A "%" or "_" the user typed is also treated as a wildcard, because no escape is
                ' added for it.
                If InStr(1, sCondition, "%") > 0 Or InStr(1, sCondition, "_") > 0 Or InStr(1, sCondition, "[") > 0 Or InStr(1, sCondition, "^") > 0 Then
                    ' With NAME_FIELD "cz", iTotalElem 3, CL_NAME "clcz", COND_1 "Ab*" and
                    ' ZNAKZAPROS "<>", this appends (NOT(IFNULL(cz3.NAME_KR_R,'') LIKE  'Ab%')).
                    ' IFNULL makes NULL rows behave as an empty string.
                    sExpr = sExpr & VB.IIf(bNot, "(NOT", vbNullString) & "(IFNULL(" & adoRS("NAME_FIELD") & iTotalElem & sField & _
                                             ",'') LIKE  '" & sCondition & "')" & VB.IIf(bNot, ")", vbNullString)
                Else
                    sExpr = sExpr & VB.IIf(bNot, "(NOT", vbNullString) & "(IFNULL(" & adoRS("NAME_FIELD") & iTotalElem & sField & _
                                             ",'') = '" & sCondition & "')" & VB.IIf(bNot, ")", vbNullString)
                End If
            End If
        Else
            ' The column here is qualified by base_alias, and the literal gets an N prefix.
            sCondition = SqlText(adoRS("COND_1"))
            sCondition = VB.Replace(sCondition, "*", "%")
            If InStr(1, sCondition, "%") > 0 Or InStr(1, sCondition, "_") > 0 Or InStr(1, sCondition, "[") > 0 Or InStr(1, sCondition, "^") > 0 Then
                bNot = (CBool(adoRS("FL_NOT")) And CStr(adoRS("ZNAKZAPROS")) = "=") Or (Not CBool(adoRS("FL_NOT")) And CStr(adoRS("ZNAKZAPROS")) = "<>")
                sExpr = sExpr & VB.IIf(bNot, "(NOT", vbNullString) & "(IFNULL(" & adoRS("base_alias") & "." & adoRS("NAME_FIELD") & _
                                                ",'') LIKE  N'" & sCondition & "')" & VB.IIf(bNot, ")", vbNullString)
            Else
                ' ZNAKZAPROS is written into the SQL as the operator, so only FL_NOT negates
                ' it. COND_1 is escaped again from the raw value here, so "*" stays a literal
                ' character.
                bNot = CBool(adoRS("FL_NOT"))
                sExpr = sExpr & VB.IIf(bNot, "(NOT", vbNullString) & "(IFNULL(" & adoRS("base_alias") & "." & adoRS("NAME_FIELD") & ",'') " & _
                                     adoRS("ZNAKZAPROS") & " N'" & SqlText(adoRS("COND_1")) & "')" & VB.IIf(bNot, ")", vbNullString)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Builds the predicate from the base table's own code column. Unlike StringEqualSign, it uses
    ''' no IFNULL, so a NULL column fails the comparison and also fails under NOT.
    ''' </summary>
    Private Sub CodOnly(ByRef adoRS As OleDb.OleDbDataReader, ByRef sExpr As String, ByRef bEqualSign As Boolean)
        Dim bNot As Boolean
        Dim sCondition As String
        sCondition = SqlText(adoRS("COND_1"))
        sCondition = VB.Replace(sCondition, "*", "%")
        ' LIKE is used only when the caller passes bEqualSign and the value holds a pattern
        ' character. Otherwise ZNAKZAPROS is the operator. LIKE has no "<>", so "<>" goes into
        ' the NOT wrapper together with FL_NOT, as in StringEqualSign.
        If bEqualSign And (InStr(1, sCondition, "%") > 0 Or InStr(1, sCondition, "_") > 0 Or InStr(1, sCondition, "[") > 0 Or InStr(1, sCondition, "^") > 0) Then
            ' Same negation rule as in StringEqualSign: "<>" inverts FL_NOT, because LIKE itself
            ' has no negated form here.
            bNot = (CBool(adoRS("FL_NOT")) And CStr(adoRS("ZNAKZAPROS")) = "=") Or (Not CBool(adoRS("FL_NOT")) And CStr(adoRS("ZNAKZAPROS")) = "<>")
            If InStr(1, "clcz-sprprf-kartpou-CL_SPEC", adoRS("CL_NAME")) Then
                sExpr = sExpr & VB.IIf(bNot, "(NOT", vbNullString) & "(" & adoRS("base_alias") & "." & adoRS("NAME_FIELD") & _
                                                 "  LIKE  '" & sCondition & "')" & VB.IIf(bNot, ")", vbNullString)
            Else
                sExpr = sExpr & VB.IIf(bNot, "(NOT", vbNullString) & "(" & adoRS("base_alias") & "." & adoRS("NAME_FIELD") & _
                                                 "  LIKE  '" & sCondition & "')" & VB.IIf(bNot, ")", vbNullString)
            End If
        Else
            If InStr(1, "clcz-sprprf-kartpou-CL_SPEC", adoRS("CL_NAME")) Then
                ' FL_NOT alone decides the NOT wrapper, and ZNAKZAPROS is written as the operator.
                sExpr = sExpr & VB.IIf(adoRS("FL_NOT"), "(NOT", vbNullString) & "(" & adoRS("base_alias") & "." & adoRS("NAME_FIELD") & _
                " " & adoRS("ZNAKZAPROS") & " '" & SqlText(adoRS("COND_1")) & "')" & VB.IIf(adoRS("FL_NOT"), ")", vbNullString)
            Else
                sExpr = sExpr & VB.IIf(adoRS("FL_NOT"), "(NOT", vbNullString) & "(" & adoRS("base_alias") & "." & adoRS("NAME_FIELD") & _
                             " " & adoRS("ZNAKZAPROS") & " '" & SqlText(adoRS("COND_1")) & "')" & VB.IIf(adoRS("FL_NOT"), ")", vbNullString)
            End If
        End If


    End Sub

    ''' <summary>
    ''' Bounds come from COND_1 (lower) and COND_2 (upper), and the ZNAKZAPROS brackets choose
    ''' whether each bound is inclusive. iTotalElem and sSecJoin are not read here.
    ''' </summary>
    Private Sub BetweenSign(ByRef adoRS As OleDb.OleDbDataReader, ByRef iTotalElem As Integer, ByRef sExpr As String, ByRef sSecJoin As String)
        Dim sZnaok As String = Nothing
        Dim sZnachkon As String = Nothing
        Dim sCond_1 As String
        ' "[" or "]" includes its bound and "(" or ")" excludes it, so "[)" gives >= COND_1 AND <
        ' COND_2. Any other value leaves both operators Nothing, so no operator text is written.
        If adoRS("ZNAKZAPROS") = "[]" Then
            sZnaok = ">="
            sZnachkon = "<="
        ElseIf adoRS("ZNAKZAPROS") = "[)" Then
            sZnaok = ">="
            sZnachkon = "<"
        ElseIf adoRS("ZNAKZAPROS") = "(]" Then
            sZnaok = ">"
            sZnachkon = "<="
        ElseIf adoRS("ZNAKZAPROS") = "()" Then
            sZnaok = ">"
            sZnachkon = "<"
        End If
        ' For classifier fields, only FIELD_TYPE "C" is handled. Any other type adds nothing to
        ' sExpr.
        If Not IsDBNull(adoRS("CL_NAME")) Then
            sCond_1 = CStr(adoRS("FIELD_TYPE"))
            Select Case sCond_1
                Case "C"
                    If InStr(1, "clcz-sprprf-CL_SPEC-CLPOU_TYPE", adoRS("CL_NAME")) Then
                        sExpr = sExpr & VB.IIf(adoRS("FL_NOT"), "(NOT", vbNullString) & "(" & adoRS("base_alias") & "." & adoRS("NAME_FIELD") & _
                                           " " & sZnaok & " '" & SqlText(adoRS("COND_1")) & "' AND " & adoRS("base_alias") & "." & adoRS("NAME_FIELD") & _
                                           " " & sZnachkon & " '" & SqlText(adoRS("COND_2")) & "' )" & _
                                           VB.IIf(adoRS("FL_NOT"), ")", vbNullString)
                    Else
                        sExpr = sExpr & VB.IIf(adoRS("FL_NOT"), "(NOT", vbNullString) & "(" & adoRS("base_alias") & "." & adoRS("NAME_FIELD") & _
                                           " " & sZnaok & " '" & SqlText(adoRS("COND_1")) & "' AND " & adoRS("base_alias") & "." & adoRS("NAME_FIELD") & _
                                           " " & sZnachkon & " '" & SqlText(adoRS("COND_2")) & "' )" & _
                                           VB.IIf(adoRS("FL_NOT"), ")", vbNullString)
                    End If
            End Select
        Else
            sCond_1 = CStr(adoRS("FIELD_TYPE"))
            Select Case sCond_1
                Case "C"
                    sExpr = sExpr & VB.IIf(adoRS("FL_NOT"), "(NOT", vbNullString) & "(" & adoRS("base_alias") & "." & adoRS("NAME_FIELD") & _
                                               " " & sZnaok & " '" & SqlText(adoRS("COND_1")) & "' AND " & adoRS("base_alias") & "." & adoRS("NAME_FIELD") & _
                                               " " & sZnachkon & " '" & SqlText(adoRS("COND_2")) & "' )" & _
                                               VB.IIf(adoRS("FL_NOT"), ")", vbNullString)

                ' Numeric bounds go in unquoted through SqlNumber. With FL_NOT, "[]", 1 and 5 this
                ' gives (NOT(t.f >= 1 AND t.f <= 5 )).
                Case "N", "$"

                    sExpr = sExpr & VB.IIf(adoRS("FL_NOT"), "(NOT", vbNullString) & "(" & adoRS("base_alias") & "." & adoRS("NAME_FIELD") & _
                                               " " & sZnaok & " " & SqlNumber(adoRS("COND_1")) & " AND " & adoRS("base_alias") & "." & adoRS("NAME_FIELD") & _
                                               " " & sZnachkon & " " & SqlNumber(adoRS("COND_2")) & " )" & _
                                               VB.IIf(adoRS("FL_NOT"), ")", vbNullString)
                Case "D"

                    ' NULL dates are replaced by the ZeroDate() value, so they take part in the
                    ' comparison instead of dropping out. DATE() removes the time, so a timestamp
                    ' late on the upper-bound day still passes "<=". Both bounds are parsed with
                    ' the same dmYDateFormat() pattern as the zero date.
                    sExpr = sExpr & VB.IIf(adoRS("FL_NOT"), "(NOT", vbNullString) & "(CASE WHEN " & adoRS("BASE_ALIAS") & "." & adoRS("NAME_FIELD") & _
                                               " IS NULL THEN STR_TO_DATE(" & ZeroDate() & ", " & dmYDateFormat() & ")" & _
                                               " ELSE DATE(" & adoRS("BASE_ALIAS") & "." & adoRS("NAME_FIELD") & ")" & _
                                               " END " & sZnaok & " STR_TO_DATE('" & SqlText(adoRS("COND_1")) & "', " & dmYDateFormat() & ")" & _
                                               " AND CASE WHEN " & adoRS("BASE_ALIAS") & "." & adoRS("NAME_FIELD") & _
                                               " IS NULL THEN STR_TO_DATE(" & ZeroDate() & ", " & dmYDateFormat() & ")" & _
                                               " ELSE DATE(" & adoRS("BASE_ALIAS") & "." & adoRS("NAME_FIELD") & ")" & _
                                               " END " & sZnachkon & " STR_TO_DATE('" & SqlText(adoRS("COND_2")) & "', " & dmYDateFormat() & "))" & _
                                               VB.IIf(adoRS("FL_NOT"), ")", vbNullString)
                ' DATE_FORMAT gives the time as HH:mm text. It is compared as text, so both bounds
                ' must be zero-padded, as in 08:30.
                Case "T"
                    ' Seconds are dropped before comparing, so 08:30:59 compares as '08:30' and is
                    ' excluded by "[)" with bounds '08:00' and '08:30'. A NULL column gives NULL
                    ' and never matches, with or without NOT.
                    sExpr = sExpr & VB.IIf(adoRS("FL_NOT"), "(NOT", vbNullString) & "(DATE_FORMAT(" & adoRS("BASE_ALIAS") & "." & adoRS("NAME_FIELD") & _
                                         ", '%H:%i') " & sZnaok & " '" & SqlText(adoRS("COND_1")) & "' AND DATE_FORMAT(" & adoRS("BASE_ALIAS") & "." & adoRS("NAME_FIELD") & _
                                         ", '%H:%i') " & sZnachkon & " '" & SqlText(adoRS("COND_2")) & "')" & _
                                         VB.IIf(adoRS("FL_NOT"), ")", vbNullString)
            End Select
        End If
    End Sub
End Class
