''' <summary>
''' Searches, edits and saves a grid of records, and opens frmPeiban for a chosen row. Refresh
''' builds a limit from the search panel, fills the shared ds field and binds its first table to
''' grdList. Save sends ds back through UIProxy, so Refresh must run first or ds is Nothing.
''' Double-clicking a row passes its TRANS_ID and the host-set grid and tab references to frmPeiban.
''' </summary>
Public Class ucDriverTrans
    Public ds As DataSet

    Public grdSan As TMS.GUI.Control.CGridControl
    Public grdZhen As TMS.GUI.Control.CGridControl
    Public tab As DevExpress.XtraTab.XtraTabControl

    Private Sub CRefreshButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CRefreshButton1.Click
        Dim sslimit As String = QUANEREL.Common.CommonHelper.getSearchPnlSlimit(Me.FlowLayoutPanel1)
        ds = QUANEREL.Common.CommonHelper.getGridData(Me.grdList.SQL, sslimit, "IFM_PRE_LIST")
        Me.grdList.DataSource = ds.Tables(0)
    End Sub

    Private Sub CResetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CResetButton1.Click
        QUANEREL.Common.CommonHelper.resetSearchPnl(Me.FlowLayoutPanel1)
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If TMS.GUI.LogixConnector.UIProxy.UpdateDataSet(ds) Then
            ' Changes are accepted only after a successful update, so a failed save keeps them
            ' pending for another try.
            ds.AcceptChanges()
            ShowAlert("保存成功")
        End If

    End Sub

    Private Sub ShowAlert(ByVal msg As String)
        ' The alert is anchored seven parents up, so this control must sit at least that deep in
        ' its host.
        AlertControl1.Show(Me.Parent.Parent.Parent.Parent.Parent.Parent.Parent, "", msg)
    End Sub

    Private Sub ucDriverTrans_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        QUANEREL.Common.CommonHelper.InitSearchPanel(grdList.BizType, Me.FlowLayoutPanel1)
    End Sub

    Private Sub grdList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdList.DoubleClick
        Dim dr As DataRow = QUANEREL.Common.CommonHelper.GetSelectDataRow(Me.grdList)
        ' A double-click with no selected row does nothing.
        If dr Is Nothing Then Return

        Dim daopei As New frmPeiban
        daopei.tab = Me.tab
        daopei.grdSan = Me.grdSan
        daopei.grdZhen = Me.grdZhen
        daopei.transID = dr("TRANS_ID").ToString
        daopei.Show()
    End Sub
End Class
