''' <summary>
''' Dialog whose confirm and cancel buttons set DialogResult to OK or Cancel, which closes the form
''' when shown with ShowDialog.
''' </summary>
Public Class frmMutilAddChargeRule

    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

    End Sub

    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        ' The caller tells cancel from confirm by this value.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub
End Class
