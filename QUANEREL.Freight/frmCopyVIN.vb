''' <summary>
''' Dialog that copies pasted text into VinList when confirmed, with no checks, for the caller to
''' read after an OK result.
''' </summary>
Public Class frmCopyVIN
    Public VinList As String = ""

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        edtList.EditValue = ""
    End Sub

    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click
        ' VinList keeps the raw text with its line breaks, so splitting it into entries is up to
        ' the caller.
        VinList = edtList.Text
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel

    End Sub

    Private Sub frmCopyCar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        edtList.EditValue = ""
    End Sub
End Class
