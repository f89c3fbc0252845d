' Builds or edits one transport dispatch, held as the single IFM_JOB_TRANS row at index 0 of the
' shared dataset ds, together with the IFM_PRE_LIST vehicle rows linked to it by TRANS_ID. Load
' either creates a blank header or reads an existing one by transID. The add and remove buttons
' then attach or detach vehicles by changing their TRANS_ID, and save writes the whole dataset.
' Send works only on a saved dataset and routes the dispatch to a contractor platform or to the
' WeChat mini-program. Each send path writes its status flags to the database with direct SQL,
' then mirrors them on the row and accepts them.
Imports TMS.GUI.LogixConnector
Imports TMS.GUI.Control
Imports TMS.Model
Imports QUANEREL.Common
Imports System.Web.Script.Serialization
Imports System.IO
Imports System.Net
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class frmPeiban
    Inherits CBaseForm
    Public grdSan As CGridControl
    Public grdZhen As CGridControl
    Public tab As DevExpress.XtraTab.XtraTabControl
    ''' <summary>
    ''' Set from the driver-picker dialog. groupName is only filled when a driver is picked in this
    ''' session, so for a reopened dispatch it stays "" and any non-empty GROUP_NAME counts as a
    ''' different group in sendTrans.
    ''' </summary>
    Public driver As String = ""
    Public truckNo As String = ""
    Public groupName As String = ""
    Public AppUserID As String = ""

    ''' <summary>
    ''' Every handler assumes table IFM_JOB_TRANS holds exactly one row and addresses it as Rows(0).
    ''' </summary>
    Public ds As DataSet
    ''' <summary>
    ''' Empty means a new dispatch. It is concatenated unquoted into filters and SQL, so it is
    ''' expected to hold a numeric key.
    ''' </summary>
    Public transID As String = ""
    Private Sub frmWaixie_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If transID = "" Then
            ' The " AND 1=0" condition returns no rows, only the table schemas, so the new header
            ' row below gets the right columns.
            ds = UIProxy.GetDataSet("IFM_JOB_TRANS", " AND 1=0")
            ds.Merge(UIProxy.GetDataSet("IFM_PRE_LIST", " AND 1=0"))
            Dim dr As DataRow = ds.Tables("IFM_JOB_TRANS").NewRow
            dr("TRANS_ID") = UIProxy.GetPKID()
            transID = dr("TRANS_ID").ToString
            dr("CREATE_BY") = UserInfo.userName
            dr("CREATE_DATE") = UIProxy.GetAppServerDateTime
            ' Noon of today. Only the date part is used later, to build the dispatch number on
            ' save.
            dr("TRANS_DATE") = New Date(Date.Now.Year, Date.Now.Month, Date.Now.Day, 12, 0, 0)
            ' New dispatches start as "未发送" (not sent), which sendTrans checks to choose between a
            ' first send and a resend.
            dr("STATUS") = "未发送"
            ds.Tables("IFM_JOB_TRANS").Rows.Add(dr)
        Else
            ds = UIProxy.GetDataSet("IFM_JOB_TRANS", " AND TRANS_ID =" & transID)
            ds.Merge(UIProxy.GetDataSet("IFM_PRE_LIST", " AND TRANS_ID =" & transID))
        End If

        ' CButton3 later sets a RowFilter on this table's default view, which hides detached
        ' vehicles from this grid.
        Me.grdList.DataSource = ds.Tables("IFM_PRE_LIST")
        BindFields(Me, ds)

    End Sub
    Private Sub LinkLabel19_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel19.LinkClicked

        ' TopMost is dropped so the modal picker can appear above this form, then restored
        ' afterwards.
        Me.TopMost = False
        Dim frm As New frmSelectDriver
        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            driver = frm.selDriverName
            truckNo = frm.selTruckNo
            groupName = frm.selGroupName
            AppUserID = frm.selAppUserId
            ds.Tables("IFM_JOB_TRANS").Rows(0)("DRIVER") = driver
            ds.Tables("IFM_JOB_TRANS").Rows(0)("TRUCK_NO") = truckNo
            ds.Tables("IFM_JOB_TRANS").Rows(0)("GROUP_NAME") = groupName
            ' An empty app user id is stored as DBNull, and CButton2 then refuses to send until a
            ' registered driver is chosen.
            ds.Tables("IFM_JOB_TRANS").Rows(0)("APP_USER_ID") = IIf(AppUserID = "", DBNull.Value, AppUserID)
        End If
        Me.TopMost = True

    End Sub
    ''' <summary>
    ''' Read once, when the form is constructed. It is used for both the driver lookup and the
    ''' contractor lookup.
    ''' </summary>
    Dim MyGroupID As String = CommonHelper.GetGmConfig(GmConfig.GroupId)
    ''' <summary>
    ''' Sends a GET request and parses the response as a JSON object whose "driverList" array
    ''' becomes rows of ID, NAME and TRUCK_NO. Val turns a non-numeric ID into 0; for example, an
    ''' item with "ID":"12" gives ID 12.
    ''' </summary>
    Private Function getGroupDriver() As DataTable
        Dim myUrl As String = VendorUrl("https://tms.example/tms/server/client/api.php?fun=getGroupDriver&group_id=" & MyGroupID)
        Dim reqUri As Uri = New Uri(myUrl)
        Dim req As HttpWebRequest = CType(WebRequest.CreateDefault(reqUri), HttpWebRequest)
        req.Method = "GET"
        Dim resp As HttpWebResponse = CType(req.GetResponse(), HttpWebResponse)
        Dim sm As Stream = resp.GetResponseStream()
        Dim sr As StreamReader = New StreamReader(sm)
        Dim html As String = sr.ReadToEnd()
        sr.Close()
        resp.Close()

        Dim json As JObject = JsonConvert.DeserializeObject(html)
        Dim driverArray As JArray = json.GetValue("driverList")
        Dim tb As New DataTable

        tb.Columns.Add("ID", GetType(Integer))
        tb.Columns.Add("NAME")
        tb.Columns.Add("TRUCK_NO")

        For Each jobj As JObject In driverArray
            Dim dr As DataRow = tb.NewRow
            dr("ID") = Val(jobj.Item("ID").ToString)
            dr("NAME") = jobj.Item("NAME").ToString
            dr("TRUCK_NO") = jobj.Item("TRUCK_NO").ToString
            tb.Rows.Add(dr)
        Next
        Return tb
    End Function
    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        If tab.SelectedTabPageIndex = 0 Then

            ' The grid that supplies the selected vehicles depends on the active tab page: page 0
            ' uses grdSan and page 1 uses grdZhen, with otherwise identical logic.
            Dim sel() As DataRow = QUANEREL.Common.CommonHelper.GetMultiSelectedDataRow(grdSan)
            If sel Is Nothing Then Return
            If sel.Length > 0 Then

                For Each dr As DataRow In sel
                    Dim id As String = dr("CAR_ID").ToString
                    ' A vehicle already in the local table only needs its TRANS_ID pointed at this
                    ' dispatch.
                    If ds.Tables("IFM_PRE_LIST").Select("CAR_ID=" & id).Length > 0 Then
                        ds.Tables("IFM_PRE_LIST").Select("CAR_ID=" & id)(0)("TRANS_ID") = transID
                    Else
                        Dim tb As DataTable = UIProxy.GetDataSet("IFM_PRE_LIST", " AND CAR_ID = " & id).Tables(0)
                        ' Vehicles loaded from the database that already carry a TRANS_ID get
                        ' column errors on POL and DEL ("already shipped, cannot dispatch again")
                        ' instead of being reassigned. After the merge these errors make
                        ' ds.HasErrors true, which blocks saving.
                        If tb.Rows(0)("TRANS_ID").ToString = "" Then
                            tb.Rows(0)("TRANS_ID") = transID
                        Else
                            tb.Rows(0).SetColumnError("POL", "已发运，不可再次派单")
                            tb.Rows(0).SetColumnError("DEL", "已发运，不可再次派单")
                        End If
                        ds.Merge(tb)
                    End If
                Next
            End If
        ElseIf tab.SelectedTabPageIndex = 1 Then

            ' Same steps as page 0, with vehicles taken from grdZhen.
            Dim sel() As DataRow = QUANEREL.Common.CommonHelper.GetMultiSelectedDataRow(grdZhen)
            If sel Is Nothing Then Return
            If sel.Length > 0 Then

                For Each dr As DataRow In sel
                    Dim id As String = dr("CAR_ID").ToString
                    If ds.Tables("IFM_PRE_LIST").Select("CAR_ID=" & id).Length > 0 Then
                        ds.Tables("IFM_PRE_LIST").Select("CAR_ID=" & id)(0)("TRANS_ID") = transID
                    Else
                        Dim tb As DataTable = UIProxy.GetDataSet("IFM_PRE_LIST", " AND CAR_ID = " & id).Tables(0)
                        If tb.Rows(0)("TRANS_ID").ToString = "" Then
                            tb.Rows(0)("TRANS_ID") = transID
                        Else
                            tb.Rows(0).SetColumnError("POL", "已发运，不可再次派单")
                            tb.Rows(0).SetColumnError("DEL", "已发运，不可再次派单")
                        End If
                        ds.Merge(tb)
                    End If
                Next
            End If

        End If
    End Sub

    Private Sub CButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton3.Click
        Dim sel() As DataRow = QUANEREL.Common.CommonHelper.GetMultiSelectedDataRow(grdList)
        If sel Is Nothing Then Return
        For Each r As DataRow In sel
            ' A row tied to another dispatch (such as one merged with an error) is removed
            ' outright, so it is never written back. A row of this dispatch keeps its place but
            ' gets a null TRANS_ID, so saving detaches it in the database.
            If r("TRANS_ID").ToString <> transID Then
                ds.Tables("IFM_PRE_LIST").Rows.Remove(r)
            Else
                r("TRANS_ID") = DBNull.Value
            End If
        Next
        ' Detached rows stay in the table so their change is saved, but the filter hides them from
        ' the list.
        ds.Tables("IFM_PRE_LIST").DefaultView.RowFilter = "TRANS_ID IS NOT NULL"

    End Sub

    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCloseButton1.Click
        Me.Close()
    End Sub

    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        If ds.Tables("IFM_JOB_TRANS").Rows(0)("DRIVER").ToString = "" Then
            MessageBox.Show("没选司机")
            Return

        End If
        ' Catches the shipped-vehicle errors set by CButton1, which stay until those rows are
        ' removed.
        If ds.HasErrors Then
            MessageBox.Show("有报错不能保存") : Return
        End If
        ' Only a header that has never been saved gets a number. It comes from the server and is
        ' keyed on TRANS_DATE formatted as yyyyMMdd.
        If ds.Tables("IFM_JOB_TRANS").Rows(0).RowState = DataRowState.Added Then
            Dim r As DataRow = ds.Tables("IFM_JOB_TRANS").Rows(0)
            Dim no As String = UIProxy.GetNo(NumberType.CarInfo_Trans, Convert.ToDateTime(r("TRANS_DATE").ToString).ToString("yyyyMMdd") & "'")
            ds.Tables("IFM_JOB_TRANS").Rows(0)("TRANS_NO") = no
        End If
        If UIProxy.UpdateDataSet(ds) Then
            ' Accepting changes clears HasChanges, which CButton2 requires before it will send.
            ds.AcceptChanges()
            MessageBox.Show("保存成功")
        End If


    End Sub

    Private Sub CButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton2.Click

        ' Sending reads the dispatch from the database by TRANS_ID, so unsaved edits would not be
        ' sent.
        If ds.HasChanges() Then
            MessageBox.Show("请先保存")

            Return
        End If
        If ds.Tables("IFM_JOB_TRANS").Rows(0)("APP_USER_ID").ToString = "" Then

            MessageBox.Show("司机没注册小程序，请注册完重新选一下司机")
            Return
        End If
        sendTrans(ds.Tables("IFM_JOB_TRANS").Rows(0))
    End Sub
    ''' <summary>
    ''' A dispatch already bound to a contractor (APP_WAIXIE_ID) goes to the contractor platform.
    ''' Otherwise it goes to the mini-program.
    ''' </summary>
    Private Sub sendTrans(ByVal r As DataRow)
        '如果没司机id的配板，就是委托给外协跨部门派车
        If r("APP_WAIXIE_ID").ToString = "" AndAlso r("GROUP_NAME").ToString <> groupName Then
            ' The contractor is found by the row's GROUP_NAME among the contractors listed for
            ' MyGroupID. The id is written with direct SQL and then accepted, so the row does not
            ' show as changed.
            Dim t As DataTable = BizHelper.GetWaixieList(MyGroupID)
            Dim groupFilter As String = "GROUP_NAME='" & r("GROUP_NAME").ToString.Replace("'", "''") & "'"
            If t.Select(groupFilter).Length > 0 Then
                Dim dr As DataRow = t.Select(groupFilter)(0)
                r("APP_WAIXIE_ID") = dr("WAIXIE_ID")
                UIProxy.ExeSql("UPDATE IFM_JOB_TRANS SET  APP_WAIXIE_ID=" & r("APP_WAIXIE_ID").ToString & " where trans_id =" & r("TRANS_ID").ToString)
                r.AcceptChanges()
            End If
        End If
        ' A result of "ok" marks the dispatch sent, sets B_WAIXIE and clears B_APP, then returns
        ' without trying the mini-program. Any other text is shown as the error.
        If r("APP_WAIXIE_ID").ToString <> "" Then

            Dim myRes As String = BizHelper.SendWaixieOne(r("TRANS_ID").ToString)
            If myRes = "ok" Then
                Dim is_ok As Boolean = UIProxy.ExeSql("UPDATE IFM_JOB_TRANS SET STATUS = '已发送',B_WAIXIE=1,B_APP = NULL  where trans_id =" & r("TRANS_ID").ToString)
                If is_ok Then
                    r("STATUS") = "已发送"
                    r("B_WAIXIE") = 1
                    r("B_APP") = DBNull.Value
                    r.AcceptChanges()
                    AlertControl1.Show(Me, "", "已发送至外协平台!")
                End If
            Else

                MessageBox.Show(myRes)
            End If
            Return
        End If
        '如果没司机id的配板，就通过司机姓名，到接口匹配一下，
        If r("APP_USER_ID").ToString = "" Then
            ' The first driver whose NAME exactly equals the row's DRIVER supplies APP_USER_ID. If
            ' there is no match, the row is left unchanged.
            Dim t As DataTable = getGroupDriver()
            Dim driverFilter As String = "NAME='" & r("DRIVER").ToString.Replace("'", "''") & "'"
            If t.Select(driverFilter).Length > 0 Then
                r("APP_USER_ID") = t.Select(driverFilter)(0)("ID")
                r("B_APP") = 1
                r("B_WAIXIE") = DBNull.Value
                r.AcceptChanges()
                Dim myRes As Boolean = UIProxy.ExeSql("UPDATE IFM_JOB_TRANS SET B_APP =1,B_WAIXIE = NULL, APP_USER_ID = " & r("APP_USER_ID").ToString & " WHERE TRANS_ID =" & r("TRANS_ID").ToString)
            End If
        End If
        Dim res1 As String = BizHelper.SendWeiXinOne(r("TRANS_ID").ToString)
        ' An empty result with a known app user counts as a successful resync: only the channel
        ' flags change and STATUS is left as it is.
        If res1 = "" AndAlso r("APP_USER_ID").ToString <> "" Then


            Dim is_ok As Boolean = UIProxy.ExeSql("UPDATE IFM_JOB_TRANS SET B_APP=1,B_WAIXIE = NULL  where trans_id =" & r("TRANS_ID").ToString)
            If is_ok Then
                r("B_APP") = 1
                r("B_WAIXIE") = DBNull.Value
                r.AcceptChanges()
            End If
            AlertControl1.Show(Me, "", "已同步更新至微信小程序!")
        Else

            ' A result equal to the TRANS_ID, or an empty result for a cross-group dispatch with
            ' no app user, also counts as success. Any other text is shown as an error.
            If res1 = r("TRANS_ID").ToString Or (res1 = "" AndAlso r("APP_USER_ID").ToString = "" AndAlso r("GROUP_NAME").ToString <> groupName) Then

                ' Only a dispatch not yet sent has its STATUS changed to "已发送" (sent); for a
                ' resend only the flags are set.
                If r("STATUS").ToString = "未发送" Then
                    Dim is_ok As Boolean = UIProxy.ExeSql("UPDATE IFM_JOB_TRANS SET STATUS = '已发送',B_APP=1,B_WAIXIE = NULL  where trans_id =" & r("TRANS_ID").ToString)
                    If is_ok Then
                        r("STATUS") = "已发送"
                        r("B_APP") = 1
                        r("B_WAIXIE") = DBNull.Value
                        r.AcceptChanges()
                    End If
                    AlertControl1.Show(Me, "", "已发送至微信小程序!")
                Else
                    Dim is_ok As Boolean = UIProxy.ExeSql("UPDATE IFM_JOB_TRANS SET B_APP=1,B_WAIXIE = NULL  where trans_id =" & r("TRANS_ID").ToString)
                    If is_ok Then

                        r("B_APP") = 1
                        r("B_WAIXIE") = DBNull.Value
                        r.AcceptChanges()
                    End If
                    AlertControl1.Show(Me, "", "已发送至微信小程序!")
                End If


            Else
                MessageBox.Show(res1)
            End If

        End If
    End Sub

    Private Sub CButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton4.Click
        Dim rMain As DataRow = ds.Tables("IFM_JOB_TRANS").Rows(0)
        If rMain Is Nothing Then
            AlertControl1.Show(Me, "", "没有选择派车单")
            Exit Sub
        End If
        ' Without this privilege, only the user who created the dispatch may delete it.
        If UserInfo.HasPrivilege("020201") = False Then
            If rMain("CREATE_BY").ToString <> UserInfo.userName Then
                AlertControl1.Show(Me, "", "只有创建者本人或者总调度权限才可以删除！")
                Exit Sub
            End If
        End If
        '判断要不要提示就只能确认一下分段是不是已经发过运费了
        '判断一下能不能轻易删除，再问一下是不是确认删除，再删除
        Dim canDeleteRes As String = BizHelper.CanDeleteTrans(rMain("TRANS_ID").ToString)
        ' A non-empty reason from CanDeleteTrans blocks the delete and is shown to the user.
        If canDeleteRes <> "" Then
            AlertControl1.Show(Me, "", canDeleteRes)
            Exit Sub
        End If
        If MessageBox.Show("确定删除该派车单吗？（车架号为空的商品车信息会被彻底删除）", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            ' The copy pushed to the mini-program is removed before the database delete runs
            ' through the named DelTrans statement. The form then closes, because ds no longer
            ' matches the database.
            BizHelper.DeleteWeixinJson(rMain("TRANS_ID").ToString)
            UIProxy.ExecuteNonQuerySQL("Trans", "DelTrans", rMain("TRANS_ID").ToString)
            Me.Close()
        End If

    End Sub
End Class
