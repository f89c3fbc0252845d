Public Class frmDelayContract
    Public month As Integer = 0
    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click
        ' The f0 mask allows whole numbers only; empty text is rejected and the dialog stays open.
        Dim value As Integer
        If Not Integer.TryParse(edtNum.Text, value) Then Return
        month = value
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
