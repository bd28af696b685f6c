' Validating handlers for the resume form's optional text boxes. Each handler first clears the
' control's old error. Blank input sets the matching column of RESUME_Row to null. Any other input
' is checked, and a bad value sets e.Cancel, which holds focus on the box, plus an ErrorProvider
' message. Numeric boxes need a whole number from 0 to Integer.MaxValue, and the date box is
' normalized by Utils before its check. Accepted values are not written to the row here.
Imports System.ComponentModel
Partial Friend Class frmResume
    Inherits System.Windows.Forms.Form

#Region "Validating"
    Private Sub txtStag_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtStag.Validating
        ' Cleared first so a message left by an earlier rejected entry disappears once the new
        ' text passes.
        ErrorProvider1.SetError(txtStag, Nothing)
        ' In VB a string compared with Nothing is compared with the empty string, so
        ' whitespace-only input counts as blank.
        If txtStag.Text.Trim = Nothing Then
            If (Not RESUME_Row.Isstag_letNull) Then
                RESUME_Row.Setstag_letNull()
            End If
            ' DataRow.ClearErrors removes the errors of every column in the row, not only this
            ' field's.
            RESUME_Row.ClearErrors()
        Else
            If Not IsNumeric(txtStag.Text) Then
                e.Cancel = True
                ErrorProvider1.SetError(txtStag, "Поле должно быть числовым")
                ' Leaving here is required, because the CDbl and CInt calls below throw on text
                ' that is not numeric.
                Exit Sub
            End If
            ' IsNumeric accepts fractions, and CInt rounds them, so "2.5" gives CDbl 2.5 against
            ' CInt 2 and is rejected. Whole numbers match and pass.
            If CDbl(txtStag.Text) < 0 OrElse CDbl(txtStag.Text) > Integer.MaxValue OrElse CDbl(txtStag.Text) <> CInt(txtStag.Text) Then
                e.Cancel = True
                ErrorProvider1.SetError(txtStag, "Поле должно быть целым и больше или равно 0")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Months of experience: the same whole-number rules as txtStag, plus an upper limit of 11.
    ''' </summary>
    Private Sub txtStagMes_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtStagMes.Validating
        ErrorProvider1.SetError(txtStagMes, Nothing)
        If txtStagMes.Text.Trim = Nothing Then
            If (Not RESUME_Row.Isstag_mesNull) Then
                RESUME_Row.Setstag_mesNull()
            End If
            RESUME_Row.ClearErrors()
        Else
            If Not IsNumeric(txtStagMes.Text) Then
                e.Cancel = True
                ErrorProvider1.SetError(txtStagMes, "Поле должно быть числовым")
                Exit Sub
            End If
            If CDbl(txtStagMes.Text) < 0 OrElse CDbl(txtStagMes.Text) > Integer.MaxValue OrElse CDbl(txtStagMes.Text) <> CInt(txtStagMes.Text) Then
                e.Cancel = True
                ErrorProvider1.SetError(txtStagMes, "Поле должно быть целым и больше или равно 0")
                ' The exit keeps the range check below from overwriting this message with a second
                ' SetError.
                Exit Sub
            End If
            ' By this point the text is a non-negative whole number, so Val returns that same
            ' number. For example, "12" is rejected and "11" passes.
            If Val(txtStagMes.Text) >= 12 Then
                e.Cancel = True
                ErrorProvider1.SetError(txtStagMes, "Поле должно быть меньше 12")
            End If

        End If


    End Sub

    ''' <summary>
    ''' Same rules as txtStag: blank clears the MANY column, and anything else must be a whole
    ''' number from 0 to Integer.MaxValue.
    ''' </summary>
    Private Sub txtMinZarp_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtMinZarp.Validating
        ErrorProvider1.SetError(txtMinZarp, Nothing)
        If txtMinZarp.Text.Trim = Nothing Then
            If (Not RESUME_Row.IsMANYNull) Then
                RESUME_Row.SetMANYNull()
            End If
            RESUME_Row.ClearErrors()
        Else
            If Not IsNumeric(txtMinZarp.Text) Then
                e.Cancel = True
                ErrorProvider1.SetError(txtMinZarp, "Поле должно быть числовым")
                Exit Sub
            End If
            If CDbl(txtMinZarp.Text) < 0 OrElse CDbl(txtMinZarp.Text) > Integer.MaxValue OrElse CDbl(txtMinZarp.Text) <> CInt(txtMinZarp.Text) Then
                e.Cancel = True
                ErrorProvider1.SetError(txtMinZarp, "Поле должно быть целым и больше или равно 0")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same rules again, applied to the kolres column.
    ''' </summary>
    Private Sub txtKolRes_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKolRes.Validating
        ErrorProvider1.SetError(txtKolRes, Nothing)
        If txtKolRes.Text.Trim = Nothing Then
            If (Not RESUME_Row.IskolresNull) Then
                RESUME_Row.SetkolresNull()
            End If
            RESUME_Row.ClearErrors()
        Else
            If Not IsNumeric(txtKolRes.Text) Then
                e.Cancel = True
                ErrorProvider1.SetError(txtKolRes, "Поле должно быть числовым")
                Exit Sub
            End If
            If CDbl(txtKolRes.Text) < 0 OrElse CDbl(txtKolRes.Text) > Integer.MaxValue OrElse CDbl(txtKolRes.Text) <> CInt(txtKolRes.Text) Then
                e.Cancel = True
                ErrorProvider1.SetError(txtKolRes, "Поле должно быть целым и больше или равно 0")
            End If
        End If

    End Sub

    Private Sub txtDATEBEG_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDATEBEG.Validating
        ErrorProvider1.SetError(txtDATEBEG, Nothing)

        'first check if null, since it is not mandatory
        If Utils.IsMaskedTextEmpty(txtDATEBEG) Then
            ' Unlike the numeric boxes, the column is set to null without first testing whether it
            ' already is null.
            RESUME_Row.SetDATEBEGNull()
            RESUME_Row.ClearErrors()
        Else
            'Since MaskedTextBox seems not to work properly and the switches are not consequent, sometimes
            'wrong dates as xx.xx.2008 are possible, this ´checks and fixes the date input

            txtDATEBEG.Text = Utils.ValidateDateTime(txtDATEBEG.Text)

            'add invalid date check
            If Not (Utils.IsValidDate(txtDATEBEG.Text)) Then
                ' The check reads the text already rewritten by Utils.ValidateDateTime, so the box
                ' keeps the normalized text even when the date is rejected.
                e.Cancel = True
                ErrorProvider1.SetError(txtDATEBEG, "Неправильная дата")
            End If
        End If
    End Sub

#End Region


End Class
