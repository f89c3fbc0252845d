' A modal picker dialog: on load the search panel and combo boxes are set up, searching fills the
' grid from the panel's filter, and the picked rows go back to the caller through SelRows on an OK
' close. Cancel leaves SelRows untouched, so callers should read it only after OK.
Imports TMS.GUI.Control
Imports DevExpress.XtraGrid
Imports QUANEREL.Common
Public Class frmSelectCarForJS
    Inherits CBaseForm

    Private Sub frmTruckStaff_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CommonHelper.InitSearchPanel("司机结算圈-加入明细", Me.FlowLayoutPanel1)
        CommonHelper.InitComboBoxEdit(Me)
    End Sub

    Private ds As New DataSet
    Private ds2 As New DataSet

    Private Sub LoadData()
        Dim mFilter As String = CommonHelper.getSearchPnlSlimit(Me.FlowLayoutPanel1)
        ' ds is replaced on each search, so rows from earlier searches are not kept.
        ds = CommonHelper.getGridData(Me.grdList.SQL, mFilter, "IFM_PRE_LIST")
        Me.grdList.DataSource = ds.Tables(0)
    End Sub

    Private Sub CResetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CResetButton1.Click
        CommonHelper.resetSearchPnl(Me.FlowLayoutPanel1)
    End Sub

    Private Sub CSearchButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSearchButton1.Click
        LoadData()
    End Sub

    Private b_fen As String = CommonHelper.GetGmConfig(Common.GmConfig.进口车辆信息查询金额以分显示)

    Public SelRows As DataRow()

    Private Sub btnSelContract_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelContract.Click
        Dim rows As DataRow() = CommonHelper.GetMultiSelectedDataRow(Me.grdList)
        ' When no rows come back, the dialog stays open and SelRows keeps any earlier value.
        If rows Is Nothing Then Exit Sub
        SelRows = rows
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        ' Selects every grid row so the select button can return them all at once.
        gvList.SelectAll()
    End Sub
End Class
