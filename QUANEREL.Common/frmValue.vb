''' <summary>
''' One-line text prompt; the entry stays in Public edtValue for the caller.
''' </summary>
Public Class frmValue

    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click
        ' Setting DialogResult closes a modal form.
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmValue_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
End Class
