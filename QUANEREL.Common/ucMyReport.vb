Imports TMS.GUI.Control
Imports TMS.GUI.LogixConnector
Imports DevExpress.XtraGrid.Views.Base
Imports Newtonsoft.Json
Imports System.Web.Script.Serialization 
''' <summary>
''' Runs a report whose SQL is looked up by the parent's caption in s_static_set, shows the result
''' in grdList, and opens a detail dialog on double-click. LoadData fills slimit, detailSql and fd,
''' which the double-click handler reuses. In both queries, {slimit} becomes the search panel's
''' filter text, and in the detail query {field} becomes the clicked row's value in column fd.
''' </summary>
Public Class ucMyReport
    Inherits CUserControl

    Public ds As DataSet
    Public detailSql As String = ""
    ''' <summary>
    ''' Column name whose value replaces {field} in detailSql.
    ''' </summary>
    Dim fd As String
    Dim slimit As String

    Private Sub CSearchButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSearchButton1.Click
        Me.LoadData()
    End Sub

    Private Sub ucMyReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CommonHelper.InitSearchPanel(Me.Parent.Text, FlowLayoutPanel1)
        CommonHelper.InitComboBoxEdit(Me)
    End Sub

    Public Sub LoadData()
        slimit = CommonHelper.getSearchPnlSlimit(FlowLayoutPanel1)
        ' Single quotes are doubled so the name fits inside the quoted literals below.
        Dim repName As String = Me.Parent.Text.Replace("'", "''")
        Dim sql As String = UIProxy.GetSingleValBySQL("select rep_sql from s_static_set where rep_name = '" & repName & "'").Replace("{slimit}", slimit)
        detailSql = UIProxy.GetSingleValBySQL("select rep_detail_sql from s_static_set where rep_name = '" & repName & "'")
        fd = UIProxy.GetSingleValBySQL("select rep_field from s_static_set where rep_name = '" & repName & "'")
        ds = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", New Object() {sql})
        grdList.DataSource = ds.Tables(0)
    End Sub

    Private Sub CResetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CResetButton1.Click
        CommonHelper.resetSearchPnl(FlowLayoutPanel1)
    End Sub

    Private Sub grdList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdList.DoubleClick

        Dim dr As DataRow = CommonHelper.GetSelectDataRow(grdList)
        If dr Is Nothing Then Exit Sub
        ' Stays empty until LoadData runs, or when the report has no detail query, so the
        ' double-click does nothing.
        If detailSql.Trim = "" Then Exit Sub
        Try
            Dim dt As DataTable
            Dim fd_val As String = dr(fd).ToString.Replace("'", "''")
            Dim sql As String = detailSql.Replace("{field}", fd_val).Replace("{slimit}", slimit)
            dt = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", New Object() {sql}).Tables(0)
            Dim frm As New frmReportDetail
            frm.grdData.DataSource = dt
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)

        End Try
    End Sub
End Class
