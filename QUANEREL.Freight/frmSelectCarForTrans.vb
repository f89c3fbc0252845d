Imports TMS.GUI.LogixConnector
Imports QUANEREL.Common
Imports TMS
Imports Newtonsoft.Json


''' <summary>
''' Dialog for choosing rows from IFM_PRE_LIST that have no TRANS_ID yet. After an OK result,
''' callers read the chosen rows from SelRows.
''' </summary>
Public Class frmSelectCarForTrans
    Dim ds As New DataSet()
    Dim ds2 As New DataSet()
    Public SelRows() As DataRow
    Dim b_fen As String = CommonHelper.GetGmConfig(GmConfig.CP_SF)
    Private Sub frmTruckStaff_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CommonHelper.InitSearchPanel("加入配板车辆", FlowLayoutPanel1)
        CommonHelper.InitComboBoxEdit(Me)
    End Sub

    Private Sub LoadData()

        Dim strSlimit As String = CommonHelper.getSearchPnlSlimit(FlowLayoutPanel1)

        ' The search-panel conditions are appended after the TRANS_ID IS NULL filter, so strSlimit
        ' must begin with its own AND. An empty strSlimit lists every unassigned row.
        ds = UIProxy.GetDataSet("IFM_PRE_LIST", " AND TRANS_ID IS NULL  " & strSlimit)

        grdList.DataSource = ds.Tables(0)
    End Sub


    Private Sub CResetButton1_Click(sender As Object, e As EventArgs) Handles CResetButton1.Click
        CommonHelper.resetSearchPnl(FlowLayoutPanel1)
    End Sub

    Private Sub CSearchButton1_Click_1(sender As Object, e As EventArgs) Handles CSearchButton1.Click
        LoadData()
    End Sub

    Private Sub btnSelContract_Click(sender As Object, e As EventArgs) Handles btnSelContract.Click
        Dim rows() As DataRow = CommonHelper.GetMultiSelectedDataRow(grdList)
        ' If the helper returns Nothing, the dialog stays open and SelRows keeps its earlier
        ' value.
        If rows Is Nothing Then Return
        SelRows = rows
        ' Setting DialogResult closes a form shown modally and hands control back to the caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    Private Sub CCancelButton1_Click(sender As Object, e As EventArgs) Handles CCancelButton1.Click
        ' Cancelling leaves SelRows as it was.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel

    End Sub
End Class
