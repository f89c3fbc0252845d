Public Class frmDelayContract
    Public month As Integer = 0
    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click
        ' The f0 mask allows whole numbers only; empty text makes Parse throw.
        month = Integer.Parse(edtNum.Text)
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
