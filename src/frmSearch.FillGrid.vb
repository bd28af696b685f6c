' The form loads the user's saved search conditions for the current group from ZAPRDATA into the
' grid fgQ, creating a default set when none exist, and writes sign and NOT changes back one grid
' row at a time. FillGrid fills the shared dataset adoPrimaryRS, keyed by COD (base alias plus
' field name) and NPPZAPR. txtMore_KeyDown later finds the current row's record there using grid
' columns 8 and 9. FillGrid also sets the counters lNotCounter and lRelCounter, and SpecialSign
' keeps lNotCounter and the widths of columns 3 and 4 in step with the grid. The edit frames,
' cmdTempCombo and fmRel are placed over grid cells by converting positions between pixels and
' twips.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Partial Public Class frmSearch
	Inherits System.Windows.Forms.Form
	
	Private Sub txtMore_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtMore.KeyDown
		
		Dim KeyCode As Short = eventArgs.KeyCode
		' Modifier flags sit in the high word of KeyData, so dividing by &H10000 gives the
		' VB6-style shift mask; for example Alt+Down is &H40028, which gives 4.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim adoCurrRecord As DataRow
		
		Dim sDate As String
		
		Select Case KeyCode
			' Keypad Decimal plus key codes 188 and 190 (comma and period) act on the value only
			' when the field has decimal places.
			Case System.Windows.Forms.Keys.Decimal, 188, 190
				' The lookup uses the two-column primary key set in FillGrid: the base alias and
				' field name from grid columns 8 and 9 joined, with NPPZAPR fixed at 1.
				If adoPrimaryRS.Tables(0).Rows.Count > 0 Then
					' ищем запись с такими ключами в ADO
					adoCurrRecord = adoPrimaryRS.Tables(0).Rows.Find(New Object() { _
																	  fgQ.TextMatrix(fgQ.Row, 8) & fgQ.TextMatrix(fgQ.Row, 9), 1})
					
					If adoCurrRecord Is Nothing Then
						MsgBox("Неожиданная ошибка.Сохраните заново список полей.")
					Else
						' A null FIELD_DEC counts as zero decimals, so the box is left unchanged.
						If CInt(IIf(IsDBNull(adoCurrRecord("FIELD_DEC")), 0, adoCurrRecord("FIELD_DEC"))) > 0 Then
							MaskEdBoxToDot(txtMore)
						End If
					End If
				End If
				
			Case System.Windows.Forms.Keys.Escape
				CloseDouble(True)
			Case System.Windows.Forms.Keys.Down 'При необходимости открыть формочку со всякими годами, месяцами и прочее... только по Alt+DownArrow
				' Plain Down does nothing here; only Alt+Down opens the helper list.
				If (Shift And VB6_ShiftConstants.AltMask) > 0 Then
					cmdTempCombo_Click(cmdTempCombo, New System.EventArgs())
				End If
			Case System.Windows.Forms.Keys.Enter
				sDate = txtMore.Text
				
				' Column 7 holds FIELD_TYPE. Only "D" and "T" values are validated, and any other
				' type is accepted as typed.
				If fgQ.TextMatrix(fgQ.Row, 7) = "D" Then
					If Not IsValidDate(sDate, "D") Then
						MsgBox("Ошибочная дата !")
						txtMore.Focus()
						Exit Sub
					End If
				ElseIf fgQ.TextMatrix(fgQ.Row, 7) = "T" Then 
					If Not IsValidDate(sDate, "T") Then
						MsgBox("Ошибочное время !")
						txtMore.Focus()
						Exit Sub
					Else
						' A time is cut to hours and minutes, so "12:30:45" becomes "12:30".
						sDate = Mid(sDate, 1, 5)
					End If
				End If
				
				txtMore.Text = sDate
				txtLess.Focus()
				
		End Select
	End Sub
	
	''' <summary>
	''' The button is placed against the right edge of txtX inside fmDouble, with width
	''' m_lWidthHScroll and the box's height. It is shown only when the current row has a classifier
	''' name in COL_CLASS, and it is not hidden otherwise.
	''' </summary>
	Private Sub MoveButton(ByRef txtX As System.Windows.Forms.MaskedTextBox)
		
		If Not IsEmptyString(fgQ.TextMatrix(fgQ.Row, COL_CLASS)) Then
			cmdTempCombo.SetBounds(TwipsToPixelsX(PixelsToTwipsX(fmDouble.Left) + PixelsToTwipsX(txtX.Left) + PixelsToTwipsX(txtX.Width) - m_lWidthHScroll - 8), TwipsToPixelsY(PixelsToTwipsY(fmDouble.Top) + PixelsToTwipsY(txtX.Top)), TwipsToPixelsX(m_lWidthHScroll), TwipsToPixelsY(PixelsToTwipsY(txtX.Height)))
			cmdTempCombo.Visible = True
		End If
		
	End Sub
	
	''' <summary>
	''' Tells which box the button belongs to by comparing its Top in twips with txtMore's position
	''' inside fmDouble, the same sum MoveButton uses. Any other Top is treated as txtLess.
	''' </summary>
	Private Sub InputInFrame(ByRef sStr As String)
		
		'txtMore илиtxtLess - видимая
		If PixelsToTwipsY(cmdTempCombo.Top) = PixelsToTwipsY(fmDouble.Top) + PixelsToTwipsY(txtMore.Top) Then
			txtMore.Text = sStr
			ListViewHide(txtMore, True)
		Else
			txtLess.Text = sStr
			ListViewHide(txtLess, True)
		End If
		
	End Sub
	
	''' <summary>
	''' m_bInitInProgram stays True while the option buttons are set from code. The method returns
	''' with SSTab1 still disabled.
	''' </summary>
	Private Sub SelectRelation()
		
		m_bInitInProgram = True
		
		' The frame covers the three columns from COL_CLASS - 8 to COL_CLASS - 6, offset 8 twips
		' up and left. Its height is kept because BoundsSpecified omits Height.
		fmRel.SetBounds(CInt(TwipsToPixelsX(PixelsToTwipsX(fgQ.Left) + fgQ.CellLeft - 8)), CInt(TwipsToPixelsY(PixelsToTwipsY(fgQ.Top) + fgQ.CellTop - 8)), CInt(TwipsToPixelsX(fgQ.ColWidth(COL_CLASS - 8) + fgQ.ColWidth(COL_CLASS - 7) + fgQ.ColWidth(COL_CLASS - 6))), 0, System.Windows.Forms.BoundsSpecified.X Or System.Windows.Forms.BoundsSpecified.Y Or System.Windows.Forms.BoundsSpecified.Width)
		
		fmRel.Visible = True
		If fgQ.TextMatrix(fgQ.Row, COL_CLASS - 8) = OR_SIGN Then ' ИЛИ
			optOr.Checked = True
			optOr.Focus()
		Else ' И
			optAnd.Checked = True
			optAnd.Focus()
		End If
		
		Me.SSTab1.Enabled = False
		m_bInitInProgram = False
	End Sub
	
	''' <summary>
	''' A Nothing value is sent as an empty string. OleDb parameters bind by position, so callers
	''' must pass them in the order of the "?" marks.
	''' </summary>
	Private Function TextParam(ByVal sName As String, ByVal sValue As String) As OleDbParameter
		Dim oParam As New OleDbParameter(sName, OleDbType.VarWChar)
		oParam.Value = If(sValue, String.Empty)
		Return oParam
	End Function
	
	''' <summary>
	''' Rebuilds the grid from ZAPRDATA for m_sUser and m_sGroupName, then resets the NOT and
	''' relation counters and adjusts the visible columns.
	''' </summary>
	Private Sub FillGrid()
		
		Dim adoRelData As DataSet
		Dim sSQL As String
		Dim sCodParam As String
		Dim V As Boolean
		
		Dim lTotalRel As Integer
		
		Dim adoRelCurrentRecord As DataRow
		Dim adoCurrentRecord As DataRow
		
		Dim lLine As Integer
		
		V = False
		adoRelData = Nothing
		lRelCounter = 0
		lNotCounter = 0
		
		' Строка запроса
		sSQL = "SELECT ZAPRDATA.*, DB_FIELD.NAME_POLN, DB_FIELD.DBLINK_COD," & _
		"DB_FIELD.FIELD_TYPE, DB_FIELD.CL_NAME, DB_FIELD.CL_PREFIX, DB_FIELD.MASK_LEN," & _
		"DB_FIELD.FIELD_DEC, DB_FIELD.DBLINK_COD + DB_FIELD.NAME_FIELD AS COD, DB_LIST.RUS_KR, DB_LINK.ORDERNUM" & _
		" FROM ((ZAPRDATA INNER JOIN DB_FIELD ON ZAPRDATA.BASE_ALIAS = DB_FIELD.DBLINK_COD AND ZAPRDATA.NAME_FIELD = DB_FIELD.NAME_FIELD) INNER JOIN DB_LIST ON ZAPRDATA.BASE_ALIAS = DB_LIST.BASE_ALIAS) INNER JOIN DB_LINK ON ZAPRDATA.BASE_ALIAS = DB_LINK.LINK_BASE WHERE (ZAPRDATA.CODINSP = ?) AND (ZAPRDATA.NUMZAP = 1) AND (ZAPRDATA.COD_GROUP = ?) AND (DB_LINK.COD_GROUP = ?) "
		
		' закрываем набор ADO, если был отркыт
		CloseRS(adoPrimaryRS)
		
		' Делаем выборку из БД Авторизации
		adoPrimaryRS = OleDbHelper.ExecuteDataset(obj_Shared.ConnectionString, CommandType.Text, sSQL, TextParam("CODINSP", m_sUser), TextParam("COD_GROUP", m_sGroupName), TextParam("LINK_GROUP", m_sGroupName))
		
		adoPrimaryRS.Tables(0).PrimaryKey = New DataColumn() {adoPrimaryRS.Tables(0).Columns.Item("COD"), adoPrimaryRS.Tables(0).Columns.Item("NPPZAPR")}
		' Если нет - новый
		If adoPrimaryRS.Tables(0).Rows.Count <= 0 Then
			' With no saved rows, one row is seeded for each searchable field (MAY_POISK <> 0) of
			' the group's linked bases, with sign "=", NPPZAPR 1 and no conditions. The query is
			' then run again.
			sCodParam = "INSERT INTO ZAPRDATA SELECT ? AS codinsp, ? AS cod_group, 1 AS numzap, 1 AS nppzapr, '=' AS znakzapros, NULL AS cond_1, NULL AS cond_2, NULL AS cond_G, 0 AS rel_type, DB_FIELD.DBLINK_COD AS BASE_ALIAS, 0 AS fl_not, DB_FIELD.NAME_FIELD, 0 AS fl_cod FROM DB_FIELD INNER JOIN DB_LINK ON DB_FIELD.DBLINK_COD = DB_LINK.LINK_BASE WHERE (DB_FIELD.MAY_POISK <> 0) AND (DB_LINK.COD_GROUP = ?) "
			OleDbHelper.ExecuteNonQuery(obj_Shared.ConnectionString, CommandType.Text, sCodParam, TextParam("CODINSP", m_sUser), TextParam("COD_GROUP", m_sGroupName), TextParam("LINK_GROUP", m_sGroupName))
			
			' закрываем набор ADO, если был отркыт
			CloseRS(adoPrimaryRS)
			
			adoPrimaryRS = OleDbHelper.ExecuteDataset(obj_Shared.ConnectionString, CommandType.Text, sSQL, TextParam("CODINSP", m_sUser), TextParam("COD_GROUP", m_sGroupName), TextParam("LINK_GROUP", m_sGroupName))
			
			adoPrimaryRS.Tables(0).PrimaryKey = New DataColumn() {adoPrimaryRS.Tables(0).Columns.Item("COD"), adoPrimaryRS.Tables(0).Columns.Item("NPPZAPR")}
		Else
			
			' Ишем повторяющиеся поля (больше одного полля с таким именем и базой)
			sCodParam = "SELECT ZAPRDATA.BASE_ALIAS + ZAPRDATA.NAME_FIELD AS DUBLICATE, COUNT(*) AS TOTAL_LINE " & "FROM ZAPRDATA WHERE (COD_GROUP = ?) AND (NUMZAP = 1) AND (CODINSP = ?) GROUP BY ZAPRDATA.BASE_ALIAS + ZAPRDATA.NAME_FIELD HAVING COUNT(*) > 1 "
			
			CloseRS(adoRelData)
			
			adoRelData = OleDbHelper.ExecuteDataset(obj_Shared.ConnectionString, CommandType.Text, sCodParam, TextParam("COD_GROUP", m_sGroupName), TextParam("CODINSP", m_sUser))
			adoRelData.Tables(0).PrimaryKey = New DataColumn() {adoRelData.Tables(0).Columns.Item("DUBLICATE")}
			
			If adoRelData.Tables(0).Rows.Count > 0 Then
				V = True
			End If
		End If
		fgQ.MergeCol(0) = True
		fgQ.MergeCol(1) = True
		fgQ.MergeCol(2) = True
		fgQ.ColAlignment(1) = 1
		fgQ.ColAlignment(2) = 4
		fgQ.ColAlignment(4) = 4
		fgQ.ColAlignment(6) = 1
		
		lLine = 1
		' Grid row 1 already exists, so a new row is added only from the second record on.
		For	Each adoCurrentRecord In adoPrimaryRS.Tables(0).Rows
			If lLine <> 1 Then
				fgQ.AddItem(Nothing)
			End If
			fgQ.TextMatrix(lLine, 0) = adoCurrentRecord.Item("ORDERNUM").ToString
			
			fgQ.TextMatrix(lLine, 1) = adoCurrentRecord.Item("RUS_KR").ToString & ". " & adoCurrentRecord.Item("NAME_POLN").ToString
			fgQ.TextMatrix(lLine, 2) = " "
			fgQ.TextMatrix(lLine, 7) = adoCurrentRecord.Item("FIELD_TYPE").ToString
			fgQ.TextMatrix(lLine, 8) = adoCurrentRecord.Item("DBLINK_COD").ToString
			fgQ.TextMatrix(lLine, 9) = adoCurrentRecord.Item("NAME_FIELD").ToString
			fgQ.TextMatrix(lLine, COL_NPP) = adoCurrentRecord.Item("NPPZAPR").ToString
			' NOT
			If adoCurrentRecord.Item("FL_NOT") Then
				lNotCounter = lNotCounter + 1
				fgQ.TextMatrix(lLine, 3) = NOT_DEF
			End If
			
			If Not IsDBNull(adoCurrentRecord.Item("CL_NAME")) Then
				fgQ.TextMatrix(lLine, COL_CLASS) = adoCurrentRecord.Item("CL_NAME").ToString
			End If
			
			If Not IsDBNull(adoCurrentRecord.Item("CL_PREFIX")) Then
				fgQ.TextMatrix(lLine, COL_PREFIX) = adoCurrentRecord.Item("CL_PREFIX").ToString
			End If
			fgQ.Row = lLine
			MakeBoldFont()
			
			If IIf(IsDBNull(adoCurrentRecord.Item("FL_COD")), False, adoCurrentRecord.Item("FL_COD")) Then
				fgQ.TextMatrix(lLine, 5) = "K"
			End If
			
			' Приоритетные связи
			If V Then
				' Only fields listed as duplicates get a relation sign, taken from REL_TYPE: true
				' gives AND_SIGN and false gives OR_SIGN.
				adoRelCurrentRecord = adoRelData.Tables(0).Rows.Find(fgQ.TextMatrix(lLine, 8) & fgQ.TextMatrix(lLine, 9))
				If Not adoRelCurrentRecord Is Nothing Then
					fgQ.TextMatrix(lLine, COL_CLASS - 8) = IIf(adoCurrentRecord.Item("REL_TYPE"), AND_SIGN, OR_SIGN)
				End If
			End If
			
			' Знак
			If adoCurrentRecord.Item("ZNAKZAPROS").ToString = EMPTY_SQL Then
				fgQ.TextMatrix(lLine, 4) = EMPTY_SIGN
			ElseIf adoCurrentRecord.Item("ZNAKZAPROS").ToString = NOT_EMPTY_SQL Then 
				fgQ.TextMatrix(lLine, 4) = NOT_EMPTY_SIGN
			ElseIf InStr(1, "()_(]_[)", adoCurrentRecord.Item("ZNAKZAPROS").ToString) > 0 Then 
				fgQ.TextMatrix(lLine, 4) = "[]"
			Else
				fgQ.TextMatrix(lLine, 4) = adoCurrentRecord.Item("ZNAKZAPROS").ToString
			End If
			
			' For example, "(]" with COND_1 5 and COND_2 10 gives "> 5 .И. <= 10". Any other sign
			' shows COND_1 alone.
			If Not IsDBNull(adoCurrentRecord.Item("COND_1")) Or Not IsDBNull(adoCurrentRecord.Item("COND_2")) Then
				Select Case adoCurrentRecord.Item("ZNAKZAPROS").ToString
					Case "[]"
						fgQ.TextMatrix(lLine, 6) = ">= " & adoCurrentRecord.Item("COND_1").ToString & " .И. <= " & adoCurrentRecord.Item("COND_2").ToString
					Case "()"
						fgQ.TextMatrix(lLine, 6) = "> " & adoCurrentRecord.Item("COND_1").ToString & " .И. < " & adoCurrentRecord.Item("COND_2").ToString
					Case "(]"
						fgQ.TextMatrix(lLine, 6) = "> " & adoCurrentRecord.Item("COND_1").ToString & " .И. <= " & adoCurrentRecord.Item("COND_2").ToString
					Case "[)"
						fgQ.TextMatrix(lLine, 6) = ">= " & adoCurrentRecord.Item("COND_1").ToString & " .И. < " & adoCurrentRecord.Item("COND_2").ToString
					Case Else
						fgQ.TextMatrix(lLine, 6) = adoCurrentRecord.Item("COND_1").ToString
				End Select
			End If
			lLine = lLine + 1
		Next 
		
		If V Then

			lTotalRel = 0
			fgQ.Row = 1
			For	Each adoRelCurrentRecord In adoRelData.Tables(0).Rows
				lTotalRel = lTotalRel + CInt(adoRelCurrentRecord.Item("TOTAL_LINE"))
			Next 
			' Counts the extra condition lines beyond one per duplicated field; two fields with
			' three lines each give 6 - 2 = 4.
			lRelCounter = lTotalRel - adoRelData.Tables(0).Rows.Count
			' The relation column takes its width from the name column, so together they stay at
			' lNameWidth.
			fgQ.ColWidth(2) = WIDTH_REL
			fgQ.ColWidth(1) = lNameWidth - WIDTH_REL
			CloseRS(adoRelData)
		Else
			fgQ.ColWidth(1) = lNameWidth
			fgQ.ColWidth(2) = 0
		End If
		' Column 3 is shown only when some row has NOT, and column 4 then gets a fixed 915 instead
		' of WIDTH_SIGN.
		If lNotCounter <> 0 Then
			fgQ.ColWidth(3) = WIDTH_NOT
			fgQ.ColWidth(4) = 915
		Else
			fgQ.ColWidth(3) = 0
			fgQ.ColWidth(4) = WIDTH_SIGN
		End If
		
		' Only header cells 0 to 6 are made bold.
		For lLine = 0 To 6
			fgQ.Row = 0
			fgQ.Col = lLine
			fgQ.CellFontBold = True
			fgQ.CellFontWidth = 2
		Next 
		fgQ.TextMatrix(0, 1) = "      Наименование поля"
		fgQ.TextMatrix(0, 2) = "{..}"
		fgQ.TextMatrix(0, 3) = " ! "
		fgQ.TextMatrix(0, 4) = "   Знак"
		fgQ.TextMatrix(0, 5) = "К"
		fgQ.TextMatrix(0, 6) = "                     Условие поиска"
		
		' After sorting, the cursor is placed on the sign column of the first data row.
		DoSort()
		fgQ.Row = 1
		fgQ.Col = 4
		
	End Sub
	
	''' <summary>
	''' picSort is shown when at least one SORTDATA row exists for this user and group with NUMSORT
	''' 1; otherwise picNoSort is shown.
	''' </summary>
	Private Sub LightOnOff()
		Dim adoRelData As OleDbDataReader
		Dim sSQL As String
		
		adoRelData = Nothing
		
		sSQL = "SELECT (SORTDATA.BASE_ALIAS + SORTDATA.NAME_FIELD) AS COD" & " FROM SORTDATA" & " WHERE (SORTDATA.COD_GROUP = ?) AND (SORTDATA.NUMSORT = 1) AND (SORTDATA.CODINSP = ?)"
		
		CloseRS(adoRelData)
		
		adoRelData = OleDbHelper.ExecuteReader(obj_Shared.ConnectionString, CommandType.Text, sSQL, TextParam("COD_GROUP", m_sGroupName), TextParam("CODINSP", m_sUser))
		
		If adoRelData.Read = False Then
			picNoSort.Visible = True
			picSort.Visible = False
		Else
			picNoSort.Visible = False
			picSort.Visible = True
		End If
		
		CloseRS(adoRelData)
		
	End Sub
	
	''' <summary>
	''' Applies a sign chosen for the current grid row and updates the matching ZAPRDATA record.
	''' </summary>
	Private Sub SpecialSign(ByRef sSign As String)
		
		Dim strUpdateStatement As String
		Dim strUpdateWhere As String
		Dim oWhereParams() As OleDbParameter
		
		strUpdateStatement = Nothing
		strUpdateWhere = " WHERE (COD_GROUP = ?) AND (NUMZAP = 1) AND (CODINSP = ?) AND (BASE_ALIAS = ?) AND (NAME_FIELD = ?) AND (NPPZAPR = ?)"
		' Parameter order must match the WHERE clause. NPPZAPR is read with Val, so non-numeric
		' grid text gives 0.
		oWhereParams = New OleDbParameter() {TextParam("COD_GROUP", m_sGroupName), TextParam("CODINSP", m_sUser), TextParam("BASE_ALIAS", fgQ.TextMatrix(fgQ.Row, 8)), TextParam("NAME_FIELD", fgQ.TextMatrix(fgQ.Row, 9)), New OleDbParameter("NPPZAPR", CObj(Val(fgQ.TextMatrix(fgQ.Row, COL_NPP))))}
		
		Select Case sSign
			Case EMPTY_SIGN
				fgQ.Text = cboEdit.Text
				strUpdateStatement = "UPDATE ZAPRDATA SET ZNAKZAPROS = '" & EMPTY_SQL & "'" & strUpdateWhere
			Case NOT_EMPTY_SIGN
				fgQ.Text = cboEdit.Text
				strUpdateStatement = "UPDATE ZAPRDATA SET ZNAKZAPROS = '" & NOT_EMPTY_SQL & "'" & strUpdateWhere
			' NOT works as a toggle. The counter and the widths of columns 3 and 4 change
			' together, so their total width stays the same; column 3 is hidden again when the
			' last NOT is cleared.
			Case NOT_DEF 
				If fgQ.TextMatrix(fgQ.Row, 3) = NOT_DEF Then
					lNotCounter = lNotCounter - 1
					If lNotCounter = 0 Then
						fgQ.ColWidth(3) = 0
						fgQ.ColWidth(4) = fgQ.ColWidth(4) + WIDTH_NOT
					End If
					fgQ.TextMatrix(fgQ.Row, 3) = vbNullString
					strUpdateStatement = "UPDATE ZAPRDATA SET FL_NOT = 0" & strUpdateWhere
					
				Else
					lNotCounter = lNotCounter + 1
					If fgQ.ColWidth(3) = 0 Then
						fgQ.ColWidth(3) = WIDTH_NOT
						fgQ.ColWidth(4) = fgQ.ColWidth(4) - WIDTH_NOT
					End If
					fgQ.TextMatrix(fgQ.Row, 3) = NOT_DEF
					strUpdateStatement = "UPDATE ZAPRDATA SET FL_NOT = 1" & strUpdateWhere
				End If
		End Select
		
		OleDbHelper.ExecuteNonQuery(obj_Shared.ConnectionString, CommandType.Text, strUpdateStatement, oWhereParams)
		
	End Sub
End Class
