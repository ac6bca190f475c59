''' <summary>
''' Opens a deductions dialog seeded with the current deduction details and total, copies both back
''' only when the user confirms with OK, then moves focus to the rounding box.
''' </summary>
Public Class WorkSheetSalesTax1

    Private Sub cmdAddDuductions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddDuductions.Click

        Dim frm_AddOtherDeductions As AddOtherDeductions
        frm_AddOtherDeductions = New AddOtherDeductions()
        ' This hidden box keeps the deduction details for the next time the dialog opens.
        frm_AddOtherDeductions.OtherDeductions = txt_TAXRETURN_OTHER.Text
        frm_AddOtherDeductions.TotalOtherDeductions = txt_SALETAX_LINE_90.Text
        ' Any result other than OK leaves both boxes unchanged.
        If frm_AddOtherDeductions.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txt_SALETAX_LINE_90.Text = frm_AddOtherDeductions.TotalOtherDeductions
            txt_TAXRETURN_OTHER.Text = frm_AddOtherDeductions.OtherDeductions
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is released here
        ' after its values have been read.
        frm_AddOtherDeductions.Dispose()

        txt_TAXRETURN_ROUNDING.Focus()

    End Sub
End Class
