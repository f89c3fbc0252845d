' Dialog that turns a typed transport number into its TRANS_ID. Pressing Enter in edtNo acts as
' the confirm button. On a match, the number and ID are stored in the public fields and
' DialogResult OK closes the form, so callers read transID and transNO after ShowDialog.
Imports TMS.GUI.LogixConnector

Public Class frmTransNo
    Public transID As String = ""
    Public transNO As String = ""
    Private Sub edtNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles edtNo.KeyPress
        If e.KeyChar = Chr(13) Then
            btnConfirm_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub btnConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfirm.Click

        ' An empty result means no IFM_JOB_TRANS row has that trimmed number.
        Dim ds As String = UIProxy.GetSingleValBySQL("SELECT TRANS_ID FROM IFM_JOB_TRANS WHERE TRANS_NO ='" & Replace(edtNo.Text.Trim, "'", "''") & "'")
        If ds <> "" Then
            transID = ds
            transNO = edtNo.Text.Trim
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            MessageBox.Show("不存在的派车单号")
            ' The dialog stays open with the text selected, so the user can retype it at once.
            edtNo.SelectAll()
            edtNo.Focus()
        End If


    End Sub

    Private Sub frmTransNo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        edtNo.Focus()
    End Sub
End Class
