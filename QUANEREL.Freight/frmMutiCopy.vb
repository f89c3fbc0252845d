' Checks a car count against VINs entered one per line before closing with OK; cancel closes
' unchecked, and a label tracks the VIN count while typing.
Imports TMS.GUI.Control
Public Class frmMutiCopy

    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click

        ' Val reads only the leading number, so non-numeric text gives 0 and passes this limit;
        ' 201 is rejected.
        If Val(edtCarNum.Text) > 200 Then
            MessageBox.Show("新增台数不能超过200台")
            Exit Sub
        End If
        ' Trim drops trailing line breaks before splitting on CR, so "A CRLF B CRLF" counts 2; an
        ' empty memo counts 0.
        If Val(edtCarNum.Text) <> If(edtVin.Text.Trim.Length = 0, 0, edtVin.Text.Trim.Split(Chr(13)).Length) Then
            MessageBox.Show("新增台数和车架号台数不一致，请检查")
            Exit Sub

        End If
        ' Setting DialogResult closes the modal dialog; the early exits above keep it open for
        ' correction.
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmValue_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub edtVin_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edtVin.EditValueChanged

        ' Uses the same count rule as the confirm check, so the label matches what confirm
        ' compares.
        lblAll.Text = "共" & If(edtVin.Text.Trim.Length = 0, 0, edtVin.Text.Trim.Split(Chr(13)).Length).ToString & "台"
    End Sub
End Class
