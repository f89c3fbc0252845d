''' <summary>
''' Confirm/cancel dialog whose two button handlers only set DialogResult, which returns OK or
''' Cancel to the caller of ShowDialog.
''' </summary>
Public Class frmUnitRateResult


    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        ' On a form shown with ShowDialog, setting DialogResult closes it without an explicit
        ' Close call.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
