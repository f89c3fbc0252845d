' Loads sales-charge rows into grdTrans, filtered by the search panel and a data-role condition,
' and keeps them in the shared DataSet ds. Add, delete and grid edits only change ds, and Save
' sends them to the server. Add does nothing until a refresh has filled ds.
Imports TMS.GUI.LogixConnector
Imports TMS.Model
Imports QUANEREL.Common

Public Class ucSalesCharge
    ''' <summary>
    ''' Nothing until the first refresh. Each refresh replaces it, which drops any unsaved edits.
    ''' </summary>
    Dim ds As System.Data.DataSet

    Private Sub ucCarManager_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        CommonHelper.InitSearchPanel(grdTrans.BizType, FlowLayoutPanel1)
        CommonHelper.InitComboBoxEdit(Me)
    End Sub

    Private Sub RefreshData()
        Dim strSLimit As String = GetSlimit()
        ds = CommonHelper.getGridData(grdTrans.SQL, strSLimit, "S_SALES_CHARGE")
        grdTrans.DataSource = ds.Tables(0)
    End Sub

    Private Function GetSlimit() As String
        ' Both conditions are joined as one filter string: the search-panel condition first, then
        ' the data-role condition.
        Return CommonHelper.getSearchPnlSlimit(FlowLayoutPanel1) & CommonHelper.GetDataRole("IFM_PRE_LIST")
    End Function


    Private Sub btnRefresh_Click(sender As System.Object, e As System.EventArgs) Handles btnRefresh.Click
        RefreshData()
    End Sub

    Private Sub CResetButton1_Click(sender As System.Object, e As System.EventArgs) Handles CResetButton1.Click
        CommonHelper.resetSearchPnl(FlowLayoutPanel1)
    End Sub

    Private Sub CAddButton1_Click(sender As System.Object, e As System.EventArgs) Handles CAddButton1.Click
        If ds Is Nothing Then Exit Sub
        Dim newRow As DataRow = ds.Tables(0).NewRow
        ' Only the key and audit columns are filled here; the user fills the rest in the grid.
        newRow("INTER_ID") = UIProxy.GetPKID
        newRow("UPDATE_BY") = UserInfo.userName
        newRow("UPDATE_DATE") = UIProxy.GetAppServerDateTime
        ds.Tables(0).Rows.Add(newRow)
    End Sub

    Private Sub CSaveButton1_Click_1(sender As System.Object, e As System.EventArgs) Handles CSaveButton1.Click
        If UIProxy.UpdateDataSet(ds) Then
            ' Accepting only after a successful update stops the same edits being sent again. On
            ' failure they stay pending so the user can retry.
            ds.AcceptChanges()
            ShowNormalMsg("保存成功")
        Else
            ShowAlertMsg("保存失败，请刷新后重试")
        End If
    End Sub

    Private Sub CDeleteButton1_Click(sender As System.Object, e As System.EventArgs) Handles CDeleteButton1.Click
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(grdTrans)
        If dr Is Nothing Then Exit Sub
        ' This only marks the row as deleted; the server row goes on the next successful save.
        dr.Delete()
    End Sub
End Class
