' Edits a grid of module settings loaded from S_MODUAL_SET, with a combo repository listing
' top-level privileges. Add appends a row with a new key, and delete only marks rows. Save pushes
' the dataset first, then writes or removes the matching s_privilege and GRID_BIZ_TYPE rows for
' each added or deleted row. The shared ds is created by LoadData, and Add loads it first if it is
' still null. Columns that feed the privilege rows are locked once a row has been saved.
Imports TMS.GUI.LogixConnector

Public Class ucModualSetting
    Public ds As DataSet
    Private Sub CSearchButton1_Click(sender As System.Object, e As System.EventArgs) Handles CSearchButton1.Click
        Call LoadData()
    End Sub
    Private Sub InitControl()
        repPriv.Items.Clear()
        ' Keeps privileges whose ID is shorter than five characters, have no dll_name and are not
        ' disabled; a null b_disable counts as 0. Each item shows PRIVILEGE_NAME and stores
        ' PRIVILEGE_ID.
        Dim dt As DataTable = UIProxy.GetDataSet("S_PRIVILEGE", " and (LENGTH(PRIVILEGE_ID)<5 and dll_name is null ) and nvl(b_disable,0)<>1 ORDER BY PRIVILEGE_ID").Tables(0)
        For Each dr As DataRow In dt.Rows
            repPriv.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem(dr("PRIVILEGE_NAME").ToString, dr("PRIVILEGE_ID").ToString))
        Next
    End Sub
    Private Sub LoadData()
        ' Replaces ds on every call, so any unsaved grid edits are discarded.
        ds = UIProxy.GetDataSet("S_MODUAL_SET", " and 1=1 order by privilege_id")
        grdList.DataSource = ds.Tables(0)
    End Sub
    Private Sub CDeleteButton1_Click(sender As System.Object, e As System.EventArgs) Handles CDeleteButton1.Click
        If MessageBox.Show("确定删除吗?", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            Dim dr As DataRow = CommonHelper.GetSelectDataRow(grdList)  '获取选中的DataRow
            If dr IsNot Nothing Then
                ' Deleting only marks a saved row, and nothing reaches the database until save; a
                ' row that was never saved is removed outright.
                dr.Delete() '删除
            End If
        End If
    End Sub

    Private Sub CAddButton1_Click(sender As System.Object, e As System.EventArgs) Handles CAddButton1.Click
        If ds Is Nothing Then
            Call LoadData()
        End If
        Dim dr As DataRow = ds.Tables(0).NewRow
        ' The key is later written unquoted into the GRID_BIZ_TYPE insert.
        dr("MODUAL_ID") = UIProxy.GetPKID
        ds.Tables(0).Rows.Add(dr)
    End Sub

    Private Function SqlText(ByVal value As String) As String
        ' Doubles single quotes so a value can sit inside a SQL literal, e.g. O'Neil becomes
        ' O''Neil.
        Return value.Replace("'", "''")
    End Function

    Private Sub CSaveButton1_Click(sender As System.Object, e As System.EventArgs) Handles CSaveButton1.Click
        If ds Is Nothing Then
            Exit Sub
        End If
        Dim str As String()
        ' Row states drive the SQL below, so it runs only once the update succeeds, and before
        ' AcceptChanges; a failed save writes no menu or grid rows.
        If Not UIProxy.UpdateDataSet(ds) Then Exit Sub
        For Each dr As DataRow In ds.Tables(0).Rows
            If dr.RowState = DataRowState.Deleted Then
                ' Deleted rows expose only Original values, and reading the current version would
                ' throw. For PRIVILEGE_ID 12 this removes privileges 8012 and 801201.
                UIProxy.ExeSql("delete s_privilege where privilege_id = '80" & SqlText(dr("PRIVILEGE_ID", DataRowVersion.Original).ToString) & "'")
                UIProxy.ExeSql("delete s_privilege where privilege_id = '80" & SqlText(dr("PRIVILEGE_ID", DataRowVersion.Original).ToString) & "01'")
                UIProxy.ExeSql("delete GRID_BIZ_TYPE where INTER_ID = '" & SqlText(dr("MODUAL_ID", DataRowVersion.Original).ToString) & "'")
            ElseIf dr.RowState = DataRowState.Added Then
                ' Adds privilege '80'+ID under PARENT_ID, bound to ucMyModual, then a child
                ' '80'+ID+'01' whose name is the module name with a suffix.
                str = {"insert into s_privilege values('80", SqlText(dr("PRIVILEGE_ID").ToString), "','", SqlText(dr("MODUAL_NAME").ToString), "','", SqlText(dr("PARENT_ID").ToString), "','QUANEREL.Common','ucMyModual',null,null)"}
                UIProxy.ExeSql(String.Concat(str))
                str = {"insert into s_privilege values('80", SqlText(dr("PRIVILEGE_ID").ToString), "01','", SqlText(dr("MODUAL_NAME").ToString), "-审核','80", SqlText(dr("PRIVILEGE_ID").ToString), "',null,null,null,null)"}
                UIProxy.ExeSql(String.Concat(str))
                '字段
                str = {"insert into GRID_BIZ_TYPE values(", SqlText(dr("MODUAL_ID").ToString), ",'", SqlText(dr("MODUAL_NAME").ToString), "',null,null,null,null,null,null,null)"}
                UIProxy.ExeSql(String.Concat(str))
            End If
        Next
        ' Clears row states so a second save does not repeat the SQL above, and drops the deleted
        ' rows.
        ds.AcceptChanges()
        ShowNormalMsg("保存成功")
    End Sub

    Private Sub ucModualSetting_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Call InitControl()
        Call LoadData()
    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        Call SetEditable()
    End Sub

    Private Sub GridView1_FocusedColumnChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView1.FocusedColumnChanged
        Call SetEditable()
    End Sub

    Public Sub SetEditable()
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(grdList)  '获取选中的DataRow
        If dr Is Nothing Then
            Exit Sub
        End If
        ' Only newly added rows are fully editable. Saved rows lock the three captioned columns,
        ' because their values were written into s_privilege at insert and save only resyncs on
        ' add or delete. Other row states leave Editable as it was.
        If dr.RowState = DataRowState.Added Then
            GridView1.OptionsBehavior.Editable = True
        ElseIf dr.RowState = DataRowState.Modified OrElse dr.RowState = DataRowState.Unchanged Then
            If GridView1.FocusedColumn.Caption = "模块名称" OrElse _
            GridView1.FocusedColumn.Caption = "上级模块" OrElse _
            GridView1.FocusedColumn.Caption = "权限点" Then
                GridView1.OptionsBehavior.Editable = False
            Else
                GridView1.OptionsBehavior.Editable = True
            End If
        End If
    End Sub

End Class
