''' <summary>
''' Dialog whose close button ends it with DialogResult.Cancel, while its confirm button fetches the
''' row selected in grdData through CommonHelper and returns when no row is selected.
''' </summary>
Public Class frmWaixieSelect

    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCloseButton1.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click
        Dim oRow As DataRow = QUANEREL.Common.CommonHelper.GetSelectDataRow(grdData)
        If oRow Is Nothing Then Return
    End Sub

End Class
