' Shows the S_CHAOQI records in a grid for editing, with one DataSet shared by every handler. Load
' and Refresh fetch the set through UIProxy and bind its first table to grdData. Add and Delete
' change that table only in memory, and Save sends the pending changes through UIProxy.
Imports TMS.GUI.LogixConnector
Imports DevExpress.XtraGrid

Public Class frmChaoqi

    Dim ds As DataSet

    Private Sub CRefreshButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CRefreshButton1.Click
        ' Replaces the whole set, so any unsaved edits are dropped.
        ds = UIProxy.GetDataSet("S_CHAOQI", " AND 1=1 ")
        grdData.DataSource = ds.Tables(0)
    End Sub

    Private Sub frmChaoqi_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds = UIProxy.GetDataSet("S_CHAOQI", " AND 1=1 ")
        grdData.DataSource = ds.Tables(0)
    End Sub

    Private Sub CAddButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAddButton1.Click
        Dim dr As DataRow
        dr = ds.Tables(0).NewRow
        ' The new row's only set value is its key from UIProxy.GetPKID.
        dr("INTER_ID") = UIProxy.GetPKID
        ds.Tables(0).Rows.Add(dr)
    End Sub

    Private Sub CDeleteButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CDeleteButton1.Click
        Dim dr As DataRow
        dr = QUANEREL.Common.CommonHelper.GetSelectDataRow(grdData)

        If dr Is Nothing Then Exit Sub
        ' Marks the row as deleted, so Save can send the removal.
        dr.Delete()
    End Sub

    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCloseButton1.Click
        Me.Close()
    End Sub

    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        If UIProxy.UpdateDataSet(ds) Then
            ' Clears the row states, so the next save won't resend these changes.
            ds.AcceptChanges()
            MessageBox.Show("保存成功")
        Else
            MessageBox.Show("保存失败")
        End If
    End Sub
End Class
