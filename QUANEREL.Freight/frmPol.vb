' Edits the S_POL rows in a grid bound to one shared DataSet: Add and Delete change it only in
' memory, and Save sends all pending changes together.
Imports TMS.GUI.LogixConnector
Imports QUANEREL.Common

Public Class frmPol
    Dim ds As New DataSet

    Private Sub frmTruckStaff_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call LoadData()
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        Call LoadData()
    End Sub

    Private Sub LoadData()
        ' Replacing ds discards any unsaved changes.
        ds = UIProxy.GetDataSet("S_POL", " AND 1=1 ")
        gcData.DataSource = ds.Tables(0)
    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If UIProxy.UpdateDataSet(ds) Then
            ' Runs only after a successful update, resetting row states; on failure changes stay
            ' pending.
            ds.AcceptChanges()
            MessageBox.Show("已保存", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If


    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim dr As DataRow = ds.Tables(0).NewRow
        dr("INTER_ID") = UIProxy.GetPKID
        ds.Tables(0).Rows.Add(dr)
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(gcData)
        If dr IsNot Nothing Then
            ' Marks a loaded row Deleted until Save; a newly added row is removed outright.
            dr.Delete()
        End If
    End Sub
End Class
