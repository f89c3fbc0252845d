' Lists transaction rows filtered by the search panel and opens a frmPayOil dialog for the
' selected row. It then copies six payment fields back into that grid row. Loading and searching
' rebuild the shared dataset the grid is bound to, while editing changes only the bound row.
Imports QUANEREL.Common

Public Class ucOilPay
    Dim ds As DataSet

    Private Sub CResetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CResetButton1.Click
        resetSearchPnl(FlowLayoutPanel1)
    End Sub

    Private Sub CSearchButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSearchButton1.Click
        loadData()
    End Sub

    Private Sub loadData()
        ' The limit is built from the panel's current inputs and applied to the grid's own SQL.
        Dim sLimit As String = getSearchPnlSlimit(FlowLayoutPanel1)

        ds = getGridData(grdData.SQL, sLimit, "IFM_JOB_TRANS")
        grdData.DataSource = ds.Tables(0)
    End Sub

    Private Sub ucOilPay_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The panel must be initialized before loadData reads its limit.
        InitSearchPanel("标准版打油", FlowLayoutPanel1)
        loadData()
    End Sub

    Private Sub grdData_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdData.DoubleClick
        Edit()
    End Sub

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        Edit()
    End Sub

    Private Sub Edit()
        Dim row = GetSelectDataRow(grdData)
        If row Is Nothing Then Return

        Dim tc = New frmPayOil()
        tc.transID = row("TRANS_ID").ToString()
        tc.ShowDialog()
        ' Values are copied back however the dialog closed and are read from its first row, so
        ' that table must hold a row. Disposal comes only after these reads.
        row("YFYK") = tc.ds.Tables("IFM_JOB_TRANS").Rows(0)("YFYK")
        row("CCK") = tc.ds.Tables("IFM_JOB_TRANS").Rows(0)("CCK")
        row("WJY_OIL") = tc.ds.Tables("IFM_JOB_TRANS").Rows(0)("WJY_OIL")
        row("QZ_OIL") = tc.ds.Tables("IFM_JOB_TRANS").Rows(0)("QZ_OIL")
        row("YK_PAY") = tc.ds.Tables("IFM_JOB_TRANS").Rows(0)("YK_PAY")
        row("YK_PAY_DATE") = tc.ds.Tables("IFM_JOB_TRANS").Rows(0)("YK_PAY_DATE")
        tc.Dispose()
    End Sub
End Class
