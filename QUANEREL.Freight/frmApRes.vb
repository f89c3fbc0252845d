' Shows a caller-supplied DataSet's first table in a grid; Save writes the changes through UIProxy
' and closes with OK.
Imports TMS.GUI.LogixConnector
Public Class frmApRes
    ''' <summary>
    ''' The caller must set this before showing the form, because Load binds its first table.
    ''' </summary>
    Public ds As DataSet

    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        If UIProxy.UpdateDataSet(ds) Then
            ' This is skipped when the update fails, so the rows stay marked as changed.
            ds.AcceptChanges()
            MessageBox.Show("已保存")
            DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmArRes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        grdData.DataSource = ds.Tables(0)
    End Sub
End Class
