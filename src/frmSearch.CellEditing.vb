' Provides in-place editing of the query grid fgQ, where column 7 holds a type code (D date, T
' time, N number, C character, L list) that decides the editor's mask and checks. EditExpr places
' a masked editor over the current cell, PrepareEdit shapes and fills it, and CompleteEdit or
' CompleteEditCb commits through OneLineSQL or OneLineSQLCb. The shared editX record carries the
' edited cell, its code and a pending-edit flag between these steps, and cmdFind_Click refuses to
' search while that flag is set. Conditions live in ZAPRDATA rows keyed by
' GetZaprDataKeyParameters, which GetCod reads and ZOneLineClear resets. List helpers search a
' DataView cyclically, fill up to five sort slots and copy a picked item into the editor.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Partial Public Class frmSearch
	Inherits System.Windows.Forms.Form



	''' <summary>
	''' Only date and time rows are checked, and an untouched empty mask passes. The local Cancel is
	''' written back at the end so a bad value keeps focus in txtMore.
	''' </summary>
	Private Sub txtMore_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtMore.Validating
		Dim Cancel As Boolean = e.Cancel
		Dim sDate As String
		If fgQ.TextMatrix(fgQ.Row, 7) = "D" Then
			If VB.Trim(obj_Shared.EMPTY_DATEMASK) = VB.Trim(txtMore.Text) Then Exit Sub
			sDate = txtMore.Text
			If Not Utils.IsValidDate(sDate, "D") Then
				MsgBox("Ошибочная дата !")
				txtMore.Focus()
				Cancel = True
			Else
				txtMore.Text = sDate
			End If
		ElseIf fgQ.TextMatrix(fgQ.Row, 7) = "T" Then
			If VB.Trim(obj_Shared.EMPTY_TIMEMASK) = VB.Trim(txtMore.Text) Then Exit Sub
			sDate = txtMore.Text
			If Not Utils.IsValidDate(sDate, "T") Then
				MsgBox("Ошибочнoe время !")
				txtMore.Focus()
				Cancel = True
			Else
				' Keeps only the first five characters of the checked value, so "12:30:45" would
				' become "12:30".
				txtMore.Text = Mid(sDate, 1, 5)
			End If
		End If
		e.Cancel = Cancel
	End Sub

	''' <summary>
	''' Returns True when an editor opened: the range dialog for sign "[]", or Edt over the cell.
	''' Escape opens nothing, and empty or not-empty special signs must be changed first, both
	''' returning False.
	''' </summary>
	Private Function EditExpr(ByRef KeyAscii As System.Windows.Forms.Keys, ByRef Edt As System.Windows.Forms.MaskedTextBox) As Boolean
		EditExpr = False
		If KeyAscii <> System.Windows.Forms.Keys.Escape Then
			If fgQ.TextMatrix(fgQ.Row, 4) = "[]" Then
				OpenDouble()
				EditExpr = True
			ElseIf fgQ.TextMatrix(fgQ.Row, 4) = EMPTY_SIGN Or fgQ.TextMatrix(fgQ.Row, 4) = NOT_EMPTY_SIGN Then
				MsgBox("Прежде необходимо сменить специальное условие " & fgQ.TextMatrix(fgQ.Row, 4))
				fgQ.Focus()
			Else
				' Grid Left/Top are turned into twips, the cell offset added with an 8-twip inset,
				' and the sum turned back into pixels. Width loses m_lWidthHScroll and height
				' gains 8 twips.
				Edt.SetBounds(CInt(SP.TwipsToPixelsX(SP.PixelsToTwipsX(fgQ.Left) + fgQ.CellLeft - 8)), CInt(SP.TwipsToPixelsY(SP.PixelsToTwipsY(fgQ.Top) + fgQ.CellTop - 8)), CInt(SP.TwipsToPixelsX(fgQ.CellWidth - m_lWidthHScroll)), CInt(SP.TwipsToPixelsY(fgQ.CellHeight + 8)))
				Edt.Visible = True
				' List rows keep the cell text and immediately open the list editor through
				' cmdTempCombo_Click instead of focusing Edt.
				If fgQ.TextMatrix(fgQ.Row, 7) = "L" Then
					PrepareEdit(Edt, fgQ.Text)
					cmdTempCombo_Click(cmdTempCombo, New System.EventArgs())
				Else
					' Keys 1..32 keep the cell's text for editing. Any other key opens the editor
					' with the typed character as its first one and the caret after it.
					If KeyAscii > 0 And KeyAscii <= 32 Then
						PrepareEdit(Edt, fgQ.Text)
					Else
						PrepareEdit(Edt, Chr(KeyAscii))
						Edt.SelectionStart = 1
					End If
					Edt.Enabled = True
					Edt.Focus()
				End If
				EditExpr = True
			End If
		End If
	End Function

	''' <summary>
	''' Prompt and mask are reset first so the previous row's mask cannot constrain this one. At the
	''' end editX records the cell, its stored COND_G code and a pending flag that CompleteEdit and
	''' cmdFind_Click rely on.
	''' </summary>
	Private Sub PrepareEdit(ByRef Edt As System.Windows.Forms.MaskedTextBox, ByVal sUpdate As String)
		Try
			Edt.PromptChar = Chr(32)
			Edt.AllowPromptAsInput = True
			Edt.Mask = vbNullString
			Dim sr As DataRow
			If fgQ.TextMatrix(fgQ.Row, 7) = "D" Then
				' Spaces of the empty date mask become digit slots and dots become literal, so "
				' .  .    " turns into "##\.##\.####".
				Edt.Mask = Replace(Replace(obj_Shared.EMPTY_DATEMASK, " ", "#"), ".", "\.")
				If Not Utils.IsEmptyString(sUpdate) Then
					Edt.Text = sUpdate
				Else
					Edt.Text = obj_Shared.EMPTY_DATEMASK
				End If
			ElseIf fgQ.TextMatrix(fgQ.Row, 7) = "N" Then
				' The field's metadata row is found by the key alias + field name joined, plus 1;
				' no row means the saved field list no longer matches.
				sr = adoPrimaryRS.Tables(0).Rows.Find(New Object() {fgQ.TextMatrix(fgQ.Row, 8) & fgQ.TextMatrix(fgQ.Row, 9), 1})
				If sr Is Nothing Then
					MsgBox("Неожиданная ошибка.Сохраните заново список полей.")
				Else
					If CInt(IIf(IsDBNull(sr("FIELD_DEC")), 0, sr("FIELD_DEC"))) > 0 Then
						' With MASK_LEN 10 and FIELD_DEC 2 the mask is eight "#", the decimal
						' separator, then two "#".
						Edt.Mask = New String("#"c, CInt(sr("MASK_LEN")) - CInt(sr("FIELD_DEC"))) & Utils.NumberDecimalSeparator & New String("#"c, CInt(sr("FIELD_DEC")))
					Else
						Edt.Mask = New String("#"c, CInt(sr("MASK_LEN")))
					End If
					If Not Utils.IsEmptyString(sUpdate) Then
						' The existing value is padded with spaces to the full mask length.
						Edt.Text = Utils.Padr(sUpdate, VB.Len(Edt.Mask), " "c)
					Else
						If CInt(IIf(IsDBNull(sr("FIELD_DEC")), 0, sr("FIELD_DEC"))) > 0 Then
							Edt.Text = New String(" "c, CInt(sr("MASK_LEN")) - CInt(sr("FIELD_DEC"))) & Utils.NumberDecimalSeparator & New String(" "c, CInt(sr("FIELD_DEC")))
						Else
							Edt.Text = New String(" "c, CInt(sr("MASK_LEN")))
						End If
					End If
				End If
			ElseIf fgQ.TextMatrix(fgQ.Row, 7) = "T" Then
				Edt.Mask = Replace(obj_Shared.EMPTY_TIMEMASK, " ", "#")
				If Not Utils.IsEmptyString(sUpdate) Then
					Edt.Text = sUpdate
				Else
					Edt.Text = obj_Shared.EMPTY_TIMEMASK
				End If
			ElseIf fgQ.TextMatrix(fgQ.Row, 7) = "C" Then
				' Only character rows without a class in COL_CLASS get an any-character mask,
				' capped at 106 positions. The loaded text is always cut to 70, so MASK_LEN 120
				' gives a 106-slot mask holding at most 70 characters.
				If Utils.IsEmptyString(fgQ.TextMatrix(fgQ.Row, COL_CLASS)) Then
					sr = adoPrimaryRS.Tables(0).Rows.Find(New Object() {fgQ.TextMatrix(fgQ.Row, 8) & fgQ.TextMatrix(fgQ.Row, 9), 1})
					If sr Is Nothing Then
						MsgBox("Неожиданная ошибка.Сохраните заново список полей.")
					Else
						Edt.Mask = New String("&"c, CInt(IIf(CInt(sr("MASK_LEN")) <= 106, sr("MASK_LEN"), 106)))
						sUpdate = Utils.Padr(sUpdate, CInt(sr("MASK_LEN")), " "c)
					End If
				End If
				Edt.Text = VB.Left(sUpdate, 70)
			Else
				Edt.Text = sUpdate
			End If
			Edt.SelectionStart = 0
			' GetCod keys on fgQ.Row, so this must run while the edited row is still current.
			editX.sCod = GetCod("COND_G")
			editX.bEditNotComplete = True
			editX.lCol = fgQ.Col
			editX.lRow = fgQ.Row
		Catch ex As System.Exception
			System.Windows.Forms.MessageBox.Show(ex.Message)
		End Try
	End Sub

	''' <summary>
	''' ExecFind fills the SQL and order and returns the record count. frmWhatOpen then reports in
	''' objResultingTable whether to open nothing, a table or a card, and in m_bAdd whether the
	''' search continues.
	''' </summary>
	Private Sub cmdFind_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFind.Click
		Dim lCountX As Integer
		Dim strSqlTable, strSqlOrder As String
		Dim objResultingTable As New ResultingTable
		strSqlTable = Nothing

		If editX.bEditNotComplete Then
			MsgBox("Не завершено редактирование...")
			Exit Sub
		End If

		txtEdit.Visible = False
		strSqlOrder = Nothing
		lCountX = ExecFind(strSqlTable, strSqlOrder)
		m_bAdd = False
		Dim frmWhat As New frmWhatOpen
		frmWhat.m_strSql = strSqlTable 'Для фильтров и группировок
		frmWhat.m_strOrderBy = strSqlOrder 'Для фильтров и группировок
		frmWhat.m_intRec = lCountX 'Выводим сколько записей
		frmWhat.m_strGroupName = m_sGroupName
		frmWhat.m_objResultingTable = objResultingTable 'Выходной параметр WhatOpen. 0 - Не открывать, 1 - Таблица, 2 - Карточка
		frmWhat.ShowDialog()
		m_bAdd = frmWhat.m_bAdd
		If m_bAdd Then
			' The continuation suffix is added only once and removed when the search does not
			' continue.
			If VB.InStr(1, Me.Text, " (Продолжение поиска)") = 0 Then
				Me.Text = Me.Text & " (Продолжение поиска)"
			End If
		Else
			Me.Text = Replace(Me.Text, " (Продолжение поиска)", vbNullString)
		End If

		' When sX1 is "1" the stored order is dropped.
		m_sOrderBy = IIf(objResultingTable.sX1 = "1", Nothing, strSqlOrder)
		Select Case objResultingTable.sX2
			Case "0"
				'Ничего.
			Case "1"
				OpenTabl(strSqlTable, strSqlOrder)

			Case "2" 'Карточка
				OpenKart(strSqlTable, strSqlOrder)

		End Select
		objResultingTable = Nothing
	End Sub

	''' <summary>
	''' The grid cursor moves to the cell saved in editX, OneLineSQL commits as if Enter were
	''' pressed, then the user's cell is restored. Redraw is off so the jump is not seen, and the
	''' editor stays visible if the commit fails.
	''' </summary>
	Private Function CompleteEdit(ByRef Edt As System.Windows.Forms.MaskedTextBox) As Boolean
		CompleteEdit = False
		Try
			If editX.bEditNotComplete Then
				fgQ.Redraw = False
				Dim lCol As Integer = fgQ.Col
				Dim lRow As Integer = fgQ.Row
				fgQ.Col = editX.lCol
				fgQ.Row = editX.lRow

				CompleteEdit = OneLineSQL(Edt, System.Windows.Forms.Keys.Enter)

				fgQ.Col = lCol
				fgQ.Row = lRow

				fgQ.Redraw = True
				Edt.Visible = Not CompleteEdit
			End If
		Catch ex As System.Exception
			System.Windows.Forms.MessageBox.Show(ex.Message)
		End Try
	End Function

	''' <summary>
	''' Same sequence for the combo editor, committing through OneLineSQLCb.
	''' </summary>
	Private Function CompleteEditCb(ByRef Edt As System.Windows.Forms.ComboBox) As Boolean
		CompleteEditCb = False
		If editX.bEditNotComplete Then
			fgQ.Redraw = False
			Dim lCol As Integer = fgQ.Col
			Dim lRow As Integer = fgQ.Row
			fgQ.Col = editX.lCol
			fgQ.Row = editX.lRow

			CompleteEditCb = OneLineSQLCb(Edt, System.Windows.Forms.Keys.Enter)

			fgQ.Col = lCol
			fgQ.Row = lRow

			fgQ.Redraw = True
			Edt.Visible = Not CompleteEditCb
		End If
	End Function

	''' <summary>
	''' OleDb parameters are positional, so this order must match the "?" placeholders in the
	''' callers' WHERE clauses. A Nothing group or user becomes an empty string, and COL_NPP goes
	''' through CInt, so non-numeric text throws.
	''' </summary>
	Private Function GetZaprDataKeyParameters() As OleDbParameter()
		Return New OleDbParameter() {New OleDbParameter("COD_GROUP", If(m_sGroupName, String.Empty)), New OleDbParameter("CODINSP", If(m_sUser, String.Empty)), New OleDbParameter("BASE_ALIAS", fgQ.TextMatrix(fgQ.Row, 8)), New OleDbParameter("NAME_FIELD", fgQ.TextMatrix(fgQ.Row, 9)), New OleDbParameter("NPPZAPR", CObj(CInt(fgQ.TextMatrix(fgQ.Row, COL_NPP))))}
	End Function

	''' <summary>
	''' Clears the three condition columns of the current row and its grid column 6. With
	''' bChangeSign, an empty or not-empty special sign is also reset to "=" in both database and
	''' grid.
	''' </summary>
	Private Sub ZOneLineClear(ByRef bChangeSign As Boolean)
		Dim lParam, lSetUpdate As String
		lSetUpdate = "WHERE (COD_GROUP = ?) AND " & "(NUMZAP = 1) AND " & "(CODINSP = ?) AND " & "(BASE_ALIAS = ?) AND " & "(NAME_FIELD = ?) AND " & "(NPPZAPR = ?)"
		lParam = "UPDATE ZAPRDATA SET COND_1 = NULL , COND_2 = NULL, COND_G = NULL " & lSetUpdate
		OleDbHelper.ExecuteNonQuery(obj_Shared.ConnectionString, CommandType.Text, lParam, GetZaprDataKeyParameters())
		fgQ.TextMatrix(fgQ.Row, 6) = vbNullString
		If bChangeSign Then
			If fgQ.TextMatrix(fgQ.Row, 4) = EMPTY_SIGN Or fgQ.TextMatrix(fgQ.Row, 4) = NOT_EMPTY_SIGN Then
				lParam = "Update ZAPRDATA SET ZNAKZAPROS = '=' " & lSetUpdate
				OleDbHelper.ExecuteNonQuery(obj_Shared.ConnectionString, CommandType.Text, lParam, GetZaprDataKeyParameters())
				fgQ.TextMatrix(fgQ.Row, 4) = "="
			End If
		End If
		fgQ.Focus()
	End Sub

	''' <summary>
	''' sField is joined into the SELECT as a column name, and the first column of the current row's
	''' record is returned as text.
	''' </summary>
	Private Function GetCod(ByRef sField As String) As String 'Получаем из БД.
		Dim rs As OleDbDataReader = Nothing
		Dim strSql As String
		Dim strWhere As String = "WHERE (COD_GROUP = ?) AND " & "(NUMZAP = 1) AND " & "(CODINSP = ?) AND " & "(BASE_ALIAS = ?) AND " & "(NAME_FIELD = ?) AND " & "(NPPZAPR = ?)"
		strSql = "SELECT " & sField & " FROM ZAPRDATA " & strWhere
		Utils.CloseRS(rs)
		rs = OleDbHelper.ExecuteReader(obj_Shared.ConnectionString, CommandType.Text, strSql, GetZaprDataKeyParameters())
		rs.Read()
		GetCod = rs.Item(0).ToString
		Utils.CloseRS(rs)
	End Function

	''' <summary>
	''' The Static lFind keeps the position between calls, so each call steps to the next match,
	''' wrapping to the start once. A leading "*" without a trailing one gains it, so "*abc" matches
	''' like "*abc*". The match index selects the lvwList item at that same index.
	''' </summary>
	Public Sub FindInCycle(ByRef sFieldFind As String, ByRef txtEdit As System.Windows.Forms.MaskedTextBox, ByRef oDataView As DataView)
		'Ищет следующее совпадение после позиции.
		'Для списка.
		Static lFind As Integer
		Dim bFound As Boolean
		Dim sSearch As String

		If oDataView.Count <= 0 Then Exit Sub
		' Restarts from the top if the view has shrunk below the remembered position.
		If lFind > oDataView.Count Then lFind = 0

		Try
			sSearch = RTrim(txtEdit.Text)
			If VB.Left(sSearch, 1) = "*" And Not VB.Right(sSearch, 1) = "*" Then
				sSearch = sSearch & "*"
			End If
			Dim lX As Integer
			For lX = lFind To oDataView.Count - 1
				If oDataView(lX)(sFieldFind).ToString Like sSearch Then
					bFound = True
					Exit For
				End If
			Next lX
			If bFound Then
				lFind = lX + 1
			Else
				lFind = 0
				For lX = lFind To oDataView.Count - 1
					If oDataView(lX)(sFieldFind).ToString Like sSearch Then
						bFound = True
						Exit For
					End If
				Next lX
			End If
			If bFound = False Then
				lFind = 0
				MsgBox("Не найдено", MsgBoxStyle.OkOnly, "Поиск")
				txtEdit.Focus()
				Exit Sub
			Else
				lFind = lX + 1
				If lX <= lvwList.Items.Count Then
					lvwList.Items(lX).EnsureVisible()
					lvwList.Items(lX).Selected = True
					lvwList.Items(lX).Focused = True
				End If
				If lvwList.Visible Then lvwList.Focus()
			End If
		Catch ex As System.Exception
			System.Windows.Forms.MessageBox.Show(ex.Message)
			txtEdit.Focus()
		End Try
	End Sub

	''' <summary>
	''' Fills the first of five fixed slots (items 0 to 4) whose text is empty; a field already
	''' present by Name is refused.
	''' </summary>
	Private Sub AddSortByKeyPress()
		Dim liX As Integer
		Dim lvwItemX As System.Windows.Forms.ListViewItem
		lvwItemX = lvwFields.FocusedItem
		If Utils.IsItemList(lvwItemX.Name, lvwList) Then
			MsgBox(lvwFields.FocusedItem.SubItems(1).Text & vbCrLf & "Уже имеется!")
			lvwFields.Focus()
			Exit Sub
		Else
			Dim bIsAdded As Boolean = False
			Dim liMax As Integer = 4
			For liX = 0 To liMax
				lvwItemX = lvwList.Items(liX)
				If lvwItemX.SubItems(1).Text = Nothing Then
					lvwItemX.Name = lvwFields.FocusedItem.Name
					lvwItemX.SubItems(1).Text = lvwFields.FocusedItem.SubItems(2).Text
					bIsAdded = True
					Exit For
				End If
			Next liX
			If bIsAdded = False Then
				MsgBox("Максимальное количество сортировок 5...")
				lvwFields.Focus()
			End If
		End If
	End Sub

	''' <summary>
	''' For "K" rows the code comes from SubItems(2) and the text from the item; list rows store no
	''' code; other rows take code and text from SubItems(2) and SubItems(1).
	''' </summary>
	Private Sub FromViewToEdit(ByRef itmX As System.Windows.Forms.ListViewItem, ByRef txtEdit As System.Windows.Forms.MaskedTextBox)
		If fgQ.TextMatrix(fgQ.Row, 5) = "K" Then
			editX.sCod = itmX.SubItems(2).Text
			txtEdit.Text = itmX.Text
		ElseIf fgQ.TextMatrix(fgQ.Row, 7) = "L" Then
			editX.sCod = Nothing
			txtEdit.Text = itmX.Text
		Else
			editX.sCod = itmX.SubItems(2).Text
			txtEdit.Text = itmX.SubItems(1).Text
		End If
		' Texts over 70 characters become 69 characters plus "*", so an 80-character text ends at
		' exactly 70.
		If VB.Len(txtEdit.Text) > 70 Then
			txtEdit.Text = VB.Left(txtEdit.Text, 69) & "*"
		End If
	End Sub

End Class
