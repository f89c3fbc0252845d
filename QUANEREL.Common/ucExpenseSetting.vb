''' <summary>
''' Maintains expense types and their charge field mappings in a two-grid editor: the master grid
''' shows GRID_EXPENSE rows, and the detail grid shows GRID_EXPENSE_CHARGE rows filtered to the
''' focused expense. Both tables live in the shared DataSet ds. Search reloads ds, and save writes
''' it back. Charge field names are resolved from the lookup table dtOri, so InitControl must run
''' before any charge edits. After a successful save, each added or deleted expense row also creates
''' or removes its privilege, business-type and report-source records through direct SQL, and only
''' then are the changes accepted.
''' </summary>
Public Class ucExpenseSetting
    Public ds As DataSet
    Dim dtOri As DataTable

    Private Sub CSearchButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSearchButton1.Click
        ' InitControl runs first because ColumnChanged, which LoadData hooks through ShowDetail,
        ' reads dtOri.
        InitControl()
        LoadData()
    End Sub

    Private Sub InitControl()
        dtOri = TMS.GUI.LogixConnector.UIProxy.GetDataSet("GRID_ORI", " AND 1=1 ").Tables(0)
        ' The blank row at index 0 gives the lookup an empty choice, which ColumnChanged turns
        ' into null FIELD_NAME and FIELD_CODE.
        dtOri.Rows.InsertAt(dtOri.NewRow, 0)
        repLookupOri.DataSource = dtOri
        repLookupOri.DisplayMember = "COL_FIELD"
        repLookupOri.ValueMember = "ORI_ID"
    End Sub

    Private Sub LoadData()
        ds = TMS.GUI.LogixConnector.UIProxy.GetDataSet("GRID_EXPENSE", " and 1=1 order by privilege_id")
        ' Merge adds GRID_EXPENSE_CHARGE as a second table in ds, so Tables(0) elsewhere in the
        ' class refers to GRID_EXPENSE.
        ds.Merge(TMS.GUI.LogixConnector.UIProxy.GetDataSet("GRID_EXPENSE_CHARGE", " AND 1=1 "))
        grdList.DataSource = ds.Tables("GRID_EXPENSE")
        ShowDetail()
    End Sub

    Sub ColumnChanged(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs)
        ' The handler detaches itself while it writes FIELD_NAME and FIELD_CODE, so those writes
        ' do not raise ColumnChanged again, and Finally reattaches it even when the lookup throws.
        RemoveHandler ds.Tables("GRID_EXPENSE_CHARGE").ColumnChanged, AddressOf ColumnChanged

        Try
            Select Case e.Column.ColumnName.ToUpper
                Case "FIELD_ID"
                    If e.Row("FIELD_ID").ToString = "" Then
                        e.Row("FIELD_NAME") = DBNull.Value
                        e.Row("FIELD_CODE") = DBNull.Value
                    Else
                        ' Takes the first dtOri row whose ORI_ID matches. If none matches,
                        ' indexing throws and the Catch leaves the name and code columns as they
                        ' were.
                        Dim oriRow As DataRow = dtOri.Select("ORI_ID='" & e.Row("FIELD_ID").ToString & "'")(0)
                        e.Row("FIELD_NAME") = oriRow("COL_CAPTION")
                        e.Row("FIELD_CODE") = oriRow("COL_FIELD")
                    End If
            End Select
        Catch ex As Exception

        Finally
            AddHandler ds.Tables("GRID_EXPENSE_CHARGE").ColumnChanged, AddressOf ColumnChanged
        End Try
    End Sub

    Sub ShowDetail()
        Dim drowMst As DataRow = CommonHelper.GetSelectDataRow(grdList)
        If Not drowMst Is Nothing Then
            Dim detailView As DataView = ds.Tables("GRID_EXPENSE_CHARGE").DefaultView
            ' The filter is set on the table's DefaultView, so every user of that view sees only
            ' the focused expense's charges; for example, EXPENSE_ID 1001 gives "EXPENSE_ID =
            ' '1001'".
            detailView.RowFilter = "EXPENSE_ID = '" & drowMst("EXPENSE_ID").ToString & "'"
            grdCol.DataSource = detailView
            ' ShowDetail runs on every focus change, so removing before adding keeps a single
            ' subscription. RemoveHandler does nothing when the handler is not attached.
            RemoveHandler ds.Tables("GRID_EXPENSE_CHARGE").ColumnChanged, AddressOf ColumnChanged
            AddHandler ds.Tables("GRID_EXPENSE_CHARGE").ColumnChanged, AddressOf ColumnChanged
        Else
            grdCol.DataSource = Nothing
        End If
    End Sub

    Private Sub CDeleteButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CDeleteButton1.Click
        If MessageBox.Show("确定删除吗?", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            Dim drow As DataRow = CommonHelper.GetSelectDataRow(grdList)
            If drow IsNot Nothing Then
                ' An existing row is only marked Deleted and keeps its original values for save,
                ' while a row added since the last save is removed outright and never reaches the
                ' side-record loop.
                drow.Delete()
            End If
        End If
    End Sub

    Private Sub CAddButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAddButton1.Click
        If ds Is Nothing Then
            LoadData()
        End If
        Dim newRow As DataRow = ds.Tables(0).NewRow
        ' The key is assigned before the row is added so that detail rows created by CButton1 can
        ' point at it.
        newRow("EXPENSE_ID") = TMS.GUI.LogixConnector.UIProxy.GetPKID
        ds.Tables(0).Rows.Add(newRow)

    End Sub

    Private Shared Function SqlText(ByVal value As Object) As String
        ' Doubling single quotes keeps the value inside a SQL string literal; for example, O'Neil
        ' becomes O''Neil.
        Return value.ToString.Replace("'", "''")
    End Function

    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        If ds Is Nothing Then Return
        ' Only a successful update clears RowState, so a failed save leaves the rows pending. Side
        ' records are written only after it, so a retry does not insert them again, and from RowState
        ' before AcceptChanges, which would reset every row to Unchanged.
        If Not TMS.GUI.LogixConnector.UIProxy.UpdateDataSet(ds) Then Return
        ' RowState still distinguishes added from deleted expense rows here. Deleted rows are read
        ' through DataRowVersion.Original because their current values cannot be accessed.
        For Each drow As DataRow In ds.Tables(0).Rows
            If drow.RowState = DataRowState.Deleted Then
                ' The privilege key is "90" followed by PRIVILEGE_ID, so PRIVILEGE_ID 15 deletes
                ' privilege 9015 and then every privilege whose parent is 9015.
                TMS.GUI.LogixConnector.UIProxy.ExeSql("delete s_privilege where privilege_id = '90" & SqlText(drow("PRIVILEGE_ID", DataRowVersion.Original)) & "'")
                TMS.GUI.LogixConnector.UIProxy.ExeSql("delete s_privilege where PARENT_PRIVILEGE_ID = '90" & SqlText(drow("PRIVILEGE_ID", DataRowVersion.Original)) & "'")
                TMS.GUI.LogixConnector.UIProxy.ExeSql("delete GRID_BIZ_TYPE where INTER_ID = '" + SqlText(drow("EXPENSE_ID", DataRowVersion.Original)) + "'")
                TMS.GUI.LogixConnector.UIProxy.ExeSql("delete GRID_BIZ_TYPE where BIZ_TYPE = '" + SqlText(drow("EXPENSE_TYPE", DataRowVersion.Original)) + "-明细表'")
                TMS.GUI.LogixConnector.UIProxy.ExeSql("delete GRID_BIZ_TYPE where BIZ_TYPE = '" + SqlText(drow("EXPENSE_TYPE", DataRowVersion.Original)) + "-添加明细'")
                TMS.GUI.LogixConnector.UIProxy.ExeSql("delete S_REPORT_SOURCE where SOURCE_NAME = '自定义报销-" + SqlText(drow("EXPENSE_TYPE", DataRowVersion.Original)) + "'")
            ElseIf drow.RowState = DataRowState.Added Then
                ' Creates the parent privilege bound to ucMyExpense under PARENT_ID, then three
                ' children suffixed 01, 02 and 03; PRIVILEGE_ID 15 yields 9015, 901501, 901502 and
                ' 901503.
                TMS.GUI.LogixConnector.UIProxy.ExeSql("insert into s_privilege values('90" & SqlText(drow("PRIVILEGE_ID")) & "','" & SqlText(drow("EXPENSE_TYPE")) & "','" & SqlText(drow("PARENT_ID")) & "','QUANEREL.Common','ucMyExpense',null,null)")
                TMS.GUI.LogixConnector.UIProxy.ExeSql("insert into s_privilege values('90" & SqlText(drow("PRIVILEGE_ID")) & "01','" & SqlText(drow("EXPENSE_TYPE")) & "-申请','90" & SqlText(drow("PRIVILEGE_ID")) & "',null,null,null,null)")
                TMS.GUI.LogixConnector.UIProxy.ExeSql("insert into s_privilege values('90" & SqlText(drow("PRIVILEGE_ID")) & "02','" & SqlText(drow("EXPENSE_TYPE")) & "-审批','90" & SqlText(drow("PRIVILEGE_ID")) & "',null,null,null,null)")
                TMS.GUI.LogixConnector.UIProxy.ExeSql("insert into s_privilege values('90" & SqlText(drow("PRIVILEGE_ID")) & "03','" & SqlText(drow("EXPENSE_TYPE")) & "-付款','90" & SqlText(drow("PRIVILEGE_ID")) & "',null,null,null,null)")
                TMS.GUI.LogixConnector.UIProxy.ExeSql("insert into GRID_BIZ_TYPE(INTER_ID,BIZ_TYPE) values(" + drow("EXPENSE_ID").ToString + ",'" + SqlText(drow("EXPENSE_TYPE")) + "')")
                ' These business types take new keys from PK_ID.nextval, so deletion finds them by
                ' their BIZ_TYPE text rather than by INTER_ID.
                TMS.GUI.LogixConnector.UIProxy.ExeSql("insert into GRID_BIZ_TYPE(INTER_ID,BIZ_TYPE) values(PK_ID.nextval,'" + SqlText(drow("EXPENSE_TYPE")) + "-明细表')")
                TMS.GUI.LogixConnector.UIProxy.ExeSql("insert into GRID_BIZ_TYPE(INTER_ID,BIZ_TYPE) values(PK_ID.nextval,'" + SqlText(drow("EXPENSE_TYPE")) + "-添加明细')")
                TMS.GUI.LogixConnector.UIProxy.ExeSql("INSERT INTO S_REPORT_SOURCE VALUES('自定义报销-" + SqlText(drow("EXPENSE_TYPE")) + "')")
            ElseIf drow.RowState = DataRowState.Modified Then
            End If
        Next

        ' AcceptChanges sets remaining rows to Unchanged and drops Deleted rows from the tables.
        ds.AcceptChanges()
        ShowNormalMsg("保存成功")
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ShowDetail()
    End Sub

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        ' A charge row can only be added under a focused expense; without one, nothing happens.
        Dim drowMst As DataRow = CommonHelper.GetSelectDataRow(grdList)
        If drowMst Is Nothing Then
            Return
        End If
        Dim newRow As DataRow = ds.Tables("GRID_EXPENSE_CHARGE").NewRow
        newRow("CHARGE_ID") = TMS.GUI.LogixConnector.UIProxy.GetPKID
        newRow("EXPENSE_ID") = drowMst("EXPENSE_ID")
        ds.Tables("GRID_EXPENSE_CHARGE").Rows.Add(newRow)
    End Sub

    Private Sub CButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton2.Click
        ' Deletes the focused charge row from the filtered view, and the removal is written on the
        ' next save.
        Dim drow As DataRow = CommonHelper.GetSelectDataRow(grdCol)
        If drow Is Nothing Then Return
        drow.Delete()
    End Sub
End Class
