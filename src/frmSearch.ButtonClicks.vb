' Handles the button and editor events of a search form that keeps two things in sync with the
' database. One is a grid of query conditions (fgQ) mirrored row by row in ZAPRDATA; the other is
' a list (lvwList) whose items become sort rows in SORTDATA or, when checked, query rows. Every
' database write is keyed by m_sGroupName and m_sUser, with Nothing sent as an empty string. The
' grid handlers turn redraw off, change the grid and the table, call DoSort, restore the cursor
' and then call fgQ_EnterCell. The save handlers delete the old rows and reinsert them inside one
' transaction.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Partial Public Class frmSearch
	Inherits System.Windows.Forms.Form
	
	
	
	Private Sub cboEdit_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles cboEdit.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' Integer division by &H10000 shifts the modifier bits down, so Shift gives 1, Control
		' gives 2 and Alt gives 4.
		Dim ShiftConst As Short = eventArgs.KeyData \ &H10000
		
		' Only Escape and Enter are passed to EditKeyCodeCb; every other key goes to the combo box
		' as usual.
		If KeyCode = System.Windows.Forms.Keys.Escape Or KeyCode = System.Windows.Forms.Keys.Enter Then
			EditKeyCodeCb(fgQ, cboEdit, KeyCode, ShiftConst)
		End If
	End Sub
	
	Private Sub cboEdit_Leave(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles cboEdit.Leave
		' The pending edit is committed before the combo box is hidden, so moving focus away keeps
		' the chosen value.
		CompleteEditCb(cboEdit)
		cboEdit.Visible = False
	End Sub
	
	
	Private Sub cmdAddLine_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAddLine.Click
		
		Dim lRow As Integer
		Dim lCol As Integer
		
		Dim sRel As String
		Dim sSQL As String
		Dim lOper As Integer
		
		lRow = fgQ.Row
		lCol = fgQ.Col
		
		fgQ.Redraw = False
		
		' When BatchRowOper reports a count of 1, the current row is given OR_SIGN as its relation
		' and the new row inherits it; otherwise the new row copies the current row's relation.
		If BatchRowOper(OPERTYPE_COUNT, 0, Nothing) = 1 Then
			
			sRel = OR_SIGN
			fgQ.set_TextMatrix(fgQ.Row, 2, sRel)
		Else
			
			sRel = fgQ.get_TextMatrix(fgQ.Row, 2)
		End If
		
		' The new condition is numbered one past the current maximum: if BatchRowOper returns 3,
		' the grid's COL_NPP and the table's NPPZAPR both receive 4.
		lOper = BatchRowOper(OPERTYPE_MAX, 0, Nothing)
		
		' The new row is inserted at the current row index. It copies columns 0, 1, 7, 8, 9,
		' COL_CLASS and COL_PREFIX, gets "=" in column 4 and leaves the value columns blank.
		fgQ.AddItem(fgQ.get_TextMatrix(fgQ.Row, 0) & vbTab & fgQ.get_TextMatrix(fgQ.Row, 1) & vbTab & sRel & vbTab & vbTab & "=" & vbTab & vbTab & vbTab & fgQ.get_TextMatrix(fgQ.Row, 7) & vbTab & fgQ.get_TextMatrix(fgQ.Row, 8) & vbTab & fgQ.get_TextMatrix(fgQ.Row, 9) & vbTab & fgQ.get_TextMatrix(fgQ.Row, COL_CLASS) & vbTab & fgQ.get_TextMatrix(fgQ.Row, COL_PREFIX), fgQ.Row)
		fgQ.set_TextMatrix(fgQ.Row, COL_NPP, CStr(lOper + 1))
		
		' The table row mirrors the grid row: NUMZAP 1, operator '=', FL_COD 0, with the field
		' name taken from column 9 and the alias from column 8.
		sSQL = "INSERT INTO ZAPRDATA (COD_GROUP, NUMZAP, CODINSP, NPPZAPR, ZNAKZAPROS, NAME_FIELD, BASE_ALIAS,FL_COD) VALUES (?, 1, ?, ?, '=', ?, ?, 0)"
		
		Call OleDbHelper.ExecuteNonQuery(obj_Shared.ConnectionString, CommandType.Text, sSQL, New OleDbParameter("@COD_GROUP", If(m_sGroupName, "")), New OleDbParameter("@CODINSP", If(m_sUser, "")), New OleDbParameter("@NPPZAPR", lOper + 1), New OleDbParameter("@NAME_FIELD", fgQ.get_TextMatrix(fgQ.Row, 9)), New OleDbParameter("@BASE_ALIAS", fgQ.get_TextMatrix(fgQ.Row, 8)))
		MakeBoldFont()
		
		' DoSort may reorder the rows, so the saved row and column are restored afterwards and
		' fgQ_EnterCell is called to refresh the cell state.
		DoSort()
		
		fgQ.Focus()
		fgQ.Row = lRow
		fgQ.Col = lCol
		fgQ_EnterCell(fgQ, New System.EventArgs())
		
		' lRelCounter counts the added lines. The first time one is added while the relation
		' column is hidden (width 0), that column is opened to WIDTH_REL and column 1 shrinks by
		' the same amount. The scroll position is then recomputed from column 1's width in scroll
		' units.
		lRelCounter = lRelCounter + 1
		
		If fgQ.get_ColWidth(2, 0) = 0 Then
			fgQ.set_ColWidth(2, 0, WIDTH_REL)
			fgQ.set_ColWidth(1, 0, fgQ.get_ColWidth(1) - WIDTH_REL)
			HScroll1.Value = fgQ.get_ColWidth(1) / (SP.PixelsToTwipsX(fgQ.Width) / (HScroll1.Maximum - HScroll1.LargeChange + 1))
		End If
		
		fgQ.Redraw = True
		
	End Sub
	
	
	Private Sub cmdAddSort_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAddSort.Click
		
		AddSortByKeyPress()
		lvwFields.Focus()
		' After AddSortByKeyPress, the focused field item is reselected and scrolled into view.
		If lvwFields.FocusedItem.Index < lvwFields.Items.Count Then
			lvwFields.FocusedItem.Selected = False
			lvwFields.Items(lvwFields.FocusedItem.Index).EnsureVisible()
			lvwFields.Items(lvwFields.FocusedItem.Index).Selected = True
		End If
	End Sub
	
	
	Private Sub cmdCheckAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCheckAll.Click
		
		Dim itmX As ListViewItem
		
		' cmdSaveShem saves only the items checked here.
		For Each itmX In lvwList.Items
			itmX.Checked = True
		Next itmX
		
		lvwList.Focus()
		
	End Sub
	
	
	Private Sub cmdDelAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDelAll.Click
		
		Dim i_iteration As Integer
		
		
		' Each of the first five items has its value cleared and its key reset to "B" plus its
		' index; cmdSaveSort skips items whose value is empty.
		For i_iteration = 0 To 4
			lvwList.Items.Item(i_iteration).SubItems.Item(1).Text = vbNullString
			lvwList.Items.Item(i_iteration).Name = "B" & CStr(i_iteration)
		Next i_iteration
		lvwList.Focus()
		lvwList.Refresh()
		
	End Sub
	
	
	Private Sub cmdDelLine_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDelLine.Click
		
		Dim lBatchRowcount As Integer
		Dim sSQL As String
		Dim sOldExpr As String
		
		Dim lRow As Integer
		Dim lCol As Integer
		
		lBatchRowcount = BatchRowOper(OPERTYPE_COUNT, 0, Nothing)
		
		' A field's last remaining condition row cannot be deleted; the user is only told so.
		If lBatchRowcount > 1 Then
			
			' The alias and field name joined together identify the field group, so the cursor can
			' be kept within it after deletion and sorting.
			sOldExpr = fgQ.get_TextMatrix(fgQ.Row, 8) & fgQ.get_TextMatrix(fgQ.Row, 9)
			lCol = fgQ.Col
			lRow = fgQ.Row
			fgQ.Redraw = False
			
			' The row is matched by group, user, alias, field and its COL_NPP number, so only that
			' one condition is removed.
			sSQL = "DELETE FROM ZAPRDATA WHERE (COD_GROUP = ?) AND (NUMZAP = 1) AND (CODINSP = ?) AND (BASE_ALIAS = ?) AND (NAME_FIELD = ?) AND (NPPZAPR = ?) "
			
			Call OleDbHelper.ExecuteNonQuery(obj_Shared.ConnectionString, CommandType.Text, sSQL, New OleDbParameter("@COD_GROUP", If(m_sGroupName, "")), New OleDbParameter("@CODINSP", If(m_sUser, "")), New OleDbParameter("@BASE_ALIAS", fgQ.get_TextMatrix(fgQ.Row, 8)), New OleDbParameter("@NAME_FIELD", fgQ.get_TextMatrix(fgQ.Row, 9)), New OleDbParameter("@NPPZAPR", CInt(fgQ.get_TextMatrix(fgQ.Row, COL_NPP))))
			
			fgQ.RemoveItem(fgQ.Row)
			
			
			
			DoSort()
			
			If sOldExpr <> fgQ.get_TextMatrix(fgQ.Row, 8) & fgQ.get_TextMatrix(fgQ.Row, 9) Then
				
				' The loop walks upward looking for a row of the same field, stopping at row 1
				' even if none matches.
				While 1 < fgQ.Row
					fgQ.Row = fgQ.Row - 1
					If sOldExpr = fgQ.get_TextMatrix(fgQ.Row, 8) & fgQ.get_TextMatrix(fgQ.Row, 9) Then
						Exit While
					End If
				End While
			End If
			
			
			
			' A batch count of 2 means one row is left. Its relation is cleared, and if it was
			' AND_SIGN, REL_TYPE is reset to 0 for all rows of that field.
			If lBatchRowcount = 2 Then
				
				If fgQ.get_TextMatrix(fgQ.Row, 2) = AND_SIGN Then
					
					sSQL = "UPDATE ZAPRDATA SET REL_TYPE = 0 WHERE (COD_GROUP = ?) AND (NUMZAP = 1) AND (CODINSP = ?) AND (BASE_ALIAS = ?) AND (NAME_FIELD = ?)"
					
					Call OleDbHelper.ExecuteNonQuery(obj_Shared.ConnectionString, CommandType.Text, sSQL, New OleDbParameter("@COD_GROUP", If(m_sGroupName, "")), New OleDbParameter("@CODINSP", If(m_sUser, "")), New OleDbParameter("@BASE_ALIAS", fgQ.get_TextMatrix(fgQ.Row, 8)), New OleDbParameter("@NAME_FIELD", fgQ.get_TextMatrix(fgQ.Row, 9)))
				End If
				
				fgQ.set_TextMatrix(fgQ.Row, 2, vbNullString)
			End If
			
			
			fgQ.Focus()
			fgQ.Col = lCol
			fgQ_EnterCell(fgQ, New System.EventArgs())
			
			' This reverses cmdAddLine: when the counter reaches 0, the relation column is hidden
			' and its width is returned to column 1.
			lRelCounter = lRelCounter - 1
			If lRelCounter = 0 Then
				fgQ.set_ColWidth(2, 0, 0)
				fgQ.set_ColWidth(1, 0, fgQ.get_ColWidth(1) + WIDTH_REL)
				HScroll1.Value = CInt(fgQ.get_ColWidth(1) / (SP.PixelsToTwipsX(fgQ.Width) / (HScroll1.Maximum - HScroll1.LargeChange + 1)))
			End If
			
			
			fgQ.Redraw = True
			
		Else
			MsgBox("Единственная строка условия не удаляется")
			fgQ.Focus()
		End If
	End Sub
	
	
	Private Sub cmdDelOne_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDelOne.Click
		
		lvwList.Focus()
		' Same reset as cmdDelAll, applied only to the focused item.
		lvwList.FocusedItem.SubItems.Item(1).Text = vbNullString
		lvwList.FocusedItem.Name = "B" & CStr(lvwList.FocusedItem.Index)
		lvwList.Refresh()
		
	End Sub
	
	Private Sub cmdDown_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDown.Click
		
		Dim iFocused As Integer
		iFocused = lvwList.FocusedItem.Index
		
		' The focused item swaps its key and value with the next one, so the item at index 4
		' cannot move down.
		If iFocused < 4 Then
			
			Dim sKey_FocusedItem As String
			Dim sKey_NextItem As String
			Dim sValue_FocusedItem As String
			
			sKey_FocusedItem = lvwList.Items.Item(iFocused).Name
			sKey_NextItem = lvwList.Items.Item(iFocused + 1).Name
			sValue_FocusedItem = lvwList.Items.Item(iFocused).SubItems.Item(1).Text
			
			' The keys pass through TEMP1 and TEMP2, so at no step do both items carry the same
			' key.
			lvwList.Items.Item(iFocused).Name = "TEMP1"
			lvwList.Items.Item(iFocused + 1).Name = "TEMP2"
			
			lvwList.Items.Item(iFocused).Name = sKey_NextItem
			lvwList.Items.Item(iFocused + 1).Name = sKey_FocusedItem
			lvwList.Items.Item(iFocused).SubItems.Item(1).Text = lvwList.Items.Item(iFocused + 1).SubItems.Item(1).Text
			lvwList.Items.Item(iFocused + 1).SubItems.Item(1).Text = sValue_FocusedItem
			lvwList.Items.Item(iFocused).Selected = False
			' Selection and focus follow the moved value: from index 1 it goes to index 2.
			lvwList.Items.Item(iFocused + 1).Selected = True
			lvwList.Items.Item(iFocused + 1).Focused = True
			lvwList.Refresh()
		End If
	End Sub
	
	
	Private Sub cmdFmHide_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFmHide.Click
		
		CloseDouble(True)
	End Sub
	
	
	Private Sub cmdNot_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNot.Click
		SpecialSign(NOT_DEF)
		fgQ.Focus()
	End Sub
	
	Private Sub cmdReturn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReturn.Click

		Me.Close()

	End Sub
	
	
	Private Sub cmdSaveShem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSaveShem.Click
		
		Dim itmX As ListViewItem
		Dim oConn As OleDbConnection
		Dim adoRaRec3 As DataRow
		Dim sSQL As String
		Dim oTrans As OleDbTransaction
		
		' All of the user's query rows for the group are deleted, and one row per checked item is
		' inserted in the same transaction.
		sSQL = "DELETE FROM ZAPRDATA WHERE (COD_GROUP = ?) AND (NUMZAP = 1) AND (CODINSP = ?)"
		
		oConn = New OleDbConnection(obj_Shared.ConnectionString)
		oConn.Open()
		oTrans = oConn.BeginTransaction()
		
		Try
			OleDbHelper.ExecuteNonQuery(oTrans, CommandType.Text, sSQL, New OleDbParameter("@COD_GROUP", If(m_sGroupName, "")), New OleDbParameter("@CODINSP", If(m_sUser, "")))
			For Each itmX In lvwList.Items
				If itmX.Checked Then
					
					' Find looks up the item key in the primary key of the first table. A missed
					' lookup shows a message and skips that item, but the transaction still
					' commits.
					adoRaRec3 = adoPrimaryRS.Tables(0).Rows.Find(New [Object]() {itmX.Name})
					
					If adoRaRec3 Is Nothing Then
						MsgBox("Неожиданная ошибка" & "." & "Сохраните заново список полей.")
					Else
						
						
						' Every row inserted here gets NPPZAPR 1 and operator '='. The field comes
						' from NAME_FIELD and the alias from DBLINK_COD.
						sSQL = "INSERT INTO ZAPRDATA (COD_GROUP, NUMZAP, CODINSP, NPPZAPR, ZNAKZAPROS, NAME_FIELD, BASE_ALIAS) VALUES (?, 1, ?, " & CStr(1) & ", '=', ?, ?)"
						
						OleDbHelper.ExecuteNonQuery(oTrans, CommandType.Text, sSQL, New OleDbParameter("@COD_GROUP", If(m_sGroupName, "")), New OleDbParameter("@CODINSP", If(m_sUser, "")), New OleDbParameter("@NAME_FIELD", adoRaRec3("NAME_FIELD").ToString), New OleDbParameter("@BASE_ALIAS", adoRaRec3("DBLINK_COD").ToString))
						
					End If
					
					
					
				End If
				
			Next itmX
			
			
			oTrans.Commit()
			
		Catch ex As Exception
			' Any exception undoes both the delete and the inserts; Finally closes the connection
			' either way.
			oTrans.Rollback()
			MessageBox.Show(ex.Message)
		Finally
			oConn.Close()
			oConn.Dispose()
		End Try
		
	End Sub
	
	
	Private Sub cmdSaveSort_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSaveSort.Click
		
		Dim oConn As OleDbConnection
		Dim adoRaRecSort As DataRow
		
		Dim sSQL As String
		Dim oTrans As OleDbTransaction
		
		
		Dim itmX As ListViewItem
		Dim lTmp As Integer
		
		
		oConn = New OleDbConnection(obj_Shared.ConnectionString)
		oConn.Open()
		
		
		
		oTrans = oConn.BeginTransaction()
		
		sSQL = "DELETE FROM SORTDATA WHERE (COD_GROUP = ?) AND (NUMSORT = 1) AND (CODINSP = ?)"
		
		Try
			
			OleDbHelper.ExecuteNonQuery(oTrans, CommandType.Text, sSQL, New OleDbParameter("@COD_GROUP", If(m_sGroupName, "")), New OleDbParameter("@CODINSP", If(m_sUser, "")))
			' lTmp numbers the sort rows from 1 for each item that has a value. It advances even
			' when the lookup fails, so three filled items with the second missing are saved as
			' NPPSORT 1 and 3.
			lTmp = 1
			For Each itmX In lvwList.Items
				If itmX.SubItems.Item(1).Text <> vbNullString Then
					
					adoRaRecSort = adoPrimaryRS.Tables(0).Rows.Find(New [Object]() {itmX.Name})
					
					If adoRaRecSort Is Nothing Then
						MsgBox("Неожиданная ошибка" & "." & "Сохраните заново список полей.")
					Else
						
						sSQL = "INSERT INTO SORTDATA (COD_GROUP, NUMSORT, CODINSP, NPPSORT, NAME_FIELD, BASE_ALIAS) VALUES (?, 1, ?, ?, ?, ?)"
						
						OleDbHelper.ExecuteNonQuery(oTrans, CommandType.Text, sSQL, New OleDbParameter("@COD_GROUP", If(m_sGroupName, "")), New OleDbParameter("@CODINSP", If(m_sUser, "")), New OleDbParameter("@NPPSORT", lTmp), New OleDbParameter("@NAME_FIELD", adoRaRecSort("NAME_FIELD").ToString), New OleDbParameter("@BASE_ALIAS", adoRaRecSort("DBLINK_COD").ToString))
					End If
					lTmp = lTmp + 1
				End If
			Next
			
			oTrans.Commit()
			
			' lTmp still equal to 1 means no item had a value, so the no-sort picture is shown;
			' this happens only after a successful commit.
			If lTmp = 1 Then
				picNoSort.Visible = True
				picSort.Visible = False
			Else
				picNoSort.Visible = False
				picSort.Visible = True
			End If
		Catch ex As Exception
			oTrans.Rollback()
			MessageBox.Show(ex.Message)
		Finally
			oConn.Close()
			oConn.Dispose()
		End Try
		
	End Sub
	
	
End Class
