''' <summary>
''' Maintains the ACC_SHORT_PRICE rows in a grid bound to the shared DataSet ds. Load binds an empty
''' result; a search builds its filter from the search panel plus a data-role clause and refetches.
''' Add, Excel import and delete change ds only in memory. Changes reach the server when the save
''' button passes ds to UpdateDataSet, and AcceptChanges then resets the row states so the next save
''' does not resend them.
''' </summary>
Public Class ucCarList2Price
    Private ds As DataSet
    Private Sub ucCarManager_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        QUANEREL.Common.CommonHelper.InitSearchPanel("运价管理-短驳", FlowLayoutPanel1)
        QUANEREL.Common.CommonHelper.InitComboBoxEdit(Me)
        ' The always-false condition returns no rows but gives the grid the table's columns, so
        ' add and import work before any search.
        ds = QUANEREL.Common.CommonHelper.getGridData(grdTrans.SQL, " AND 1=0 ", "ACC_SHORT_PRICE")
        grdTrans.DataSource = ds.Tables(0)
    End Sub

    '刷新数据
    Private Sub RefreshData()
        Dim str_limit As String
        str_limit = GetSlimit()
        ' The fetch is skipped when neither the panel nor the data-role call adds a condition,
        ' rather than loading the table unfiltered.
        If str_limit = "" Then
            ShowAlertMsg("请至少选择一项查询条件")
            Exit Sub
        End If
        ds = QUANEREL.Common.CommonHelper.getGridData(grdTrans.SQL, str_limit, "ACC_SHORT_PRICE")
        grdTrans.DataSource = ds.Tables(0)
    End Sub
    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If TMS.GUI.LogixConnector.UIProxy.UpdateDataSet(ds) Then
            ds.AcceptChanges()
            ShowNormalMsg("保存成功")
        Else
            ShowAlertMsg("保存失败，请刷新后重试")
        End If
    End Sub

    Private Function GetSlimit() As String
        Return QUANEREL.Common.CommonHelper.getSearchPnlSlimit(FlowLayoutPanel1) + QUANEREL.Common.CommonHelper.GetDataRole("IFM_PRE_LIST")
    End Function

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        Me.RefreshData()
    End Sub

    Private Sub CResetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CResetButton1.Click
        QUANEREL.Common.CommonHelper.resetSearchPnl(FlowLayoutPanel1)
    End Sub

    Private Sub CSaveButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        ' On failure AcceptChanges is skipped, so pending rows keep their states and a later save
        ' retries them.
        If TMS.GUI.LogixConnector.UIProxy.UpdateDataSet(ds) Then
            ds.AcceptChanges()
            ShowNormalMsg("已保存")
        Else
            ShowErrorMsg("保存失败，请检查字段长度和网络情况，并重试")
        End If
    End Sub

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        Dim _server_datetime As String
        _server_datetime = TMS.GUI.LogixConnector.UIProxy.GetAppServerDateTime()
        Dim dt As DataTable
        ' The returned table's headers are matched to grid captions below, so sheet columns
        ' without a matching caption are ignored.
        dt = QUANEREL.Common.CommonHelper.GetExcelDataTable("1=1")
        If dt Is Nothing Then Exit Sub
        Dim newRow As DataRow
        Dim oldRow As DataRow
        For Each oldRow In dt.Rows
            newRow = ds.Tables("ACC_SHORT_PRICE").NewRow
            newRow("INTER_ID") = TMS.GUI.LogixConnector.UIProxy.GetPKID
            Dim col As DevExpress.XtraGrid.Columns.GridColumn
            For Each col In grvTrans.Columns
                ' A sheet header equal to a column's caption fills that column's FieldName. Fields
                ' with no such header keep their defaults.
                If oldRow.Table.Columns.Contains(col.Caption) Then
                    newRow(col.FieldName) = oldRow(col.Caption)
                End If
            Next
            newRow("CREATE_BY") = TMS.Model.UserInfo.userName
            ' Every imported row gets the single server time read before the loop.
            newRow("CREATE_DATE") = _server_datetime
            ds.Tables("ACC_SHORT_PRICE").Rows.Add(newRow)
        Next
    End Sub

    Private Sub CAddButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAddButton1.Click
        Dim newRow As DataRow
        newRow = ds.Tables(0).NewRow
        Dim _server_datetime As String
        _server_datetime = TMS.GUI.LogixConnector.UIProxy.GetAppServerDateTime()
        newRow("INTER_ID") = TMS.GUI.LogixConnector.UIProxy.GetPKID
        newRow("CREATE_BY") = TMS.Model.UserInfo.userName
        newRow("CREATE_DATE") = _server_datetime
        ds.Tables("ACC_SHORT_PRICE").Rows.Add(newRow)
    End Sub

    Private Sub CDeleteButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CDeleteButton1.Click
        Dim row() As DataRow = QUANEREL.Common.CommonHelper.GetMultiSelectedDataRow(grdTrans)
        If row IsNot Nothing Then
            If row.Length = 0 Then
                Exit Sub
            Else
                For i = row.Length - 1 To 0 Step -1
                    ' Rows fetched from the server are only marked for deletion until the next
                    ' save, while rows added since the last save are removed at once.
                    row(i).Delete()
                Next
            End If
        End If
    End Sub
End Class
