' Lets the user pick up to four check-box options and keeps their Tag values as a comma-separated
' list in edtPrice, which the caller reads once the dialog closes with OK.
Imports TMS.GUI.Control
Public Class frmSelPrice

    Private Sub CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CCheckEdit1.CheckedChanged, CCheckEdit2.CheckedChanged, CCheckEdit3.CheckedChanged, CCheckEdit4.CheckedChanged
        Dim ctl As CCheckEdit = sender
        If ctl.Checked Then
            If Me.edtPrice.Text = "" Then
                Me.edtPrice.Text = ctl.Tag
            Else
                Me.edtPrice.Text &= "," & ctl.Tag
            End If
        Else
            ' A tag after the first sits behind a comma. Example: with "A,B", unchecking B finds
            ' ",B" and leaves "A", while unchecking A strips "A" and then the leading comma,
            ' leaving "B".
            If Me.edtPrice.Text.Contains("," & ctl.Tag) Then
                Me.edtPrice.Text = Me.edtPrice.Text.Replace("," & ctl.Tag, "")
            Else
                Me.edtPrice.Text = Me.edtPrice.Text.Replace(ctl.Tag, "").TrimStart(","c)
            End If
        End If
    End Sub

    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click
        ' An empty list keeps the dialog open, so OK always comes with at least one tag.
        If Me.edtPrice.Text = "" Then
            MessageBox.Show("至少选择一个项目")
            Exit Sub
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmSelPrice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
