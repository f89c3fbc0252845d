Imports TMS.GUI.LogixConnector
Imports TMS.Model
Imports QUANEREL.Common
Imports TMS.GUI.Control
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Text
Imports System.Net
Imports System.IO
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json

''' <summary>
''' Lists drivers' expense claims and moves the selected ones through a configurable approval chain.
''' LoadData fills dtList from the search panel and grid query, then overlays amounts from the
''' mini-program API's GetApproveList call and marks fees already approved in S_APPROVE_HISTORY. It
''' also rebuilds approveItems, which ViewExpense passes to frmNewExpense. InitStatusLabel builds a
''' coloured legend from S_APPROVE_CONFIG, and RowCellStyle uses that legend to colour the status
''' cells. The approve and pay handlers first copy the trans's charges into ACC_CHARGE through
''' SynData. They then report the new status remotely through ApproveCharge before writing it to
''' IFM_JOB_TRANS and the history table.
''' </summary>
Public Class ucExpenseApplyNew
    ''' <summary>
    ''' Result of the last LoadData; the grid is bound to its DefaultView, so edits to these rows
    ''' show up in the grid at once.
    ''' </summary>
    Public dtList As DataTable
    ''' <summary>
    ''' Read once when the control is constructed, so LoadData and SynData keep the group ID that
    ''' was current at that moment, while ApproveCharge reads the setting again on every call.
    ''' </summary>
    Dim MyGroupID As String = CommonHelper.GetGmConfig(GmConfig.群组ID)
    ''' <summary>
    ''' Labels of the expense kinds that appear as columns in the grid query, rebuilt on every
    ''' LoadData; the same label is added twice when both columns of a pair exist, for example XLF
    ''' and ZD_XLF.
    ''' </summary>
    Dim approveItems As New ArrayList()

    Private Sub ucExpenseApplyNew_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' Only the exact user code ADMIN sees the approval configuration button; the string
        ' comparison is case-sensitive.
        btnConfig.Visible = (UserInfo.userCode = "ADMIN")
        ' The legend must exist before rows are painted, because RowCellStyle takes its colours
        ' from these labels.
        InitStatusLabel()
        CommonHelper.InitSearchPanel("司机报销", FlowLayoutPanel1)
    End Sub

    Private Sub btnRefresh_Click(sender As System.Object, e As System.EventArgs) Handles btnRefresh.Click
        LoadData()
    End Sub

    Public Sub LoadData()
        ' Without a bound group ID, the method returns before any query or remote call, and the
        ' grid keeps whatever it showed before.
        If MyGroupID = "" Then
            ShowAlertMsg("请先绑定小程序")
            Return
        End If
        Dim SLIMIT As String = CommonHelper.getSearchPnlSlimit(FlowLayoutPanel1)

        ' The columns returned by grdData.SQL decide which expense kinds are merged below and
        ' which labels go into approveItems.
        dtList = CommonHelper.getGridData(grdData.SQL, SLIMIT, "IFM_JOB_TRANS").Tables(0)
        ' Cleared so that repeated refreshes do not pile up labels.
        approveItems.Clear()
        If dtList.Columns.Contains("XLF") Then
            approveItems.Add("修理费")
        End If
        If dtList.Columns.Contains("ZD_XLF") Then
            approveItems.Add("修理费")
        End If
        If dtList.Columns.Contains("BAF") Then
            approveItems.Add("保安费")
        End If
        If dtList.Columns.Contains("RAOLU") Then
            approveItems.Add("绕路里程")
        End If
        If dtList.Columns.Contains("ZSF") Then
            approveItems.Add("质损费")
        End If
        If dtList.Columns.Contains("LH_ZSF") Then
            approveItems.Add("质损费")
        End If
        If dtList.Columns.Contains("FK") Then
            approveItems.Add("罚款")
        End If
        If dtList.Columns.Contains("ZD_FK") Then
            approveItems.Add("罚款")
        End If
        If dtList.Columns.Contains("ZD_FDZ") Then
            approveItems.Add("罚款带路装车备品")
        End If

        If dtList.Columns.Contains("ZHONGTAO") Then
            approveItems.Add("大车费用")
        End If

        If dtList.Rows.Count > 0 Then
            '获取审批历史
            Dim Ids As String = ""
            ' Builds an OR chain, and Remove(0,3) then strips the leading "or ". For ids 5 and 7
            ' the result is "TMS_TRANS_ID=5 or TMS_TRANS_ID=7 ". TRANS_ID goes in unquoted, so it
            ' has to be numeric text.
            For Each row As DataRow In dtList.Rows
                Ids += "or TMS_TRANS_ID=" & row("TRANS_ID").ToString() & " "
            Next
            If Ids.Length > 0 Then
                Ids = Ids.Remove(0, 3)
            End If

            ' The same chain is reused for the local history table, whose key column is TRANS_ID
            ' rather than TMS_TRANS_ID.
            Dim sqlApproveHistory As String = "select * from S_APPROVE_HISTORY where " & Ids.Replace("TMS_TRANS_ID", "TRANS_ID")
            Dim dsApproveHistory As DataTable = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", sqlApproveHistory).Tables(0)

            '根据生成的SLIMIT获取TMS费用明细
            Dim TMSSLIMIT As String = " AND (" & Ids & ")"

            ' The request is filtered by group ID in the query string and by the trans list in the
            ' POST body.
            Dim requestUri As Uri = New Uri(VendorUrl("https://api.example/tms/server/client/api.php?fun=GetApproveList&CREATE_GROUP_ID=" & MyGroupID))
            Dim objRequest As HttpWebRequest = WebRequest.CreateDefault(requestUri)
            ' The body is a single form field holding " AND (TMS_TRANS_ID=5 or TMS_TRANS_ID=7 )"
            ' as raw text, with no URL encoding.
            Dim reqParam As String = "SLIMIT=" & TMSSLIMIT
            Dim reqEncoding As Encoding = Encoding.UTF8
            Dim reqData As Byte() = reqEncoding.GetBytes(reqParam)
            objRequest.Method = "POST"
            objRequest.ContentType = "application/x-www-form-urlencoded"
            objRequest.ContentLength = reqData.Length
            Dim objStream As Stream = objRequest.GetRequestStream()
            objStream.Write(reqData, 0, reqData.Length)
            ' GetResponse throws a WebException on an error status or a network failure; nothing
            ' here catches it, so the load stops and the grid keeps its previous data.
            Dim objResponse As HttpWebResponse = objRequest.GetResponse()
            Dim responseStream As Stream = objResponse.GetResponseStream()
            Dim objReader As StreamReader = New StreamReader(responseStream)
            Dim result As String = objReader.ReadToEnd()
            objStream.Close()
            objReader.Close()
            objResponse.Close()

            ' An empty or null reply clears the grid after the alert.
            Dim json As JObject = JsonConvert.DeserializeObject(result)
            If json Is Nothing Then
                ShowAlertMsg("没有查询结果")
                grdData.DataSource = Nothing
                Return
            End If
            Dim arr As JArray = CType(json.GetValue("trans"), JArray)

            For Each o As JObject In arr
                ' Only merges when exactly one local row has this trans ID; remote entries with no
                ' match, or with duplicate matches, are skipped.
                If dtList.Select("TRANS_ID='" & o("TMS_TRANS_ID").ToString & "'").Length = 1 Then
                    Dim r = dtList.Select("TRANS_ID='" & o("TMS_TRANS_ID").ToString & "'")(0)
                    ' APP_EXPENSE is always replaced by the remote value, including when that
                    ' value is 0.
                    r("APP_EXPENSE") = o("APP_EXPENSE").ToString()
                    ' Each fee block follows the same pattern. If the column is in the grid and
                    ' the remote amount is not the text "0", the cell becomes the remote amount.
                    ' The suffix 已单审 is added when any history row of this trans contains "<fee
                    ' name>已审核". For example, remote XLF "200" with a history status of 修理费已审核
                    ' gives "200已单审". An amount of "0" leaves the local value untouched.
                    If r.Table.Columns.Contains("XLF") Then
                        If o("XLF").ToString <> "0" Then
                            Dim tmp As String = ""
                            ' A full scan of the history table for every fee column of every row;
                            ' once tmp is set, later rows cannot clear it.
                            For Each rdbh As DataRow In dsApproveHistory.Rows
                                If rdbh("TRANS_ID").ToString = r("TRANS_ID").ToString Then
                                    If rdbh("APPROVE_STATUS").ToString.Contains("修理费已审核") Then
                                        tmp = "已单审"
                                    End If
                                End If
                            Next
                            r("XLF") = o("XLF").ToString & tmp
                        End If
                    End If

                    ' ZD_XLF is checked against the same repair-fee approval text as XLF.
                    If r.Table.Columns.Contains("ZD_XLF") Then
                        If o("ZD_XLF").ToString <> "0" Then
                            Dim tmp As String = ""
                            For Each rdbh As DataRow In dsApproveHistory.Rows
                                If rdbh("TRANS_ID").ToString = r("TRANS_ID").ToString Then
                                    If rdbh("APPROVE_STATUS").ToString.Contains("修理费已审核") Then
                                        tmp = "已单审"
                                    End If
                                End If
                            Next
                            r("ZD_XLF") = o("ZD_XLF").ToString & tmp
                        End If
                    End If

                    If r.Table.Columns.Contains("BAF") Then
                        If o("BAF").ToString <> "0" Then
                            Dim tmp As String = ""
                            For Each rdbh As DataRow In dsApproveHistory.Rows
                                If rdbh("TRANS_ID").ToString = r("TRANS_ID").ToString Then
                                    If rdbh("APPROVE_STATUS").ToString.Contains("保安费已审核") Then
                                        tmp = "已单审"
                                    End If
                                End If
                            Next
                            r("BAF") = o("BAF").ToString & tmp
                        End If
                    End If
                    If r.Table.Columns.Contains("RAOLU") Then
                        If o("RAOLU").ToString <> "0" Then
                            Dim tmp As String = ""
                            For Each rdbh As DataRow In dsApproveHistory.Rows
                                If rdbh("TRANS_ID").ToString = r("TRANS_ID").ToString Then
                                    If rdbh("APPROVE_STATUS").ToString.Contains("绕路里程已审核") Then
                                        tmp = "已单审"
                                    End If
                                End If
                            Next
                            r("RAOLU") = o("RAOLU").ToString & tmp
                        End If
                    End If
                    If r.Table.Columns.Contains("ZSF") Then
                        If o("ZSF").ToString <> "0" Then
                            Dim tmp As String = ""
                            For Each rdbh As DataRow In dsApproveHistory.Rows
                                If rdbh("TRANS_ID").ToString = r("TRANS_ID").ToString Then
                                    If rdbh("APPROVE_STATUS").ToString.Contains("质损费已审核") Then
                                        tmp = "已单审"
                                    End If
                                End If
                            Next
                            r("ZSF") = o("ZSF").ToString & tmp
                        End If
                    End If

                    ' LH_ZSF shares the damage-fee approval text with ZSF.
                    If r.Table.Columns.Contains("LH_ZSF") Then
                        If o("LH_ZSF").ToString <> "0" Then
                            Dim tmp As String = ""
                            For Each rdbh As DataRow In dsApproveHistory.Rows
                                If rdbh("TRANS_ID").ToString = r("TRANS_ID").ToString Then
                                    If rdbh("APPROVE_STATUS").ToString.Contains("质损费已审核") Then
                                        tmp = "已单审"
                                    End If
                                End If
                            Next
                            r("LH_ZSF") = o("LH_ZSF").ToString & tmp
                        End If
                    End If

                    If r.Table.Columns.Contains("FK") Then
                        If o("FK").ToString <> "0" Then
                            Dim tmp As String = ""
                            For Each rdbh As DataRow In dsApproveHistory.Rows
                                If rdbh("TRANS_ID").ToString = r("TRANS_ID").ToString Then
                                    If rdbh("APPROVE_STATUS").ToString.Contains("罚款已审核") Then
                                        tmp = "已单审"
                                    End If
                                End If
                            Next
                            r("FK") = o("FK").ToString & tmp
                        End If
                    End If

                    ' ZD_FK shares the fine approval text with FK.
                    If r.Table.Columns.Contains("ZD_FK") Then
                        If o("ZD_FK").ToString <> "0" Then
                            Dim tmp As String = ""
                            For Each rdbh As DataRow In dsApproveHistory.Rows
                                If rdbh("TRANS_ID").ToString = r("TRANS_ID").ToString Then
                                    If rdbh("APPROVE_STATUS").ToString.Contains("罚款已审核") Then
                                        tmp = "已单审"
                                    End If
                                End If
                            Next
                            r("ZD_FK") = o("ZD_FK").ToString & tmp
                        End If
                    End If

                    ' ZHONGTAO maps to the 大车费用 label that LoadData added for it.
                    If r.Table.Columns.Contains("ZHONGTAO") Then
                        If o("ZHONGTAO").ToString <> "0" Then
                            Dim tmp As String = ""
                            For Each rdbh As DataRow In dsApproveHistory.Rows
                                If rdbh("TRANS_ID").ToString = r("TRANS_ID").ToString Then
                                    If rdbh("APPROVE_STATUS").ToString.Contains("大车费用已审核") Then
                                        tmp = "已单审"
                                    End If
                                End If
                            Next
                            r("ZHONGTAO") = o("ZHONGTAO").ToString & tmp
                        End If
                    End If

                    If r.Table.Columns.Contains("ZD_FDZ") Then
                        If o("ZD_FDZ").ToString <> "0" Then
                            Dim tmp As String = ""
                            For Each rdbh As DataRow In dsApproveHistory.Rows
                                If rdbh("TRANS_ID").ToString = r("TRANS_ID").ToString Then
                                    If rdbh("APPROVE_STATUS").ToString.Contains("罚款带路装车备品已审核") Then
                                        tmp = "已单审"
                                    End If
                                End If
                            Next
                            r("ZD_FDZ") = o("ZD_FDZ").ToString & tmp
                        End If
                    End If
                End If
            Next

            ' Marks the merged values as unchanged, so they do not appear as pending edits of
            ' dtList.
            dtList.AcceptChanges()

            grdData.DataSource = dtList.DefaultView
        Else
            grdData.DataSource = Nothing
        End If
    End Sub

    Private Sub grdData_DoubleClick(sender As Object, e As System.EventArgs) Handles grdData.DoubleClick
        ' A double-click with no selected row does nothing.
        Dim row As DataRow = CommonHelper.GetSelectDataRow(grdData)
        If row Is Nothing Then
            Return
        End If
        ViewExpense()
    End Sub

    ''' <summary>
    ''' Opens frmNewExpense modally for the selected trans. It passes the grid view, the shared
    ''' approveItems list and the live DataRow, so anything the dialog writes to gridRow shows up in
    ''' the grid. The form is disposed once the dialog closes.
    ''' </summary>
    Public Sub ViewExpense()
        Dim row As DataRow = CommonHelper.GetSelectDataRow(grdData)
        If row Is Nothing Then
            Return
        End If
        Dim newexpense As New frmNewExpense
        newexpense.TransID = row("TRANS_ID").ToString
        newexpense.grv = grvData
        newexpense.approveItems = approveItems
        newexpense.gridRow = row
        newexpense.ShowDialog()
        newexpense.Dispose()
    End Sub

    Private Sub GridView1_RowCellStyle(sender As Object, e As RowCellStyleEventArgs) Handles grvData.RowCellStyle
        ' Handles such as group rows have no DataRow, and those cells keep their default style.
        Dim row As DataRow = grvData.GetDataRow(e.RowHandle)
        If row Is Nothing Then
            Exit Sub
        End If

        ' Only the two status columns are coloured. If several legend labels carry the same text
        ' the last one wins, and a status with no matching label keeps the default colours.
        If e.Column.FieldName = "APP_EXPENSE" OrElse e.Column.FieldName = "APPROVE_STATUS" Then
            For Each c As Control In FlowLayoutPanel2.Controls
                If c.Text = row("APPROVE_STATUS").ToString Then
                    e.Appearance.BackColor = c.BackColor
                    e.Appearance.ForeColor = c.ForeColor
                End If
            Next
        End If
    End Sub

    Private Sub btnConfig_Click(sender As System.Object, e As System.EventArgs) Handles btnConfig.Click
        Dim frm As New frmApproveConfig
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Rebuilds the legend with one label per S_APPROVE_CONFIG row in STATUS_CODE order; each
    ''' label's text is what RowCellStyle compares against APPROVE_STATUS.
    ''' </summary>
    Sub InitStatusLabel()
        FlowLayoutPanel2.Controls.Clear()
        Dim dt As DataTable = UIProxy.GetDataSet("S_APPROVE_CONFIG", " and 1=1 order by STATUS_CODE ASC").Tables(0)
        For Each row As DataRow In dt.Rows
            Dim lb As New CLabel
            lb.Text = row("STATUS_NAME").ToString
            ' BK_COLOR holds a 32-bit ARGB integer as text; Color.FromArgb takes the alpha from
            ' its top byte.
            lb.BackColor = Color.FromArgb(CInt(row("BK_COLOR").ToString))
            FlowLayoutPanel2.Controls.Add(lb)
        Next
    End Sub

    Private Sub CResetButton1_Click(sender As System.Object, e As System.EventArgs) Handles CResetButton1.Click
        ' Only clears the search fields; the grid keeps its rows until the next refresh.
        CommonHelper.resetSearchPnl(FlowLayoutPanel1)
    End Sub

    Private Sub CPrintButton1_Click(sender As System.Object, e As System.EventArgs) Handles CPrintButton1.Click
        Dim rows() As DataRow
        rows = CommonHelper.GetMultiSelectedDataRow(grdData)
        If rows Is Nothing Then
            Exit Sub
        End If
        If rows.Length = 0 Then
            Exit Sub
        End If

        ' Joins the selected IDs with commas and strips the leading one, so ids 5 and 7 become
        ' "5,7" for the report and for the IN clause below.
        Dim ids As String = ""
        For Each row As DataRow In rows
            ids += "," & row("TRANS_ID").ToString
        Next
        If ids.Length > 0 Then
            ids = ids.Remove(0, 1)
        End If
        Dim frm As New frmReportSelect
        frm.SourceName = "报销单"
        frm.rowID = ids
        frm.ShowDialog()

        ' Asked after the report dialog closes, whatever was done in it.
        If MessageBox.Show("标记为已打印，是否确定？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            ' The database value gets the user name plus the server time, but the in-memory row
            ' below gets only the user name, so the grid differs from the stored value until the
            ' next reload.
            UIProxy.ExeSql("UPDATE IFM_JOB_TRANS  SET B_PRINT = '已打印-" & SqlText(UserInfo.userName) & UIProxy.GetAppServerDateTime() & "' where trans_id in (" & ids & ")")
            For Each row As DataRow In rows
                row("B_PRINT") = "已打印-" & UserInfo.userName
                row.AcceptChanges()
            Next
        End If
    End Sub

    ''' <summary>
    ''' Reports a status change for one trans to the mini-program API and returns "ok" or the
    ''' reply's status text; callers act only on "ok". The group ID is read again here, and an empty
    ''' one returns a message without any request. The trans ID is sent wrapped in single quotes.
    ''' </summary>
    Function ApproveCharge(ByVal transID As String, ByVal CHARGE_STATUS As String) As String
        Dim GROUP_CODE As String = CommonHelper.GetGmConfig(GmConfig.群组ID)
        If GROUP_CODE = "" Then
            Return "没有和小程序对接"
        End If
        Dim requestUri As Uri = New Uri(VendorUrl("https://api.example/tms/server/client/api.php?fun=ChargeApprove&CREATE_GROUP_ID=" & GROUP_CODE & "&CHARGE_STATUS=" & CHARGE_STATUS & "&TRANS_ID='" & transID & "'"))

        Dim objRequest As HttpWebRequest = WebRequest.CreateDefault(requestUri)
        objRequest.Method = "GET"
        Dim objResponse As HttpWebResponse = objRequest.GetResponse()
        Dim responseStream As Stream = objResponse.GetResponseStream()
        Dim objReader As StreamReader = New StreamReader(responseStream)
        Dim result As String = objReader.ReadToEnd()
        objReader.Close()
        objResponse.Close()

        Dim json As JObject = JsonConvert.DeserializeObject(result)
        Dim cStatus As JValue = json.GetValue("status")
        If cStatus.ToString = "ok" Then
            Return "ok"
        Else
            Return cStatus.ToString
        End If
    End Function

    ''' <summary>
    ''' Advances each selected row one step along the S_APPROVE_CONFIG chain, ordered by
    ''' STATUS_CODE, provided the user holds the privilege of the next step.
    ''' </summary>
    Private Sub btnApprove_Click(sender As System.Object, e As System.EventArgs) Handles btnApprove.Click
        Dim rows() As DataRow
        rows = CommonHelper.GetMultiSelectedDataRow(grdData)
        If rows Is Nothing Then
            Exit Sub
        End If
        If rows.Length = 0 Then
            Exit Sub
        End If

        ' Every selected row is validated before any of them changes; the first error shows its
        ' message and stops the whole batch.
        For Each row As DataRow In rows
            Dim strErr As String = BizHelper.CheckMonoChargeApply(row)
            If strErr <> "" Then
                ShowAlertMsg(strErr)
                Exit Sub
            End If
        Next


        ' The final step's code, privilege and name are read once for the batch and used only in
        ' the else branch below.
        Dim MaxStatusCode As String = UIProxy.GetSingleValBySQL("SELECT max(STATUS_CODE) FROM S_APPROVE_CONFIG")
        Dim MaxPrivilegeID As String = UIProxy.GetSingleValBySQL("SELECT PRIVILEGE_ID FROM S_APPROVE_CONFIG WHERE STATUS_CODE ='" & MaxStatusCode & "'")
        Dim MaxName As String = UIProxy.GetSingleValBySQL("SELECT STATUS_NAME FROM S_APPROVE_CONFIG WHERE STATUS_CODE ='" & MaxStatusCode & "'")


        For Each row As DataRow In rows
            Dim curStatus As String = row("APPROVE_STATUS").ToString
            ' A status name not found in the configuration, including an empty one, is treated as
            ' code 10, so the next step is the first configured code above 10.
            Dim curStatusCode As String = UIProxy.GetSingleValBySQL("SELECT STATUS_CODE FROM S_APPROVE_CONFIG WHERE STATUS_NAME = '" & SqlText(curStatus) & "'")
            If curStatusCode = "" Then
                curStatusCode = "10"
            End If

            ' The first row returned is the next step: with codes 10, 20 and 30 and a current code
            ' of 20, nextConfig is the step with code 30.
            Dim dtConfig As DataTable = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", "SELECT * FROM S_APPROVE_CONFIG WHERE STATUS_CODE>" & curStatusCode & "  ORDER BY STATUS_CODE ").Tables(0)

            ' The required privilege is "0320" followed by the next step's PRIVILEGE_ID. Without
            ' it, or when there is no later step, control goes to the else branch.
            If dtConfig.Rows.Count > 0 AndAlso UserInfo.HasPrivilege("0320" & dtConfig.Rows(0)("PRIVILEGE_ID").ToString) Then

                ' Charges are copied into ACC_CHARGE before any status change. A failure stops the
                ' loop, and rows handled earlier in the batch stay advanced.
                If Not SynData(row) Then
                    ShowAlertMsg("[" & row("TRANS_NO").ToString & "]费用同步失败")
                    Exit Sub
                End If
                Dim nextConfig As DataRow = dtConfig.Rows(0)

                '同意
                If nextConfig("B_APPROVE").ToString <> "1" AndAlso nextConfig("B_PAY").ToString <> "1" Then
                    row("APPROVE_STATUS") = nextConfig("STATUS_NAME").ToString
                    UIProxy.ExeSql("update ifm_job_trans set approve_status = '" & SqlText(nextConfig("STATUS_NAME").ToString) & "' where trans_id = '" & row("TRANS_ID").ToString & "'")
                    UIProxy.ExeSql("insert into s_approve_history values(PK_ID.nextval," & row("TRANS_ID").ToString & ",'" & SqlText(UserInfo.userName) & "',sysdate,'" & SqlText(nextConfig("STATUS_NAME").ToString) & "','同意')")
                    row.AcceptChanges()
                End If

                '审批
                If nextConfig("B_APPROVE").ToString = "1" Then
                    Dim suc As String = ApproveCharge(row("TRANS_ID").ToString, "2")
                    If suc = "ok" Then
                        row("APPROVE_STATUS") = nextConfig("STATUS_NAME").ToString
                        UIProxy.ExeSql("update ifm_job_trans set approve_status = '" & SqlText(nextConfig("STATUS_NAME").ToString) & "' where trans_id = '" & row("TRANS_ID").ToString & "'")
                        UIProxy.ExeSql("insert into s_approve_history values(PK_ID.nextval," & row("TRANS_ID").ToString & ",'" & SqlText(UserInfo.userName) & "',sysdate,'" & SqlText(nextConfig("STATUS_NAME").ToString) & "','同意')")
                        row.AcceptChanges()
                    End If
                End If

                '付款
                If nextConfig("B_PAY").ToString = "1" Then
                    Dim suc As String = ApproveCharge(row("TRANS_ID").ToString, "3")
                    If suc = "ok" Then
                        row("APPROVE_STATUS") = nextConfig("STATUS_NAME").ToString
                        UIProxy.ExeSql("update ifm_job_trans set approve_status = '" & SqlText(nextConfig("STATUS_NAME").ToString) & "' where trans_id = '" & row("TRANS_ID").ToString & "'")
                        UIProxy.ExeSql("insert into s_approve_history values(PK_ID.nextval," & row("TRANS_ID").ToString & ",'" & SqlText(UserInfo.userName) & "',sysdate,'" & SqlText(nextConfig("STATUS_NAME").ToString) & "','同意')")
                        row.AcceptChanges()
                    End If
                End If

            Else '已是最后状态
                ' Here the row already sits at the highest code. A holder of that step's privilege
                ' resends status 3, but only the in-memory row changes; IFM_JOB_TRANS and the
                ' history are not written.
                If curStatusCode = MaxStatusCode AndAlso UserInfo.HasPrivilege("0320" & MaxPrivilegeID) Then
                    Dim suc As String = ApproveCharge(row("TRANS_ID").ToString, "3")
                    If suc = "ok" Then
                        row("APPROVE_STATUS") = MaxName
                        row.AcceptChanges()
                    End If
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Replaces the trans's expense charges in ACC_CHARGE with those returned by the
    ''' getTransAndCharges call, and returns whether the database update succeeded.
    ''' </summary>
    Function SynData(ByVal rowTrans As DataRow) As Boolean
        ' The filter "AND 1=0" returns no rows, only the ACC_CHARGE schema to fill.
        Dim ds As DataSet = UIProxy.GetDataSet("ACC_CHARGE", " AND 1=0")

        Dim requestUri As Uri = New Uri(VendorUrl("https://api.example/tms/server/client/api.php?fun=getTransAndCharges&group_id=" & MyGroupID & "&tms_trans_id=" & rowTrans("TRANS_ID").ToString))
        Dim objRequest As HttpWebRequest = WebRequest.CreateDefault(requestUri)
        objRequest.Method = "GET"
        Dim objResponse As HttpWebResponse = objRequest.GetResponse()
        Dim responseStream As Stream = objResponse.GetResponseStream()
        Dim objReader As StreamReader = New StreamReader(responseStream)
        Dim result As String = objReader.ReadToEnd()
        objReader.Close()
        objResponse.Close()

        Dim json As JObject = JsonConvert.DeserializeObject(result)
        Dim arr As JArray = CType(json.GetValue("charges"), JArray)
        ' With no charges array, it returns False before anything in the database is touched.
        If arr Is Nothing Then
            Return False
        End If
        For Each o As JObject In arr
            Dim row As DataRow = ds.Tables(0).NewRow
            ' Each remote charge becomes a new row with a fresh key, the expense and approve flags
            ' set to 1, and the trans's DRIVER as creator.
            row("CHARGE_ID") = UIProxy.GetPKID
            row("CHARGE_NAME") = o("CHARGE_NAME").ToString
            row("B_EXPENSE") = 1
            row("CREATE_DATE") = UIProxy.GetAppServerDateTime
            row("CREATE_BY") = rowTrans("DRIVER")
            ' Val reads only the leading number, so "12.5元" gives 12.5 and non-numeric text gives
            ' 0.
            row("AMOUNT") = Val(o("AMOUNT").ToString)
            row("DEL") = o("DEL").ToString
            row("B_APPROVE") = 1
            row("TRANS_ID") = rowTrans("TRANS_ID")
            row("REMARK") = o("REMARK").ToString
            row("METERS_Z") = Val(o("METERS_Z").ToString)
            row("METERS_K") = Val(o("METERS_K").ToString)
            row("OIL") = Val(o("OIL").ToString)
            row("DM_DAY") = Val(o("DM_DAY").ToString)
            row("MAIN_TYPE") = o("MAIN_TYPE").ToString
            ds.Tables(0).Rows.Add(row)
        Next

        '删除原有的费用
        UIProxy.ExeSql("DELETE ACC_CHARGE WHERE B_EXPENSE=1 and TRANS_ID = " + rowTrans("TRANS_ID").ToString)
        If UIProxy.UpdateDataSet(ds) Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Works like btnApprove_Click but acts only on pay steps and skips the CheckMonoChargeApply
    ''' check. When the next step is not a pay step, SynData still runs but the status stays the
    ''' same.
    ''' </summary>
    Private Sub btnPay_Click(sender As System.Object, e As System.EventArgs)
        Dim rows() As DataRow
        rows = CommonHelper.GetMultiSelectedDataRow(grdData)
        If rows Is Nothing Then
            Exit Sub
        End If
        If rows.Length = 0 Then
            Exit Sub
        End If


        Dim MaxStatusCode As String = UIProxy.GetSingleValBySQL("SELECT max(STATUS_CODE) FROM S_APPROVE_CONFIG")
        Dim MaxPrivilegeID As String = UIProxy.GetSingleValBySQL("SELECT PRIVILEGE_ID FROM S_APPROVE_CONFIG WHERE STATUS_CODE ='" & MaxStatusCode & "'")
        Dim MaxName As String = UIProxy.GetSingleValBySQL("SELECT STATUS_NAME FROM S_APPROVE_CONFIG WHERE STATUS_CODE ='" & MaxStatusCode & "'")

        For Each row As DataRow In rows
            Dim curStatus As String = row("APPROVE_STATUS").ToString
            Dim curStatusCode As String = UIProxy.GetSingleValBySQL("SELECT STATUS_CODE FROM S_APPROVE_CONFIG WHERE STATUS_NAME = '" & SqlText(curStatus) & "'")
            If curStatusCode = "" Then
                curStatusCode = "10"
            End If

            Dim dtConfig As DataTable = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", "SELECT * FROM S_APPROVE_CONFIG WHERE STATUS_CODE>" & curStatusCode & "  ORDER BY STATUS_CODE ").Tables(0)

            If dtConfig.Rows.Count > 0 AndAlso UserInfo.HasPrivilege("0320" & dtConfig.Rows(0)("PRIVILEGE_ID").ToString) Then

                If Not SynData(row) Then
                    ShowAlertMsg("[" & row("TRANS_NO").ToString & "]费用同步失败")
                    Exit Sub
                End If
                Dim nextConfig As DataRow = dtConfig.Rows(0)

                '付款
                If nextConfig("B_PAY").ToString = "1" Then
                    Dim suc As String = ApproveCharge(row("TRANS_ID").ToString, "3")
                    If suc = "ok" Then
                        row("APPROVE_STATUS") = nextConfig("STATUS_NAME").ToString
                        UIProxy.ExeSql("update ifm_job_trans set approve_status = '" & SqlText(nextConfig("STATUS_NAME").ToString) & "' where trans_id = '" & row("TRANS_ID").ToString & "'")
                        UIProxy.ExeSql("insert into s_approve_history values(PK_ID.nextval," & row("TRANS_ID").ToString & ",'" & SqlText(UserInfo.userName) & "',sysdate,'" & SqlText(nextConfig("STATUS_NAME").ToString) & "','同意')")
                        row.AcceptChanges()
                    End If
                End If

            Else '已是最后状态
                If curStatusCode = MaxStatusCode AndAlso UserInfo.HasPrivilege("0320" & MaxPrivilegeID) Then
                    Dim suc As String = ApproveCharge(row("TRANS_ID").ToString, "3")
                    If suc = "ok" Then
                        row("APPROVE_STATUS") = MaxName
                        row.AcceptChanges()
                    End If
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Doubles single quotes for use inside SQL string literals, so O'Neil becomes O''Neil; Nothing
    ''' becomes an empty string.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        If value Is Nothing Then
            Return ""
        End If
        Return value.Replace("'", "''")
    End Function
End Class
