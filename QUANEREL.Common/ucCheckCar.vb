Imports TMS.GUI.LogixConnector
Imports TMS.Model
Imports TMS.GUI.Control
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid
Imports Newtonsoft.Json
Imports System.Net
Imports System.IO

Public Class ucCheckCar
    ''' <summary>
    ''' Holds the result of the latest search; each refresh replaces it, and its first table is what
    ''' the grid shows.
    ''' </summary>
    Public ds As DataSet

    ''' <summary>
    ''' Read from configuration once, when the control is created; it is sent to the server to check
    ''' the privilege and is also handed to the detail dialog.
    ''' </summary>
    Dim groupId As String = CommonHelper.GetGmConfig(GmConfig.CREATE_GROUP_ID)
    Private Sub ucCheckCar_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' With no group id the load stops here, so neither the search panel nor the notice is
        ' shown.
        If groupId = "" Then
            Return
        End If
        ' Asks the server whether this group has the privilege, with the group id added to the
        ' query string.
        Dim url As New Uri(VendorUrl("https://www.tms-server.example/tms/server/client/checkcar.php?fun=getPrivilege&groupId=" + groupId))
        '创建httpWebRequest对象
        Dim httpWebRequest As HttpWebRequest = DirectCast(WebRequest.CreateDefault(url), HttpWebRequest)
        '设置Get方式
        httpWebRequest.Method = "GET"

        '--提取服务器返回的数据--    
        Dim httpWebResponse As HttpWebResponse = DirectCast(httpWebRequest.GetResponse(), HttpWebResponse)
        Dim responseStream As Stream = httpWebResponse.GetResponseStream()
        Dim streamReader As New StreamReader(responseStream)
        ' The whole response body is read as one string.
        Dim userinfo As String = streamReader.ReadToEnd()

        ' Only a body of exactly "1" grants access; any other text, even "1" with trailing
        ' whitespace, shows the notice instead.
        If userinfo = "1" Then
            Panel1.Visible = True
            ' The search fields must be built here, since later searches and resets read and clear
            ' this panel.
            CommonHelper.InitSearchPanel("车辆调度", Me.FlowLayoutPanel1)
        Else
            lblNotice.Visible = True
        End If
    End Sub

    Private Sub CSearchButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSearchButton7.Click
        RefreshData()
    End Sub

    Private Sub RefreshData()
        ' The returned condition text goes after the join conditions and before ORDER BY, so it
        ' has to fit there as further conditions.
        Dim where As String = CommonHelper.getSearchPnlSlimit(Me.FlowLayoutPanel1)
        ' Subquery A sums up the pre-list rows of each TRANS_ID: distinct origins, destinations
        ' (POD, or TO_CITY when POD is null), customers, a line "origin→destination", the car
        ' count, the checked count (status 1) and the VIN-scanned count (B_VIN = 1). B totals
        ' meters per job. Both are outer joins, so jobs with no such rows still appear with those
        ' columns null.
        Dim sql As String = " SELECT B.METERS, " & _
                " IFM_JOB_TRANS.*, " & _
                "        A.CAR_NUM, " & _
                "        A.CUSTOMER2, " & _
                "        A.POL2, " & _
                "        A.DEL2, " & _
                "        A.LINE, " & _
                "        nvl(ifm_job_trans.check_car_status,0) as check_truck_num, " & _
                "         a.check_car_num, " & _
                "        '' as check_num, " & _
                "        A.VIN_SCAN_NUM  " & _
                " FROM IFM_JOB_TRANS, " & _
                "        (select IFM_PRE_list.TRANS_ID, " & _
                "                wm_concat(DISTINCT IFM_PRE_LIST.POL) POL2, " & _
                "                wm_concat(DISTINCT  " & _
                "                          nvl(IFM_PRE_LIST.POD, IFM_PRE_LIST.TO_CITY)) DEL2, " & _
                "                wm_concat(DISTINCT IFM_PRE_LIST.CUSTOMER) CUSTOMER2, " & _
                "                wm_concat(DISTINCT IFM_PRE_LIST.pol) || '→' || " & _
                "                wm_concat(DISTINCT  " & _
                "                          nvl(IFM_PRE_LIST.POD, IFM_PRE_LIST.TO_CITY)) LINE, " & _
                "                COUNT(*) CAR_NUM, " & _
                "                 sum(case  " & _
                "                      when check_car_status = 1 then  " & _
                "                       1 " & _
                "                      else  " & _
                "                       0 " & _
                "                    end) check_car_num, " & _
                "                 sum(CASE  " & _
                "                      WHEN B_VIN = 1 THEN  " & _
                "                        1 " & _
                "                      ELSE  " & _
                "                       0 " & _
                "                    END) VIN_SCAN_NUM " & _
                "           FROM IFM_PRE_LIST " & _
                "          GROUP BY IFM_PRE_LIST.TRANS_ID) A, " & _
                "        (select sum(ifm_trans_line.meters) METERS, trans_id " & _
                "           from ifm_trans_line " & _
                "          group by ifm_trans_line.tranS_id) B " & _
                "  WHERE ifm_job_trans.trans_id = a.trans_id(+) " & _
                "    AND ifm_job_trans.trans_id = B.trans_id(+)  " & _
                "   " & where & "  order by ifm_job_trans.trans_date desc              "
        ds = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", sql)
        Dim row As DataRow
        For Each row In ds.Tables(0).Rows
            ' check_num is filled on the client. For example, a job whose own status is 1 and
            ' which has 3 checked list rows gets 1 + 3 = 4.
            row("check_num") = Val(row("check_truck_num")) + Val(row("check_car_num"))
        Next
        Me.grdList.DataSource = ds.Tables(0)
    End Sub

    Private Sub CResetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CResetButton1.Click
        ' Only the criteria are cleared; the grid keeps its rows until the next search.
        CommonHelper.resetSearchPnl(Me.FlowLayoutPanel1)
    End Sub

    Private Sub grdList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdList.DoubleClick
        ' A double-click with no row selected does nothing.
        Dim row As DataRow = CommonHelper.GetSelectDataRow(grdList)
        If row Is Nothing Then
            Return
        End If
        ' The dialog gets the job id, APP_WAIXIE_ID and group id, is shown modally, and is
        ' disposed once it closes; the grid is not refreshed afterwards.
        Dim po As New frmCheckCar
        po.transId = row("TRANS_ID").ToString
        po.appWaixieId = row("APP_WAIXIE_ID").ToString
        po.groupId = groupId
        po.ShowDialog()
        po.Dispose()
    End Sub

End Class
