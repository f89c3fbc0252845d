''' <summary>
''' Date prompt that closes with OK, Cancel, or No from CButton1. It closes with OK only once
''' edtDate has text, and edtDate starts at today.
''' </summary>
Public Class frmValueKD

    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click
        If Me.edtDate.Text = "" Then
            MessageBox.Show("请录入快递日期")
            ' Returning without setting DialogResult keeps the dialog open so the date can be
            ' entered.
            Exit Sub
        End If
        DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmValue_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.edtDate.DateTime = Date.Today
    End Sub

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        ' No is a third result, separate from Cancel, so callers must test for it on its own.
        DialogResult = Windows.Forms.DialogResult.No
    End Sub
End Class
