''' <summary>
''' Loads S_STATICS rows, ordered by seq_no, into ds and binds its first table to grdList. Add and
''' delete edit that table in place, and save sends the pending changes through UpdateDataSet. The
''' test button runs the selected row's SQL_CONTENT and shows the single value it returns.
''' </summary>
Public Class ucStatics
    Public ds As DataSet
    Private Sub CSearchButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSearchButton1.Click
        LoadData()
    End Sub
    Private Sub LoadData()
        ds = TMS.GUI.LogixConnector.UIProxy.GetDataSet("S_STATICS", " and 1=1 order by seq_no ")
        grdList.DataSource = ds.Tables(0)
    End Sub

    Private Sub CDeleteButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CDeleteButton1.Click
        If (MessageBox.Show("确定删除吗?", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes) Then
            Dim myRow As DataRow = CommonHelper.GetSelectDataRow(grdList)
            ' Only marks the row as deleted; it is removed from the database when Save is run.
            myRow.Delete()
        End If

    End Sub

    Private Sub CAddButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAddButton1.Click
        If (ds Is Nothing) Then
            LoadData()
        End If
        Dim row As DataRow = ds.Tables(0).NewRow()
        ' Only the key is set here; the other columns are filled in through the grid.
        row.Item("STATICS_ID") = TMS.GUI.LogixConnector.UIProxy.GetPKID()
        ds.Tables(0).Rows.Add(row)
    End Sub

    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        If (ds Is Nothing) Then
            Exit Sub
        End If

        If (TMS.GUI.LogixConnector.UIProxy.UpdateDataSet(ds)) Then
            ' Changes are accepted only after UpdateDataSet reports success, so a failed save
            ' leaves them pending.
            ds.AcceptChanges()
            ShowNormalMsg("保存成功")
        End If
    End Sub

    Private Sub CButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton4.Click
        Dim myRow As DataRow = CommonHelper.GetSelectDataRow(grdList)
        Dim sql As String = myRow("SQL_CONTENT").ToString()
        ' The [userName] placeholder is replaced with the current user's name before the query
        ' runs.
        sql = sql.Replace("[userName]", TMS.Model.UserInfo.userName)
        Dim val As String = ""
        Try
            val = TMS.GUI.LogixConnector.UIProxy.GetSingleValBySQL(sql)
        Catch ex As Exception
            MessageBox.Show(sql + vbCrLf + ex.Message)
            Exit Sub
        End Try
        MessageBox.Show(sql + vbCrLf + "测试结果：" + val)
    End Sub
End Class
