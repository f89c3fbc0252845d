Imports TMS.GUI.Control

Public Class frmDriverPay

    ''' <summary>
    ''' Set this before the form is shown, because the Load handler copies it into edtDriver.
    ''' </summary>
    Public driver As String

    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click
        If edtPayDate.Text = "" Then
            MessageBox.Show("付款日期必填")
            Return
        End If

        ' Val reads non-numeric or blank text as 0, so text like "abc" in both boxes is rejected
        ' just as empty boxes are. Only one of the two amounts needs to be nonzero.
        If Val(edtPayAmount.Text) = 0 AndAlso Val(edtPayOil.Text) = 0 Then
            MessageBox.Show("现金或油卡必填")
            Return
        End If

        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub frmDriverPay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        edtDriver.Text = driver
        edtPayBy.Text = TMS.Model.UserInfo.userName
        ' The pay date starts as today, so the date check above fails only if the user clears it.
        edtPayDate.EditValue = Date.Today

    End Sub
End Class
