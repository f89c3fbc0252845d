' Lists D_VIN records in grdData, filtered by the search panel, and lets the user add, edit or
' delete them. Search calls RefreshData, which turns FlowLayoutPanel1 into a where clause and
' rebinds the grid. Add and edit open frmNewBis as a modal dialog. Delete first checks
' ifm_pre_list for rows using the VIN_ID.
Imports QUANEREL.Common
Imports QUANEREL.Common.CommonHelper
Imports TMS.GUI.LogixConnector
Imports TMS.Base
Imports TMS.Model

Public Class ucBisCar

    Public dt As DataTable

    Private Sub CSearchButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CSearchButton1.Click
        Call RefreshData()
    End Sub

    Private MyGroupID As String = GetGmConfig(GmConfig.InnerCompanyID)
    Public Sub RefreshData()
        Dim sWhere As String = getSearchPnlSlimit(FlowLayoutPanel1)
        Dim ds As DataSet = UIProxy.GetDataSet("D_VIN", sWhere)
        ' Only the first returned table is bound, so the grid is replaced on every search rather
        ' than merged.
        grdData.DataSource = ds.Tables(0)
    End Sub

    Private Sub CAddButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CAddButton1.Click
        Using frmNew As New frmNewBis
            frmNew.NewData()
            frmNew.ShowDialog()
        End Using

    End Sub
 
    Private Sub CDeleteButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CDeleteButton1.Click
        Dim dr As DataRow = GetSelectDataRow(grdData)
        If dr Is Nothing Then Return

        If MessageBox.Show("要删除" + dr("VIN").ToString + "吗？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            ' Parsing to Int64 and formatting with the invariant culture makes the SQL text a
            ' plain integer (42 becomes "42"); a non-numeric VIN_ID throws before any SQL runs.
            Dim vinId As String = Convert.ToInt64(dr("VIN_ID"), System.Globalization.CultureInfo.InvariantCulture).ToString(System.Globalization.CultureInfo.InvariantCulture)
            '有生成运输计划  就不能删除
            Dim ret As String = TMS.GUI.LogixConnector.UIProxy.GetSingleValBySQL("select count(*) from ifm_pre_list where vin_id = " + vinId)
            ' Val turns the count text into a number; "0" or empty gives 0, so the delete goes
            ' ahead.
            If Val(ret) > 0 Then
                ShowAlertMsg("已生成运输计划，不能删除")
                Exit Sub
            End If

            TMS.GUI.LogixConnector.UIProxy.ExeSql("delete  from d_vin where vin_id = " + vinId)
            ' Delete followed by AcceptChanges drops the row from the bound table at once, so the
            ' grid updates without another query.
            dr.Delete()
            dr.AcceptChanges()
            ShowNormalMsg("已删除")
        End If
     End Sub
 
    Private Sub CEditButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CEditButton1.Click
      EditRow()
    End Sub

    Private Sub grdData_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdData.DoubleClick
       EditRow()
    End Sub 
    ''' <summary>
    ''' Shared by the edit button and the grid double-click; the grid is not reloaded here after the
    ''' dialog closes.
    ''' </summary>
    Sub EditRow()
        Dim dr As DataRow = GetSelectDataRow(grdData)
        If dr Is Nothing Then Return
        Dim VIN_ID As String = dr("VIN_ID").ToString

        Using frm As New frmNewBis
            frm.EditData(VIN_ID)
            frm.ShowDialog()
        End Using
    End Sub
    Private Sub ucWaixie_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitSearchPanel("业务下单", FlowLayoutPanel1)
     End Sub

    Private Sub CResetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CResetButton1.Click
        resetSearchPnl(FlowLayoutPanel1)
    End Sub

End Class
