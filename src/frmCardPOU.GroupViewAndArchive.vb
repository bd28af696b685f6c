' Sets up the card form for a given group key and manages the list of archived vacancies.
' PouTabVisible changes captions, visibility, colours and layout for each key. The button handlers
' work on the local archiv_vac table of DS_POU1. Rows can be ticked through FL_SEL, and restoring
' deletes the ticked rows from that table. The message shown to the user says the restore takes
' effect when the card is saved. Refreshing reloads the table from the service for the current
' card's NPP, which also discards any pending restores.
Imports PelreTec.DalreTroService

Partial Class frmCardPOU
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each key only changes captions and control properties on f, then the function returns True.
    ''' An unknown key shows an error message and still returns True.
    ''' </summary>
    Private Overloads Function PouTabVisible(ByVal f As frmCardPOU, ByVal sGroupName As String) As Boolean

        Select Case sGroupName
            Case "POU"
                f.lblMainCaption.Text = "Предприятие"
                f.Text = "Предприятие"
                f.chkUnvisible.Visible = True
                f.lblNameInfo.Visible = True
                f.lblDescript.Text = "Особые сведения"
                f.grpSmiName.Visible = True

            Case "POU1"
                f.lblMainCaption.Text = "Прямой работодатель"
                f.Text = "Предприятие"
                f.grpContact.Text = "Контактные сведения работодателя"
                f.lblDescript.Text = "Особые сведения Работодателя"

                f.chkUnvisible.Visible = True
                f.lblNameInfo.Visible = True

                ' Maroon text on Bisque marks a field as fixed in this mode. POU3_3 uses the same
                ' colours for text boxes that it makes ReadOnly.
                f.cmbType.DropDownStyle = ComboBoxStyle.Simple
                f.cmbType.ForeColor = Color.Maroon
                f.cmbType.BackColor = Color.Bisque

            Case "POU2"
                f.lblMainCaption.Text = "Частное агентство"
                f.Text = "Предприятие"
                f.grpFullShortName.Text = "Наименование Частного агентства"
                f.grpContact.Text = "Контактные сведения Частного агентства"
                f.lblDescript.Text = "Особые сведения Частного агентства"

                f.chkUnvisible.Visible = False
                f.cmbType.DropDownStyle = ComboBoxStyle.Simple
                f.cmbType.ForeColor = Color.Maroon
                f.cmbType.BackColor = Color.Bisque
                f.lblNameInfo.Visible = True

            Case "POU3"
                f.lblMainCaption.Text = "Средства массовой информации"
                f.Text = "Предприятие"
                f.grpFullShortName.Text = "Наименование СМИ"
                f.grpContact.Visible = False
                f.lblDescript.Text = "Особые сведения СМИ"

                f.chkUnvisible.Visible = False
                f.cmbType.DropDownStyle = ComboBoxStyle.Simple
                f.cmbType.ForeColor = Color.Maroon
                f.cmbType.BackColor = Color.Bisque
                f.lblNameInfo.Visible = True

                ' Only POU3 hides the contact group, so the description label and box move up and
                ' grow to fill the freed space.
                f.lblDescript.Location = New Point(11, 125)
                f.txtDescript.Location = New Point(11, 146)
                f.txtDescript.Size = New Size(636, 324)

                f.grpFullShortName.Visible = False
                f.grpSmiName.Visible = True
                ' grpSmiName takes the hidden name group's exact position and size, so it appears
                ' in the same slot.
                f.grpSmiName.Location = f.grpFullShortName.Location
                f.grpSmiName.Size = f.grpFullShortName.Size

                ' These two buttons are set on the instance running this method, not on f.
                cmdOrg.Visible = True
                cmdVak.Visible = False

                ' The media variant drops the second tab page entirely instead of hiding it.
                f.TabControl1.TabPages.RemoveByKey("TabPage2")


            Case "POU3_3"
                f.lblMainCaption.Text = "Предприятие"
                f.Text = "Предприятие"
                f.chkUnvisible.Visible = True
                f.lblNameInfo.Visible = True
                f.lblDescript.Text = "Особые сведения"
                f.grpSmiName.Visible = True


                f.cmbRegion.DropDownStyle = ComboBoxStyle.Simple
                f.cmbRegion.ForeColor = Color.Maroon
                f.cmbRegion.BackColor = Color.Bisque


                f.txtIstochPol.ForeColor = Color.Maroon
                f.txtIstochPol.BackColor = Color.Bisque
                f.txtIstochPol.ReadOnly = True

                f.txtIstochKr.ForeColor = Color.Maroon
                f.txtIstochKr.BackColor = Color.Bisque
                f.txtIstochKr.ReadOnly = True

                f.cmbType.DropDownStyle = ComboBoxStyle.Simple
                f.cmbType.ForeColor = Color.Maroon
                f.cmbType.BackColor = Color.Bisque


            Case Else
                MsgBox("Неожиданная ошибка. sGroupName = " & sGroupName)
        End Select


        Return True
    End Function

    Private Sub btnSel_All_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSel_All.Click
        Dim drV As WDS_TORTEDEX.archiv_vacRow

        For Each drV In DS_POU1.archiv_vac
            drV.FL_SEL = True
        Next

    End Sub

    Private Sub btnUnSel_ALL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnSel_ALL.Click
        Dim drV As WDS_TORTEDEX.archiv_vacRow

        For Each drV In DS_POU1.archiv_vac
            drV.FL_SEL = False
        Next
    End Sub

    Private Sub btnRestArch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestArch.Click
        Dim drVs As WDS_TORTEDEX.archiv_vacRow
        Dim iCntSel As Integer

        If DS_POU1.archiv_vac.Rows.Count = 0 Then
            MsgBox("Архивные записи отсутствуют")
            Exit Sub
        End If

        If MsgBox("Восстановленные Вакансии появятся на портале после сохранения карточки. Восстановить вакансии из архива ?", _
                   MsgBoxStyle.YesNo, "Восстановление вакансии из архива") <> MsgBoxResult.Yes Then
            Exit Sub
        End If

        iCntSel = 0
        ' The loop walks a copy because Delete on an Added row removes it from the table, which
        ' would change the collection being enumerated. The copy keeps row states, so rows already
        ' deleted in earlier clicks are skipped here. FindByidvacansy relies on idvacansy being
        ' the key. Example: five rows, two ticked, none deleted before, so two rows are deleted
        ' and iCntSel ends at 2.
        For Each drVs In CType(DS_POU1.archiv_vac.Copy, WDS_TORTEDEX.archiv_vacDataTable)
            If (drVs.RowState <> DataRowState.Deleted) AndAlso (drVs.FL_SEL <> 0) Then
                DS_POU1.archiv_vac.FindByidvacansy(drVs.idvacansy).Delete()
                iCntSel = iCntSel + 1
            End If
        Next

        ' The count covers only rows marked in this click, which is why the message says
        ' "additionally".
        MsgBox("После сохранения карточки дополнительно " & iCntSel & " вакансий будет восстановлено  из архива .")

    End Sub

    Private Sub cmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRefresh.Click
        If MsgBox("Обновить перечень вакансий из архива ?", _
                                 MsgBoxStyle.YesNo, "Обновление перечня вакансий из архива") <> MsgBoxResult.Yes Then
            Exit Sub
        End If

        ' Clearing first drops the pending deletions, so earlier restore marks are lost. It also
        ' removes rows no longer in the archive, which a Merge alone would keep.
        DS_POU1.archiv_vac.Clear()

        ' The rows fetched belong to the card currently loaded into KARTPOU_Row.
        DS_POU1.archiv_vac.Merge(obj_Shared.oService.archiv_vacFillbyNPP(KARTPOU_Row.NPP))
    End Sub
End Class
