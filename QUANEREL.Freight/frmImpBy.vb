''' <summary>
''' Dialog that reports the user's choice only through its DialogResult, which the caller reads
''' after it closes.
''' </summary>
Public Class frmImpBy

    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click
        ' Setting DialogResult closes a form opened with ShowDialog and returns this value to the
        ' caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel

    End Sub
End Class
