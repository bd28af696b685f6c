' When cmdTempCombo is clicked, shows the drop-down classifier list for the row of the fgQ grid
' that has focus. A few row kinds are first handed to dedicated editors, and everything else gets
' lvwList. If lvwList is already open, the click searches inside it. Otherwise the list is filled
' from an obj_Shared view (or given two yes/no items) and placed next to the box being edited,
' either a box of fmDouble or txtEdit laid over the grid cell. The current value is then
' preselected through FindItemWithText, FindInCycle or DoFind. The handler leaves adoDecodeRS
' pointing at the view it used, and leaves a PREFIX RowFilter on g_adoCL_Total's DefaultView.
#Region "Imports"
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports System
Imports System.Data
Imports System.Data.ODBC
Imports Microsoft.VisualBasic.FileIO
Imports PelreTec.ClassShared
Imports MySql.Data.MySqlClient
#End Region

Partial Public Class frmSearch
    Inherits System.Windows.Forms.Form


    Private d As Boolean

    ''' <summary>
    ''' Every branch reads the current row through fgQ.Row, so the grid must have a row selected
    ''' before this runs. Any exception, including one from the data views or the layout arithmetic,
    ''' ends in the Catch at the bottom, which only shows its message.
    ''' </summary>
    Private Sub cmdTempCombo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTempCombo.Click
        Try
            ' A row whose column 4 holds "[]" opens fmDouble on the first click. Once fmDouble is
            ' visible, the same row falls through to the list code below, which then targets
            ' txtMore or txtLess. Both operands of And are evaluated.
            If fgQ.get_TextMatrix(fgQ.Row, 4) = "[]" And Not fmDouble.Visible Then
                OpenDouble()
                Exit Sub
            ElseIf fgQ.get_TextMatrix(fgQ.Row, COL_CLASS) = "CLPROF" Or fgQ.get_TextMatrix(fgQ.Row, COL_CLASS) = "sprprf" Then
                OpenPROF()
                Exit Sub
            ElseIf fgQ.get_TextMatrix(fgQ.Row, COL_CLASS) = "uchet_info" Then
                OpenKARTPOU()
                Exit Sub
            ElseIf fgQ.get_TextMatrix(fgQ.Row, COL_CLASS) = "cloked" Then
                OpenCLOKED()
                Exit Sub

            End If

            ' An "L" in column 7 marks a row whose value is picked from the two fixed items
            ' YES_VAL and NO_VAL rather than from a classifier view.
            Dim bNum As Boolean = (fgQ.get_TextMatrix(fgQ.Row, 7) = "L")

            ' With the list already showing, the click does not rebuild or move it. It only moves
            ' focus into the list or searches it for the text already typed in txtEdit.
            If lvwList.Visible Then
                ' With nothing typed there is nothing to search for, so the click does nothing.
                If Utils.IsEmptyString(txtEdit.Text) Then

                Else
                    If bNum Then
                        lvwList.Focus()
                    Else
                        ' Column 5 picks the search column. For example, a "clcz" row with "K"
                        ' searches CODUOZ, and any other value searches name_kr_R. Classes not
                        ' listed fall back to COD or NAME_RUS.
                        Select Case fgQ.get_TextMatrix(fgQ.Row, COL_CLASS)
                            Case "clcz"
                                FindInCycle(IIf(fgQ.get_TextMatrix(fgQ.Row, 5) = "K", "CODUOZ", "name_kr_R"), txtEdit, adoDecodeRS)
                            Case "clpou_type"
                                FindInCycle(IIf(fgQ.get_TextMatrix(fgQ.Row, 5) = "K", "COD", "NAME_RUS"), txtEdit, adoDecodeRS)
                            Case "clkpu_type"
                                FindInCycle(IIf(fgQ.get_TextMatrix(fgQ.Row, 5) = "K", "COD", "NAME_RUS"), txtEdit, adoDecodeRS)
                            Case "cl_spec"
                                FindInCycle(IIf(fgQ.get_TextMatrix(fgQ.Row, 5) = "K", "CODSPEC", "NAMESPEC_R"), txtEdit, adoDecodeRS)
                            Case "cloked"
                                FindInCycle(IIf(fgQ.get_TextMatrix(fgQ.Row, 5) = "K", "CodOKED", "name_oked"), txtEdit, adoDecodeRS)

                            Case "cl_sphere"
                                FindInCycle(IIf(fgQ.get_TextMatrix(fgQ.Row, 5) = "K", "COD", "NAME_KR_R"), txtEdit, adoDecodeRS)
                            Case Else
                                FindInCycle(IIf(fgQ.get_TextMatrix(fgQ.Row, 5) = "K", "COD", "NAME_RUS"), txtEdit, adoDecodeRS)
                        End Select
                    End If
                End If
            Else
                Dim oNewItem As ListViewItem
                ' The list is rebuilt on every opening, so items from a previously shown
                ' classifier never linger.
                lvwList.Items.Clear()
                If bNum Then
                    ' The yes/no list has exactly two items and no subitems. Its selection is
                    ' matched later by text, not through a data view.
                    oNewItem = lvwList.Items.Add(YES_VAL)
                    oNewItem = lvwList.Items.Add(NO_VAL)
                Else
                    Select Case fgQ.get_TextMatrix(fgQ.Row, COL_CLASS)
                        Case "clcz"

                            ' Each classifier case points adoDecodeRS at its view before filling.
                            ' FindInCycle and DoFind below are handed this same view, so list item
                            ' order and search order match.
                            adoDecodeRS = obj_Shared.g_adoCZRS
                            For Each drRecord As DataRowView In adoDecodeRS
                                oNewItem = lvwList.Items.Add(drRecord("coduoz").ToString)
                                ' Subitem 0 of a ListViewItem is the item text itself, so
                                ' inserting at 1 adds the name column. Inserting at 2 repeats the
                                ' code. A null name becomes Nothing through Utils.Nz.
                                oNewItem.SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, Utils.Nz(drRecord("name_kr_r"), Nothing)))
                                oNewItem.SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, drRecord("coduoz").ToString))
                            Next

                        Case "clpou_type"
                            adoDecodeRS = obj_Shared.CLPOU_TYPE().DefaultView
                            For Each drRecord As DataRowView In adoDecodeRS
                                oNewItem = lvwList.Items.Add(drRecord("COD").ToString)
                                oNewItem.SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, Utils.Nz(drRecord("NAME_RUS"), Nothing)))
                                oNewItem.SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, drRecord("COD").ToString))
                            Next
                        Case "clkpu_type"
                            adoDecodeRS = obj_Shared.CLKPU_TYPE().DefaultView
                            For Each drRecord As DataRowView In adoDecodeRS
                                oNewItem = lvwList.Items.Add(drRecord("COD").ToString)
                                oNewItem.SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, Utils.Nz(drRecord("NAME_RUS"), Nothing)))
                                oNewItem.SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, drRecord("COD").ToString))
                            Next
                        Case "cl_spec"
                            ' CL_SPEC() and g_adoCZRS are enumerated directly rather than through
                            ' DefaultView, so whatever they return must yield DataRowView items
                            ' for the loop to work.
                            adoDecodeRS = obj_Shared.CL_SPEC()
                            For Each drRecord As DataRowView In adoDecodeRS
                                oNewItem = lvwList.Items.Add(drRecord("CODSPEC").ToString)
                                oNewItem.SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, Utils.Nz(drRecord("NAMESPEC_R"), Nothing)))
                                oNewItem.SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, drRecord("CODSPEC").ToString))
                                ' Specialities get a fourth column holding PREFIX, which the other
                                ' single-table classifiers do not carry.
                                oNewItem.SubItems.Insert(3, New ListViewItem.ListViewSubItem(Nothing, drRecord("PREFIX").ToString))

                            Next
                        Case "cloked"
                            adoDecodeRS = obj_Shared.CL_OKED().DefaultView
                            For Each drRecord As DataRowView In adoDecodeRS
                                oNewItem = lvwList.Items.Add(drRecord("CodOKED").ToString)
                                oNewItem.SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, Utils.Nz(drRecord("name_oked"), Nothing)))
                                oNewItem.SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, drRecord("CodOKED").ToString))
                            Next
                        Case "cl_sphere"
                            adoDecodeRS = obj_Shared.CL_SPHERE().DefaultView
                            For Each drRecord As DataRowView In adoDecodeRS
                                oNewItem = lvwList.Items.Add(drRecord("COD").ToString)
                                oNewItem.SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, Utils.Nz(drRecord("NAME_KR_R"), Nothing)))
                                oNewItem.SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, drRecord("COD").ToString))
                            Next

                        Case "cl_total"
                            ' The prefix "$01" reads from TB_ATE. Every other prefix reads the
                            ' shared g_adoCL_Total table narrowed to rows with that PREFIX.
                            If fgQ.get_TextMatrix(fgQ.Row, COL_PREFIX) = "$01" Then
                                adoDecodeRS = obj_Shared.TB_ATE.DefaultView
                            Else

                                ' Single quotes are doubled so the prefix stays one string literal
                                ' in the RowFilter expression; a prefix of O'K becomes PREFIX =
                                ' 'O''K'. The filter is set on the table's DefaultView and stays
                                ' in place after this handler returns.
                                obj_Shared.g_adoCL_Total.DefaultView.RowFilter = "PREFIX = '" & Replace(fgQ.get_TextMatrix(fgQ.Row, COL_PREFIX), "'", "''") & "'"

                                adoDecodeRS = obj_Shared.g_adoCL_Total.DefaultView
                            End If

                            For Each drRecord As DataRowView In adoDecodeRS
                                oNewItem = lvwList.Items.Add(Utils.Nz(drRecord("cod"), drRecord("cod")))
                                oNewItem.SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, Utils.Nz(drRecord("name_rus"), Nothing)))
                                oNewItem.SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, drRecord("cod")))
                                ' For cl_total the fourth column holds coduoz, while for cl_spec
                                ' it holds PREFIX.
                                oNewItem.SubItems.Insert(3, New ListViewItem.ListViewSubItem(Nothing, drRecord("coduoz")))

                            Next
                        Case Else
                            ' An unknown class only gets this message. The list stays empty and
                            ' execution continues into the sizing code below.
                            MessageBox.Show("Не описан классификатор " & fgQ.get_TextMatrix(fgQ.Row, COL_CLASS))
                    End Select
                End If

                ' Height is one extra item row on top of all items, measured from the first item's
                ' bounds. For example, 10 items of 16 pixels give 11 × 16 = 176 pixels before
                ' SP.PixelsToTwipsY. An empty list, as after the message above, makes Items(0)
                ' raise an exception that ends in the Catch.
                Dim nListHeight As Int32 = SP.PixelsToTwipsY((lvwList.Items.Count + 1) * lvwList.Items(0).Bounds.Height)


                Dim txtList As MaskedTextBox
                ' When fmDouble is open, the list attaches to one of its two boxes. Otherwise it
                ' attaches to txtEdit placed over the grid cell.
                If fmDouble.Visible Then
                    ' The button sits beside whichever box it serves, so if its top equals
                    ' fmDouble.Top plus txtMore.Top the list belongs to txtMore. Any other
                    ' position means txtLess.
                    If SP.PixelsToTwipsY(cmdTempCombo.Top) = SP.PixelsToTwipsY(fmDouble.Top) + SP.PixelsToTwipsY(txtMore.Top) Then
                        txtList = txtMore
                    Else
                        txtList = txtLess
                    End If
                    ' The test position is just below txtMore, with a gap of 50 in converted
                    ' units, whichever box was chosen. It is compared with the vertical midpoint
                    ' of fgQ to decide whether the list opens upward or downward.
                    Dim nListTop As Integer = SP.PixelsToTwipsY(fmDouble.Top) + SP.PixelsToTwipsY(txtMore.Top) + SP.PixelsToTwipsY(txtMore.Height) + 50
                    ' In the lower half the list opens above the box. If it would not fit between
                    ' the grid top and the box top, it is clipped to start at fgQ.Top and fill
                    ' that gap. Otherwise it ends exactly at the box top.
                    If nListTop > SP.PixelsToTwipsY(fgQ.Top) + (SP.PixelsToTwipsY(fgQ.Height) / 2) Then
                        If nListHeight > (SP.PixelsToTwipsY(fmDouble.Top) + SP.PixelsToTwipsY(txtList.Top) - SP.PixelsToTwipsY(fgQ.Top)) Then
                            lvwList.SetBounds(SP.TwipsToPixelsX(SP.PixelsToTwipsX(fmDouble.Left) + SP.PixelsToTwipsX(txtList.Left)), fgQ.Top, SP.TwipsToPixelsX(SP.PixelsToTwipsX(txtList.Width)), SP.TwipsToPixelsY(SP.PixelsToTwipsY(fmDouble.Top) + SP.PixelsToTwipsY(txtList.Top) - SP.PixelsToTwipsY(fgQ.Top)))
                        Else
                            lvwList.SetBounds(SP.TwipsToPixelsX(SP.PixelsToTwipsX(fmDouble.Left) + SP.PixelsToTwipsX(txtList.Left)), SP.TwipsToPixelsY(SP.PixelsToTwipsY(fmDouble.Top) + SP.PixelsToTwipsY(txtList.Top) - nListHeight), SP.TwipsToPixelsX(SP.PixelsToTwipsX(txtList.Width)), SP.TwipsToPixelsY(nListHeight))
                        End If
                    Else
                        ' In the upper half the list opens below the box. Its height is capped at
                        ' the room left down to the grid's bottom edge, so it never extends past
                        ' fgQ.
                        If nListHeight > (SP.PixelsToTwipsY(fgQ.Top) + SP.PixelsToTwipsY(fgQ.Height) - (SP.PixelsToTwipsY(fmDouble.Top) + SP.PixelsToTwipsY(txtList.Top) + SP.PixelsToTwipsY(txtList.Height))) Then
                            lvwList.SetBounds(SP.TwipsToPixelsX(SP.PixelsToTwipsX(fmDouble.Left) + SP.PixelsToTwipsX(txtList.Left)), SP.TwipsToPixelsY(SP.PixelsToTwipsY(fmDouble.Top) + SP.PixelsToTwipsY(txtList.Top) + SP.PixelsToTwipsY(txtList.Height)), SP.TwipsToPixelsX(SP.PixelsToTwipsX(txtList.Width)), SP.TwipsToPixelsY(SP.PixelsToTwipsY(fgQ.Top) + SP.PixelsToTwipsY(fgQ.Height) - (SP.PixelsToTwipsY(fmDouble.Top) + SP.PixelsToTwipsY(txtList.Top) + SP.PixelsToTwipsY(txtList.Height))))
                        Else
                            lvwList.SetBounds(SP.TwipsToPixelsX(SP.PixelsToTwipsX(fmDouble.Left) + SP.PixelsToTwipsX(txtList.Left)), SP.TwipsToPixelsY(SP.PixelsToTwipsY(fmDouble.Top) + SP.PixelsToTwipsY(txtList.Top) + SP.PixelsToTwipsY(txtList.Height)), SP.TwipsToPixelsX(SP.PixelsToTwipsX(txtList.Width)), SP.TwipsToPixelsY(nListHeight))
                        End If
                    End If
                Else
                    ' fgQ.CellLeft, CellTop, CellWidth and CellHeight are added straight to
                    ' converted grid positions, so they are taken in the same converted units.
                    txtList = txtEdit
                    ' txtEdit is laid over the current cell, shifted 8 units left and up and made
                    ' 8 units taller, so it covers the cell border.
                    txtList.SetBounds(SP.TwipsToPixelsX(SP.PixelsToTwipsX(fgQ.Left) + fgQ.CellLeft - 8), SP.TwipsToPixelsY(SP.PixelsToTwipsY(fgQ.Top) + fgQ.CellTop - 8), SP.TwipsToPixelsX(fgQ.CellWidth), SP.TwipsToPixelsY(fgQ.CellHeight + 8))
                    If bNum Then
                        ' For yes/no rows the box only displays the current cell text and is
                        ' disabled, so the value can be changed only by choosing from the list.
                        txtList.Text = fgQ.Text
                        txtList.Visible = True
                        txtList.Enabled = False
                        ' The yes/no list is always placed 20 units under the cell. It is two
                        ' padded cell heights tall and reaches from the cell's left edge to the
                        ' grid's right edge.
                        lvwList.SetBounds(SP.TwipsToPixelsX(SP.PixelsToTwipsX(fgQ.Left) + fgQ.CellLeft - 8), SP.TwipsToPixelsY(SP.PixelsToTwipsY(fgQ.Top) + fgQ.CellHeight + fgQ.CellTop + 20), SP.TwipsToPixelsX(SP.PixelsToTwipsX(fgQ.Width) - fgQ.CellLeft), SP.TwipsToPixelsY((fgQ.CellHeight + 8) * 2))
                    Else
                        ' If EditExpr declines the edit, the handler returns before the list is
                        ' shown. The items filled above stay in lvwList but hidden.
                        If Not EditExpr(Keys.Space, txtList) Then
                            Exit Sub
                        End If

                        ' A cell in the lower half of the grid gets its list above it. The list
                        ' ends 50 units above the cell top, and if it is taller than CellTop minus
                        ' 50 it is clipped to start at fgQ.Top.
                        If (SP.PixelsToTwipsY(fgQ.Top) + fgQ.CellTop) > SP.PixelsToTwipsY(fgQ.Top) + (SP.PixelsToTwipsY(fgQ.Height) / 2) Then
                            If nListHeight > fgQ.CellTop - 50 Then
                                lvwList.SetBounds(SP.TwipsToPixelsX(SP.PixelsToTwipsX(fgQ.Left) + fgQ.CellLeft - 8), fgQ.Top, SP.TwipsToPixelsX(SP.PixelsToTwipsX(fgQ.Width) - fgQ.CellLeft), SP.TwipsToPixelsY(fgQ.CellTop - 50))
                            Else
                                lvwList.SetBounds(SP.TwipsToPixelsX(SP.PixelsToTwipsX(fgQ.Left) + fgQ.CellLeft - 8), SP.TwipsToPixelsY(SP.PixelsToTwipsY(fgQ.Top) + (fgQ.CellTop - 50 - nListHeight)), SP.TwipsToPixelsX(SP.PixelsToTwipsX(fgQ.Width) - fgQ.CellLeft), SP.TwipsToPixelsY(nListHeight))
                            End If
                        Else
                            ' A cell in the upper half gets its list 20 units below the cell. The
                            ' height is capped at the room left between there and the grid's
                            ' bottom edge.
                            If nListHeight > SP.PixelsToTwipsY(fgQ.Height) - (fgQ.CellHeight + fgQ.CellTop + 20) Then
                                lvwList.SetBounds(SP.TwipsToPixelsX(SP.PixelsToTwipsX(fgQ.Left) + fgQ.CellLeft - 8), SP.TwipsToPixelsY(SP.PixelsToTwipsY(fgQ.Top) + fgQ.CellHeight + fgQ.CellTop + 20), SP.TwipsToPixelsX(SP.PixelsToTwipsX(fgQ.Width) - fgQ.CellLeft), SP.TwipsToPixelsY(SP.PixelsToTwipsY(fgQ.Height) - (fgQ.CellHeight + fgQ.CellTop + 20)))

                            Else
                                lvwList.SetBounds(SP.TwipsToPixelsX(SP.PixelsToTwipsX(fgQ.Left) + fgQ.CellLeft - 8), SP.TwipsToPixelsY(SP.PixelsToTwipsY(fgQ.Top) + fgQ.CellHeight + fgQ.CellTop + 20), SP.TwipsToPixelsX(SP.PixelsToTwipsX(fgQ.Width) - fgQ.CellLeft), SP.TwipsToPixelsY(nListHeight))
                            End If
                        End If
                    End If
                End If

                ' Preselection runs only when the box already holds a value. An empty box opens
                ' the list with nothing selected.
                If Not Utils.IsEmptyString(txtList.Text) Then

                    If bNum Then
                        ' FindItemWithText with includeSubItems True searches from index 0 and
                        ' returns the first item whose text or a subitem begins with the box text,
                        ' ignoring case. No match leaves nothing selected.
                        oNewItem = lvwList.FindItemWithText(txtList.Text, True, 0)
                        If Not (oNewItem Is Nothing) Then
                            oNewItem.Selected = True
                        End If
                    Else
                        ' For fmDouble boxes, the matching view is rebound and FindInCycle
                        ' searches its code column for the box text. cl_total and every unlisted
                        ' class fall into Case Else here.
                        If fmDouble.Visible Then
                            If Not Utils.IsEmptyString(txtList.Text) Then
                                Select Case fgQ.get_TextMatrix(fgQ.Row, COL_CLASS)
                                    Case "clcz"
                                        adoDecodeRS = obj_Shared.g_adoCZRS
                                        FindInCycle("CODUOZ", txtList, adoDecodeRS)
                                    Case "clpou_type"
                                        adoDecodeRS = obj_Shared.CLPOU_TYPE().DefaultView
                                        FindInCycle("COD", txtList, adoDecodeRS)
                                    Case "clkpu_type"
                                        adoDecodeRS = obj_Shared.CLKPU_TYPE().DefaultView
                                        FindInCycle("COD", txtList, adoDecodeRS)
                                    Case "cl_spec"
                                        adoDecodeRS = obj_Shared.CL_SPEC()
                                        FindInCycle("CODSPEC", txtList, adoDecodeRS)
                                    Case "cloked"
                                        adoDecodeRS = obj_Shared.CL_OKED().DefaultView
                                        FindInCycle("CodOKED", txtList, adoDecodeRS)
                                    Case "cl_sphere"
                                        adoDecodeRS = obj_Shared.CL_SPHERE().DefaultView
                                        FindInCycle("COD", txtList, adoDecodeRS)
                                    Case Else
                                        If fgQ.get_TextMatrix(fgQ.Row, COL_PREFIX) = "$01" Then
                                            adoDecodeRS = obj_Shared.TB_ATE.DefaultView
                                        Else

                                            obj_Shared.g_adoCL_Total.DefaultView.RowFilter = "PREFIX = '" & Replace(fgQ.get_TextMatrix(fgQ.Row, COL_PREFIX), "'", "''") & "'"
                                            adoDecodeRS = obj_Shared.g_adoCL_Total.DefaultView
                                        End If

                                        FindInCycle("COD", txtList, adoDecodeRS)
                                End Select
                            End If
                        Else
                            ' In the grid-cell case the value to look for comes from
                            ' GetCod("COND_G") rather than from the box text. If that value is
                            ' empty, no search is made and nothing is preselected.
                            Dim sCritFind As String = GetCod("COND_G")
                            Select Case fgQ.get_TextMatrix(fgQ.Row, COL_CLASS)
                                Case "clcz"
                                    If Not Utils.IsEmptyString(sCritFind) Then
                                        adoDecodeRS = obj_Shared.g_adoCZRS
                                        DoFind(sCritFind, "CODUOZ", adoDecodeRS)
                                    End If

                                Case "clpou_type"
                                    If Not Utils.IsEmptyString(sCritFind) Then
                                        adoDecodeRS = obj_Shared.CLPOU_TYPE().DefaultView
                                        DoFind(sCritFind, "COD", adoDecodeRS)
                                    End If
                                Case "clkpu_type"
                                    If Not Utils.IsEmptyString(sCritFind) Then
                                        adoDecodeRS = obj_Shared.CLKPU_TYPE().DefaultView
                                        DoFind(sCritFind, "COD", adoDecodeRS)
                                    End If
                                Case "cl_spec"
                                    If Not Utils.IsEmptyString(sCritFind) Then
                                        adoDecodeRS = obj_Shared.CL_SPEC()
                                        DoFind(sCritFind, "CODSPEC", adoDecodeRS)
                                    End If
                                Case "cloked"
                                    If Not Utils.IsEmptyString(sCritFind) Then
                                        adoDecodeRS = obj_Shared.CL_OKED().DefaultView
                                        DoFind(sCritFind, "CodOKED", adoDecodeRS)
                                    End If


                                Case "cl_sphere"
                                    If Not Utils.IsEmptyString(sCritFind) Then
                                        adoDecodeRS = obj_Shared.CL_SPHERE().DefaultView
                                        DoFind(sCritFind, "COD", adoDecodeRS)
                                    End If
                                Case Else
                                    If Not Utils.IsEmptyString(sCritFind) Then
                                        ' Case Else covers cl_total and any other class. It
                                        ' repeats the $01/PREFIX choice and RowFilter quoting used
                                        ' when the list was filled, so DoFind searches the same
                                        ' rows that were listed.
                                        If fgQ.get_TextMatrix(fgQ.Row, COL_PREFIX) = "$01" Then
                                            adoDecodeRS = obj_Shared.TB_ATE.DefaultView
                                        Else

                                            obj_Shared.g_adoCL_Total.DefaultView.RowFilter = "PREFIX = '" & Replace(fgQ.get_TextMatrix(fgQ.Row, COL_PREFIX), "'", "''") & "'"
                                            adoDecodeRS = obj_Shared.g_adoCL_Total.DefaultView
                                        End If

                                        DoFind(sCritFind, "COD", adoDecodeRS)
                                    End If
                            End Select
                        End If
                    End If
                End If

                ' The list is shown last, after filling, placement and preselection. It is brought
                ' in front of fmDouble and the grid and given focus so keys go straight to it.
                lvwList.Visible = True
                lvwList.BringToFront()
                lvwList.Focus()
            End If
        Catch ex As Exception
            ' Errors are reported in a message box and not rethrown. Whatever was already done,
            ' such as items filled or txtEdit moved, stays as it was.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
