' Dialog form that exposes a DataSet field and closes with a Cancel result from its cancel button.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports QUANEREL.Common.Util
Public Class frmEDI

    Public ds As DataSet

    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        ' Setting DialogResult closes a form shown with ShowDialog and returns Cancel to the
        ' caller.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
