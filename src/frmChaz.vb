' Holds its own copy of a WDS_TORTEDEX dataset, merged in at construction, and edits kolvakres
' rows, which REC_TYPE splits into VAK and RES, through two date grids and two count grids bound
' to binding sources. Clicking the SELBUTTON column of a date grid first looks for pending changes
' of that grid's type and asks the user with a Yes/No box. It then rebuilds kolvakres with only
' rows of the other type and shows the selected date. New rows in the count grids take their date
' from the current row of the matching date grid and their NPP from the first uchet_info row.
' IsKOLVAKRESEndEdit and KOLVAKRESCommonSave give a save, discard or cancel choice over all
' kolvakres changes.
Imports PelreTec.DalreTroService

Public Class frmChaz

    ''' <summary>
    ''' Assumes uchet_info holds at least one row; with an empty table, index 0 throws.
    ''' </summary>
    Public ReadOnly Property uchet_info_Row() As WDS_TORTEDEX.uchet_infoRow
        Get
            Return WdS_TORTEDEX1.uchet_info(0)
        End Get
    End Property
    Public ReadOnly Property DATERES_Row() As WDS_TORTEDEX.datesvedRow
        Get
            ' The DefaultValuesNeeded handlers test this for Nothing before copying its DATE_SVED.
            Return CType(Utils.BindingSourceCurrentRow(DATERESBindingSource), WDS_TORTEDEX.datesvedRow)
        End Get
    End Property
    Public ReadOnly Property DATEVAK_Row() As WDS_TORTEDEX.datesvedRow
        Get
            Return CType(Utils.BindingSourceCurrentRow(DATEVakBindingSource), WDS_TORTEDEX.datesvedRow)
        End Get
    End Property
    Public ReadOnly Property KOLVAK_Row() As WDS_TORTEDEX.kolvakresRow
        Get
            Return CType(Utils.BindingSourceCurrentRow(KOLVAKBindingSource), WDS_TORTEDEX.kolvakresRow)
        End Get
    End Property

    Public ReadOnly Property KOLRES_Row() As WDS_TORTEDEX.kolvakresRow
        Get
            Return CType(Utils.BindingSourceCurrentRow(KOLRESBindingSource), WDS_TORTEDEX.kolvakresRow)
        End Get
    End Property

    Public Sub New(ByVal dsWDS_TORTEDEX As WDS_TORTEDEX)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        WdS_TORTEDEX1.EnforceConstraints = False
        ' Constraints are off before merging, so incoming rows load even when they break keys or
        ' relations of the local schema. Clear empties the form's own dataset so that only the
        ' caller's rows remain after Merge.
        WdS_TORTEDEX1.Clear()

        ' Merge brings the caller's rows into the form's dataset together with their row states.
        WdS_TORTEDEX1.Merge(dsWDS_TORTEDEX)
    End Sub


    Private Sub dgDATESVED_Vak_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDATESVED_Vak.CellContentClick

        ' DataPropertyName is upper-cased before the compare, so a column bound to SelButton in
        ' any casing counts as the select button.
        Dim columnname As String = dgDATESVED_Vak.Columns(e.ColumnIndex).DataPropertyName.ToUpper
        Dim errMessage As String


        If columnname = "SELBUTTON" Then
            Dim Vakans As New DS_TORTEDEX.kolvakresDataTable
            Dim oRow As WDS_TORTEDEX.kolvakresRow

            ' GetChanges returns Nothing when no row is added, modified or deleted, hence the
            ' check before it is cast and walked.
            If Not WdS_TORTEDEX1.kolvakres.GetChanges() Is Nothing Then
                For Each oRow In CType(WdS_TORTEDEX1.kolvakres.GetChanges(), WDS_TORTEDEX.kolvakresDataTable)
                    ' A deleted row has no current version, so its REC_TYPE is read from the
                    ' Original version. Reading the typed property directly would throw.
                    If oRow.RowState = DataRowState.Deleted Then
                        If CInt(oRow("REC_TYPE", DataRowVersion.Original)) = enREC_TYPE.VAK Then
                            Vakans.ImportRow(oRow)
                        End If
                    Else
                        If oRow.REC_TYPE = enREC_TYPE.VAK Then
                            Vakans.ImportRow(oRow)
                        End If
                    End If
                Next

                If Vakans.Count > 0 Then
                    Dim rez As MsgBoxResult
                    rez = MsgBox("Записи были изменены. Сохранить изменения?", MsgBoxStyle.YesNo)

                    If rez = MsgBoxResult.Yes Then
                        errMessage = Nothing
                        Dim DSChange As New WDS_TORTEDEX
                        DSChange.Merge(WdS_TORTEDEX1.uchet_info)
                        DSChange.Merge(Vakans)

                        If DSChange Is Nothing Then
                            MsgBox(errMessage)
                        End If

                    End If
                End If
            End If

            ' Rebuilds kolvakres so it keeps only RES rows. For example, with 3 VAK rows and 2 RES
            ' rows, the table ends up holding the 2 RES rows. ImportRow carries each row's
            ' versions and state, so a deleted RES row stays deleted after the Merge.
            Dim otherRows As New DS_TORTEDEX.kolvakresDataTable

            For Each oRow In WdS_TORTEDEX1.kolvakres
                If oRow.RowState = DataRowState.Deleted Then
                    If CInt(oRow("REC_TYPE", DataRowVersion.Original)) = enREC_TYPE.RES Then
                        otherRows.ImportRow(oRow)
                    End If
                Else
                    If oRow.REC_TYPE = enREC_TYPE.RES Then
                        otherRows.ImportRow(oRow)
                    End If
                End If
            Next
            WdS_TORTEDEX1.kolvakres.Clear()
            WdS_TORTEDEX1.kolvakres.Merge(otherRows)


            ' Assumes the VAK date grid has a current row, since DATEVAK_Row is used without a
            ' Nothing test.
            txtVak.Text = DATEVAK_Row.DATE_SVED


        End If
    End Sub

    ''' <summary>
    ''' Mirrors the VAK handler with the types swapped: it checks pending RES changes, keeps only
    ''' VAK rows, and shows the RES date.
    ''' </summary>
    Private Sub dgDATESVED_Res_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDATESVED_Res.CellContentClick
        Dim columnname As String = dgDATESVED_Res.Columns(e.ColumnIndex).DataPropertyName.ToUpper
        Dim errMessage As String

        If columnname = "SELBUTTON" Then
            Dim Vakans As New DS_TORTEDEX.kolvakresDataTable
            Dim oRow As WDS_TORTEDEX.kolvakresRow

            If Not WdS_TORTEDEX1.kolvakres.GetChanges() Is Nothing Then
                For Each oRow In CType(WdS_TORTEDEX1.kolvakres.GetChanges(), WDS_TORTEDEX.kolvakresDataTable)
                    If oRow.RowState = DataRowState.Deleted Then
                        If CInt(oRow("REC_TYPE", DataRowVersion.Original)) = enREC_TYPE.RES Then
                            Vakans.ImportRow(oRow)
                        End If
                    Else
                        If oRow.REC_TYPE = enREC_TYPE.RES Then
                            Vakans.ImportRow(oRow)
                        End If
                    End If
                Next

                If Vakans.Count > 0 Then
                    Dim rez As MsgBoxResult
                    rez = MsgBox("Записи были изменены. Сохранить изменения?", MsgBoxStyle.YesNo)

                    If rez = MsgBoxResult.Yes Then
                        errMessage = Nothing
                        Dim DSChange As New WDS_TORTEDEX
                        DSChange.Merge(WdS_TORTEDEX1.uchet_info)
                        DSChange.Merge(Vakans)

                        If DSChange Is Nothing Then
                            MsgBox(errMessage)
                        End If

                    End If
                End If
            End If

            Dim otherRows As New DS_TORTEDEX.kolvakresDataTable

            For Each oRow In WdS_TORTEDEX1.kolvakres
                If oRow.RowState = DataRowState.Deleted Then
                    If CInt(oRow("REC_TYPE", DataRowVersion.Original)) = enREC_TYPE.VAK Then
                        otherRows.ImportRow(oRow)
                    End If
                Else
                    If oRow.REC_TYPE = enREC_TYPE.VAK Then
                        otherRows.ImportRow(oRow)
                    End If
                End If
            Next
            WdS_TORTEDEX1.kolvakres.Clear()
            WdS_TORTEDEX1.kolvakres.Merge(otherRows)

            txtRes.Text = DATERES_Row.DATE_SVED


        End If

    End Sub

    ''' <summary>
    ''' Returns True when the caller may go on: nothing changed, the user chose No and the changes
    ''' were rejected, or the save succeeded. Cancel, a failed save or an exception gives False.
    ''' </summary>
    Private Function IsKOLVAKRESEndEdit() As Boolean

        Dim ret As Boolean
        Dim rez As MsgBoxResult

        ret = False
        ' Validate pushes the value being edited in the focused control into its data source, so
        ' an edit still in progress shows up in GetChanges.
        Validate()

        Try
            If Not WdS_TORTEDEX1.kolvakres.GetChanges() Is Nothing Then

                rez = MsgBox("Сохранить изменения?", MsgBoxStyle.YesNoCancel, "Сохранение нормативов")

                If rez = MsgBoxResult.Yes Then
                    ret = KOLVAKRESCommonSave()
                ElseIf rez = MsgBoxResult.Cancel Then
                    ret = False
                Else
                    ' RejectChanges returns every kolvakres row to its last accepted values and
                    ' drops added rows.
                    WdS_TORTEDEX1.kolvakres.RejectChanges()
                    ret = True
                End If
            Else
                ret = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Return ret
    End Function

    ''' <summary>
    ''' Runs the two checks in order and returns False at the first one that fails.
    ''' </summary>
    Private Function KOLVAKRESCommonSave() As Boolean

        KOLVAKRESCommonSave = False
        If Not IsKOLVAKRESRequiredFields() Then
            Exit Function
        End If

        If Not IsKOLVAKRESLogicCheck() Then
            Exit Function
        End If

        Dim errMessage As String
        errMessage = Nothing


        ' AcceptChanges marks every kolvakres row unchanged and removes deleted rows. After this,
        ' GetChanges returns Nothing until the next edit.
        WdS_TORTEDEX1.kolvakres.AcceptChanges()

        MsgBox("Cохранено.", MsgBoxStyle.Information, "Сохранение Справочника")

        KOLVAKRESCommonSave = True

        Return True

    End Function

    Private Function IsKOLVAKRESRequiredFields() As Boolean

        Return True
    End Function

    Private Function IsKOLVAKRESLogicCheck() As Boolean

        Return True
    End Function

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Fills a new RES row from the current reserve date and the first uchet_info row. LINE_VER
    ''' starts at 0, and DATEIZ holds the moment the row was created.
    ''' </summary>
    Private Sub dgKolres_DefaultValuesNeeded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgKolres.DefaultValuesNeeded

        If DATERES_Row Is Nothing Then
            MsgBox("Заполните дату подачи сведений")
            ' With no date selected, CancelEdit drops the pending new row on the binding source.
            KOLRESBindingSource.CancelEdit()
        Else
            KOLRES_Row.DATE_SVED = DATERES_Row.DATE_SVED
            KOLRES_Row.NPP = uchet_info_Row.NPP
            KOLRES_Row.LINE_VER = 0
            KOLRES_Row.REC_TYPE = enREC_TYPE.RES
            KOLRES_Row.DATEIZ = Now
        End If

    End Sub

    ''' <summary>
    ''' Gives a new row in the VAK grid the same defaults, typed VAK and dated from the VAK date
    ''' grid's current row.
    ''' </summary>
    Private Sub dgKolvak_DefaultValuesNeeded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgKolvak.DefaultValuesNeeded
        If DATEVAK_Row Is Nothing Then
            MsgBox("Заполните дату подачи сведений")
            KOLVAKBindingSource.CancelEdit()
        Else
            KOLVAK_Row.DATE_SVED = DATEVAK_Row.DATE_SVED
            KOLVAK_Row.NPP = uchet_info_Row.NPP
            KOLVAK_Row.LINE_VER = 0
            KOLVAK_Row.REC_TYPE = enREC_TYPE.VAK
            KOLVAK_Row.DATEIZ = Now
        End If
    End Sub
End Class
