' Edits reminder rows shown in a grid and keeps a matching s_privilege record for each one.
' Search, or the first Add, loads ds and sets parentId, which prefixes every privilege id written
' on save. Add and Delete only change row states in ds. Save checks the ids, writes ds back,
' mirrors each changed row into s_privilege, then accepts the changes. The test button runs a
' selected row's stored query.
Imports TMS.GUI.Control.CommonHelper
Imports TMS.GUI.Logix

Imports TMS.GUI.Control
Imports TMS.GUI.LogixConnector

Public Class ucReminder
    ''' <summary>
    ''' Prefix joined to each PRIVILEGE_ID to form the s_privilege key, so "01" becomes "025201".
    ''' </summary>
    Private parentId As String = ""
    Public ds As DataSet

    ''' <summary>
    ''' 检索
    ''' </summary>
    Private Sub CSearchButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSearchButton1.Click
        LoadData()
        parentId = "0252"
    End Sub

    ''' <summary>
    ''' Binding a fresh dataset drops any unsaved edits held in the old ds.
    ''' </summary>
    Private Sub LoadData()
        ds = UIProxy.GetDataSet("S_REMINDER", " and 1=1 order by PRIVILEGE_ID")
        grdList.DataSource = ds.Tables(0)
    End Sub

    ''' <summary>
    ''' 删除
    ''' </summary>
    Private Sub CDeleteButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CDeleteButton1.Click
        If MessageBox.Show("确定删除吗?", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            Dim dr As DataRow = CommonHelper.GetSelectDataRow(grdList)
            ' Only marks the row. Nothing leaves the database until Save runs the update.
            dr.Delete()
        End If
     
    End Sub

    ''' <summary>
    ''' 新增
    ''' </summary>
    Private Sub CAddButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAddButton1.Click
        If ds Is Nothing Then
            LoadData()
            parentId = "0252"
        End If
        ' The new row has no PRIVILEGE_ID yet, so Save refuses it until one is entered.
        Dim row As DataRow = ds.Tables(0).NewRow()
        row("REMINDER_ID") = UIProxy.GetPKID
        ds.Tables(0).Rows.Add(row)
    End Sub

    Private Function SqlText(ByVal value As String) As String
        ' Doubling single quotes keeps values inside the quoted literals of both the filter
        ' expressions and the SQL below.
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' 保存
    ''' </summary>
    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        If ds Is Nothing Then
            Return
        End If
        Dim drs As DataRow()
        ' DataTable.Select skips deleted rows by default, so a deleted row without an id does not
        ' block the save.
        drs = ds.Tables(0).Select("PRIVILEGE_ID IS NULL")
        If drs.Length <> 0 Then
            ShowAlertMsg("权限点不能为空")
            Return
        End If

        For Each dr As DataRow In ds.Tables(0).Rows
            If dr.RowState <> DataRowState.Deleted Then
                ' Each live row counts the rows that share its id. Two rows with "A01" both get 2,
                ' which stops the save.
                drs = ds.Tables(0).Select("PRIVILEGE_ID='" & SqlText(dr("PRIVILEGE_ID").ToString) & "'")
                If drs.Length > 1 Then
                    ShowAlertMsg("权限点" & dr("PRIVILEGE_ID").ToString & "重复")
                    Return
                End If
            End If
        Next

        ' The s_privilege statements run only once the update succeeds, and before AcceptChanges,
        ' so a failed save leaves the row states for the next save and writes nothing twice.
        If Not UIProxy.UpdateDataSet(ds) Then Exit Sub
        For Each dr As DataRow In ds.Tables(0).Rows
            If dr.RowState = DataRowState.Deleted Then
                ' A deleted row only exposes its original values, so the key comes from the
                ' Original version.
                UIProxy.ExeSql("delete from s_privilege where privilege_id = '" & SqlText(parentId & dr("PRIVILEGE_ID", DataRowVersion.Original).ToString) & "'")
            ElseIf dr.RowState = DataRowState.Added Then

                UIProxy.ExeSql("insert into s_privilege values('" & SqlText(parentId & dr("PRIVILEGE_ID").ToString) & _
                               "','" & SqlText(dr("TITLE").ToString) & "','" & SqlText(parentId) & "','" & SqlText(dr("DLL_NAME").ToString) & "','" & SqlText(dr("CLASS_NAME").ToString) & "',null,null)")
            ElseIf dr.RowState = DataRowState.Modified Then
                ' Removing the old key before inserting lets a changed PRIVILEGE_ID move its
                ' s_privilege record.
                UIProxy.ExeSql("delete from s_privilege where privilege_id = '" & SqlText(parentId & dr("PRIVILEGE_ID", DataRowVersion.Original).ToString) & "'")

                UIProxy.ExeSql("insert into s_privilege values('" & SqlText(parentId & dr("PRIVILEGE_ID").ToString) & _
                               "','" & SqlText(dr("TITLE").ToString) & "','" & SqlText(parentId) & "','" & SqlText(dr("DLL_NAME").ToString) & "','" & SqlText(dr("CLASS_NAME").ToString) & "',null,null)")

            End If
        Next

        ' Resets every row to Unchanged so the next save does not repeat these statements.
        ds.AcceptChanges()
        ShowNormalMsg("保存成功")
      
    End Sub

    Private Sub CButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton4.Click
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(grdList)
        Dim sql As String = dr("SQL_CONTENT").ToString
        ' A missing user name becomes an empty string, so the placeholder never stays in the
        ' query.
        sql = sql.Replace("[userName]", SqlText(If(TMS.Model.UserInfo.userName, String.Empty)))
        Dim value As String = ""
        Try
            ' A failing query shows its error instead of a result.
            value = UIProxy.GetSingleValBySQL(sql)
        Catch ex As Exception
            ShowAlertMsg(ex.Message)
            Return
        End Try

        MessageBox.Show(sql & vbNewLine & "测试结果：" & value)
    End Sub

End Class
