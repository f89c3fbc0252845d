''' <summary>
''' Closes with OK after Button1 sets b_all to True or Button2 sets it to False, so callers tell the
''' two choices apart by b_all; cancelling closes without changing it.
''' </summary>
Public Class frmSelectOrAll

    ''' <summary>
    ''' Starts False, so a cancelled dialog reads False unless an earlier click on this instance set
    ''' it.
    ''' </summary>
    Public b_all As Boolean = False

    Private Sub CCancelButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        b_all = True
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        b_all = False
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

End Class
