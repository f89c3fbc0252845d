''' <summary>
''' Confirm/cancel dialog that reports the user's choice to its caller as DialogResult OK or Cancel.
''' </summary>
Public Class frmUnitRateResultAp


    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        ' Under ShowDialog, assigning DialogResult closes the form and hands Cancel back to the
        ' caller.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click

        ' Returns OK to the ShowDialog caller, closing the form the same way as the cancel
        ' handler.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
