''' <summary>
''' Form that copies the status text into fayun on confirm and ends its modal ShowDialog with OK.
''' </summary>
Public Class frmFayunStatus
    ''' <summary>
    ''' Set only by the confirm click, so read it after ShowDialog returns OK.
    ''' </summary>
    Public fayun As String
    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click
        fayun = edtStatus.Text
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
