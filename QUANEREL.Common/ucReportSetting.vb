' Edits report settings from S_STATIC_SET in a grid and mirrors each added or deleted report into
' s_privilege. Search and Add load the table, and Add and Delete change rows only in memory until
' Save. Save updates the data set first, then writes privilege rows by row state, then accepts
' changes.
Imports TMS.GUI.LogixConnector

Public Class ucReportSetting
    Public ds As DataSet
    Private Sub CSearchButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSearchButton1.Click
        LoadData()
    End Sub
    Private Sub LoadData()
        ' The filter adds no condition, so every row is returned, ordered by rep_seq.
        Me.ds = UIProxy.GetDataSet("S_STATIC_SET", " and 1=1 order by rep_seq")
        Me.grdList.DataSource = Me.ds.Tables(0)
    End Sub
    Private Sub CDeleteButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CDeleteButton1.Click
        If MessageBox.Show("确定删除吗?", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            Dim drNew As DataRow = CommonHelper.GetSelectDataRow(Me.grdList)
            ' Deleting an Added row removes it at once, while a loaded row is only marked Deleted,
            ' so Save can still see it.
            drNew.Delete()
        End If
    End Sub
    Private Sub CAddButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAddButton1.Click
        ' Adding before any search loads the table first, so a table exists to add the row to.
        If Me.ds Is Nothing Then
            LoadData()
        End If
        Dim drNew As DataRow = Me.ds.Tables(0).NewRow
        drNew("REP_ID") = UIProxy.GetPKID()
        Me.ds.Tables(0).Rows.Add(drNew)
    End Sub

    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        If Me.ds Is Nothing Then
            Exit Sub
        End If
        Dim dr As DataRow
        ' Privilege records are written only once the update succeeds, and before AcceptChanges,
        ' which drops deleted rows and resets the row states this loop reads.
        If Not UIProxy.UpdateDataSet(Me.ds) Then Exit Sub
        For Each dr In Me.ds.Tables(0).Rows
            If dr.RowState = DataRowState.Deleted Then
                ' A Deleted row's values are readable only through the Original version. Ids are
                ' "90" plus PRIVILEGE_ID, so 15 becomes 9015.
                UIProxy.ExeSql("delete s_privilege where privilege_id = '90" & dr("PRIVILEGE_ID", DataRowVersion.Original).ToString().Replace("'", "''") & "'")
            ElseIf dr.RowState = DataRowState.Added Then
                UIProxy.ExeSql("insert into s_privilege values('90" & dr("PRIVILEGE_ID").ToString().Replace("'", "''") & "','" & dr("REP_NAME").ToString().Replace("'", "''") & "','07','QUANEREL.Common','ucMyReport',null,null)")
            ElseIf dr.RowState = DataRowState.Modified Then

            End If
        Next
        Me.ds.AcceptChanges()
        ShowNormalMsg("保存成功")
    End Sub
End Class
