''' <summary>
''' OK and Cancel dialog: each button sets DialogResult, which closes the form when it is shown
''' modally, and the Load handler does nothing.
''' </summary>
Public Class frmValueMuti

    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmValue_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
End Class
