' Dialog form whose two buttons close it and report Cancel or OK to the caller through
' DialogResult.
Imports TMS.GUI.Control

Public Class frmUnitRateResultNew

    Private Sub CCancelButton1_Click(sender As System.Object, e As System.EventArgs) Handles CCancelButton1.Click
        ' On a form shown with ShowDialog, setting DialogResult closes it and ShowDialog returns
        ' Cancel.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub CConfirmButton1_Click(sender As System.Object, e As System.EventArgs) Handles CConfirmButton1.Click
        ' ShowDialog returns OK here, which tells the caller this is a confirmation.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

End Class
