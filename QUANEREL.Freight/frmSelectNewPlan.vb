' Lets the user pick one order type from check boxes, stores it in orderType and closes with OK;
' with nothing checked the dialog stays open.
Imports TMS.GUI.Control
Public Class frmSelectNewPlan
    Public orderType As orderType
    Private Sub CCancelButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Private Sub CButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CButton1.Click

        ' Checks run in this fixed order, so if several boxes are checked, the earliest one wins.
        If chkQuick.Checked Then
            orderType = orderType.快捷发运
        ElseIf chkEmpty.Checked Then
            orderType = orderType.空指令
        ElseIf chkDb1.Checked Then
            orderType = orderType.短驳单指令
        ElseIf chkDbMuti.Checked Then
            orderType = orderType.短驳批量
        Else
            ' Leaves orderType unchanged and sets no DialogResult, so the form remains shown.
            Exit Sub
        End If


        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

End Class
