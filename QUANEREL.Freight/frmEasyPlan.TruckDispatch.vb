' Lists trucks with their drivers in a grid and enriches each row with its GPS position and
' today's assigned plans. The user then picks a driver or carrier and enters one full-load group
' or up to three combined groups, and `btnSend_Click` turns the input into a transport job with
' one pre-list row per car. The form shares `ds`, whose first table backs the grid, and the
' `APP_USER_ID`/`APP_WAIXIE_ID` pair, which the pickers set, reset clears and sending reads.
' `RefreshTruck` must add the `ADDRESS`, `PROVINCE` and `CITY` columns before the worker runs
' `LoadCarGPS`, which writes into them. `BkWork_Invoke` then redraws the grid and re-enables the
' refresh link.
Imports TMS.GUI.Control
Imports TMS.Model
Imports TMS.GUI.LogixConnector
Imports QUANEREL.Common
Imports DevExpress.XtraGrid
Imports Newtonsoft.Json
Imports System.IO
Imports System.Net

Partial Public Class frmEasyPlan
    Inherits CBaseForm


    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton2.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Only rows in the Modified state get the user and server time stamped on them, so added or
    ''' deleted rows carry no update stamp. `AcceptChanges` runs only after `UpdateDataSet` reports
    ''' success, so a failed save leaves the changes pending for another try.
    ''' </summary>
    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ds Is Nothing Then Return
        If ds.HasChanges Then
            For Each row As DataRow In ds.Tables(0).Rows
                If row.RowState = DataRowState.Modified Then
                    row("UPDATE_BY") = UserInfo.userName
                    row("UPDATE_DATE") = UIProxy.GetAppServerDateTime
                End If
            Next

            If UIProxy.UpdateDataSet(ds) Then
                ds.AcceptChanges()

            End If
        End If
    End Sub


    Private Sub frmMeters_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        chkToday.Text = "今天（" & DateTime.Today.ToString("yyyy-MM-dd") & "）"
        RefreshTruck()
    End Sub

    Sub RefreshTruck()

        ' Keeps rows whose `ORDER_TYPE` is null or 0 and that have a truck number, ordered by
        ' `SEQ_NO`; each call replaces `ds` entirely.
        ds = UIProxy.GetDataSet("IFM_TRUCK_DRIVER", " AND (ORDER_TYPE IS NULL OR ORDER_TYPE = 0) and truck_no is not null ORDER BY SEQ_NO")
        ' These columns are not in the query result; `LoadCarGPS` fills the first three, and `SEL`
        ' holds the link text shown in each row.
        ds.Tables(0).Columns.Add("ADDRESS")
        ds.Tables(0).Columns.Add("PROVINCE")
        ds.Tables(0).Columns.Add("CITY")
        ds.Tables(0).Columns.Add("SEL")
        For Each r As DataRow In ds.Tables(0).Rows
            r("SEL") = "选择"
        Next
        ' Accepting here keeps the filled-in `SEL` text from counting as a modification that the
        ' save handler would stamp and send.
        ds.AcceptChanges()
        grdData.DataSource = ds.Tables(0)
        ' The refresh link stays disabled and the GPS label visible until `BindTruck` runs from
        ' `BkWork_Invoke`; the Catch restores both if the worker cannot be started.
        Dim worker = New BkWorkerNoDlg(Me)
        Try
            lblRefreshTruck.Enabled = False
            Me.lblGpsText.Visible = True
            AddHandler worker.BkWorkerToDo, AddressOf BkWork_ToDo
            AddHandler worker.BkWorkerInvoke, AddressOf BkWork_Invoke

            worker.Start()
        Catch
            lblRefreshTruck.Enabled = True
            Me.lblGpsText.Visible = False
        Finally
            worker = Nothing
        End Try

    End Sub

    Private Sub chkPin_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkPin.CheckedChanged
        RefreshzhengPin()
    End Sub

    Private Sub chkZheng_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkZheng.CheckedChanged
        RefreshzhengPin()
    End Sub

    Private Sub RefreshzhengPin()
        ' `Panel1` follows the combined-load box and the full-load editors follow `chkZheng`;
        ' `CButton3_Click` calls this directly after setting the boxes.
        Panel1.Enabled = chkPin.Checked
        edtCarNum.Enabled = chkZheng.Checked
        edtPol.Enabled = chkZheng.Checked
        edtBrand.Enabled = chkZheng.Checked
    End Sub


    Private Sub chkNow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkToday.CheckedChanged, chkYesterday.CheckedChanged, chkTomorrow.CheckedChanged
        ' Whichever preset day box changes, only `chkDate` decides whether the date editor can be
        ' edited.
        edtDateSel.Properties.ReadOnly = Not chkDate.Checked
    End Sub

    Private Sub chkDate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDate.CheckedChanged

        edtDateSel.Properties.ReadOnly = Not chkDate.Checked
    End Sub

    Private Sub LinkLabel19_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblRefreshTruck.LinkClicked
        RefreshTruck()
    End Sub

    Sub BindTruck()
        lblRefreshTruck.Enabled = True
        Me.lblGpsText.Visible = False
    End Sub

    Sub LoadCarGPS()
        Try

            Dim gmid = CommonHelper.GetGmConfig(GmConfig.gmid)
            Dim uri As New Uri(CommonHelper.VendorUrl("https://gps.example/tms/server/app/gps.php?fun=getGroupCar2&gid=" & gmid))
            Dim req As HttpWebRequest = CType(WebRequest.CreateDefault(uri), HttpWebRequest)
            ' The group id travels in the query string, so the POST is sent with an empty body.
            req.Method = "POST"
            req.ContentLength = 0
            Dim hwrs As HttpWebResponse = CType(req.GetResponse(), HttpWebResponse)
            Dim strm As Stream = Nothing
            Dim reply As Dictionary(Of String, Object) = Nothing
            ' The Finally closes the stream and response even when reading or parsing fails; that
            ' exception then reaches the outer empty Catch and no GPS text is written.
            Try
                strm = hwrs.GetResponseStream()
                Dim read As StreamReader = New StreamReader(strm)
                Dim hstring As String = read.ReadToEnd()
                Dim json As New Web.Script.Serialization.JavaScriptSerializer
                reply = json.DeserializeObject(hstring)
            Finally
                If strm IsNot Nothing Then strm.Close()
                hwrs.Close()
            End Try

            ' Only a code of "1" is treated as success, and `data` is cast to an object array of
            ' per-car entries. An empty array leaves the Try at once, skipping the position step
            ' but not the plan step below.
            If reply("code").ToString.ToUpper = "1" Then
                Dim data = CType(reply("data"), Object())
                If data.Length < 1 Then Exit Try

                For Each d In data
                    ' Cars are matched on `TRUCK_NO` alone, and only the first matching grid row
                    ' is updated; GPS entries for trucks not in the grid are ignored.
                    If Me.ds.Tables(0).Select("TRUCK_NO='" & d("carno").ToString & "'").Length > 0 Then
                        Dim r As DataRow = Me.ds.Tables(0).Select("TRUCK_NO='" & d("carno").ToString & "'")(0)
                        r("ADDRESS") = "当前位置：" & d("address").ToString & "（车速：" & d("speed").ToString & "）"
                        r("PROVINCE") = d("province").ToString
                        r("CITY") = d("city").ToString
                    End If
                Next

                Me.ds.AcceptChanges()
            End If
        Catch ex As Exception

        End Try
        ' A separate Try means a failed GPS call still lets today's plans be appended.
        Try
            ' A job counts as today's when its `TRANS_DATE` falls on the database's current day.
            ' Each grid row takes the first job matching both truck and driver name and appends
            ' its `DEL` on a new line, so after a failed GPS call the text starts with a line
            ' break.
            Dim ts = UIProxy.GetDataSet("IFM_JOB_TRANS", " AND TO_CHAR(TRANS_DATE,'yyyy-MM-dd')=to_char(sysdate,'yyyy-MM-dd') ").Tables(0)
            For Each r As DataRow In ds.Tables(0).Rows

                If ts.Select("TRUCK_NO='" & r("TRUCK_NO").ToString & "' AND DRIVER ='" & r("DRIVER_NAME").ToString & "'").Length > 0 Then
                    Dim t = ts.Select("TRUCK_NO='" & r("TRUCK_NO").ToString & "' AND DRIVER ='" & r("DRIVER_NAME").ToString & "'")(0)
                    r("ADDRESS") = r("ADDRESS").ToString & vbCrLf & "今日已分配计划：" & t("DEL").ToString
                End If
            Next
            ' Accepting keeps the appended text from being treated as user edits.
            ds.AcceptChanges()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub RepositoryItemHyperLinkEdit1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RepositoryItemHyperLinkEdit1.Click
        SelDriver()
    End Sub

    Private Sub grdData_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdData.DoubleClick
        SelDriver()
    End Sub

    Private Sub SelDriver()
        Dim r As DataRow = CommonHelper.GetSelectDataRow(grdData)

        If r Is Nothing Then Return
        ' The group name is filled only for rows with `ORDER_TYPE` "0"; a row whose `ORDER_TYPE`
        ' is null leaves the current group name in place.
        If r("ORDER_TYPE").ToString = "0" Then
            edtGROUP_NAME.EditValue = groupName
        End If
        edtDriver.EditValue = r("DRIVER_NAME").ToString
        edtTruck.EditValue = r("TRUCK_NO").ToString
        edtTruckModel.EditValue = r("TRUCK_MODEL").ToString
        ' The trip goes to this driver's app; an earlier pick's ids no longer apply.
        APP_USER_ID = r("APP_USER_ID").ToString
        APP_WAIXIE_ID = ""

    End Sub

#Region "background GPS, pickers, reset, 创建指令"
    ''' <summary>
    ''' Handler the worker calls to do its work; touching the grid and controls is left to
    ''' `BkWork_Invoke`.
    ''' </summary>
    Private Sub BkWork_ToDo()
        LoadCarGPS()
    End Sub

    Private Sub BkWork_Invoke()
        grdData.RefreshDataSource()
        BindTruck()
    End Sub

    '选择承运人
    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        Dim f As New frmSelectDriver
        ' A cancelled dialog leaves the current driver, truck and app ids unchanged.
        If f.ShowDialog() <> Windows.Forms.DialogResult.OK Then Return
        edtGROUP_NAME.EditValue = f.selGroupName
        edtDriver.EditValue = f.selDriverName
        edtTruck.EditValue = f.selTruckNo
        edtTruckModel.EditValue = f.selTruckModel
        ' A carrier on the outside platform gets the trip by APP_WAIXIE_ID, a driver by APP_USER_ID.
        Dim waixie As Boolean = f.selDriverType = QUANEREL.Common.selDriverType.轿行天下外协车队
        APP_USER_ID = If(waixie, "", f.selAppUserId)
        APP_WAIXIE_ID = If(waixie, f.selWAIXIE_APP_ID, "")
    End Sub

    '重置
    Private Sub CButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton3.Click
        ' Meter fields and all three combined-load groups are cleared together with the full-load
        ' fields and the chosen driver.
        For Each edt As DevExpress.XtraEditors.BaseEdit In New DevExpress.XtraEditors.BaseEdit() {edtPol, edtDel, edtBrand, edtCarNum, edtPol1, edtDel1, edtBrand1, edtNum1, edtPol2, edtDel2, edtBrand2, edtNum2, edtPol3, edtDel3, edtBrand3, edtNum3, edtDriver, edtTruck, edtTruckModel, edtGROUP_NAME, edtMetersZ, edtMetersK}
            edt.EditValue = Nothing
        Next
        For Each lb As Label In {lbCustomer, lbCustomer1, lbCustomer2, lbCustomer3}
            lb.Text = ""
        Next
        APP_USER_ID = ""
        APP_WAIXIE_ID = ""
        chkToday.Checked = True
        chkZheng.Checked = True
        ' Called explicitly because setting a box that is already checked raises no
        ' `CheckedChanged`, which would leave the enabled states stale.
        RefreshzhengPin()
    End Sub

    '客户名称 选择
    Private Sub lkCustomer_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lkCustomer.LinkClicked, lkCustomer1.LinkClicked, lkCustomer2.LinkClicked, lkCustomer3.LinkClicked
        Dim f As New frmSelectAccounts
        f.Limit = slimitCustomer
        ' This dialog signals a choice with Yes rather than OK. The sender decides which label
        ' receives the name, and `lkCustomer` falls through to `lbCustomer`.
        If f.ShowDialog() = Windows.Forms.DialogResult.Yes Then
            Dim lb As Label = If(sender Is lkCustomer1, lbCustomer1, If(sender Is lkCustomer2, lbCustomer2, If(sender Is lkCustomer3, lbCustomer3, lbCustomer)))
            lb.Text = f.AccountsSName
        End If
    End Sub

    '创建指令
    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        ' Each group: 装车地, 目的地, 车型品牌, 台数, 客户名称. 整板 has one; 拼板 up to three, unused ones left blank.
        Dim groups As New List(Of String())
        If chkZheng.Checked Then
            groups.Add({edtPol.Text.Trim, edtDel.Text.Trim, edtBrand.Text.Trim, edtCarNum.Text, lbCustomer.Text})
        Else
            groups.Add({edtPol1.Text.Trim, edtDel1.Text.Trim, edtBrand1.Text.Trim, edtNum1.Text, lbCustomer1.Text})
            groups.Add({edtPol2.Text.Trim, edtDel2.Text.Trim, edtBrand2.Text.Trim, edtNum2.Text, lbCustomer2.Text})
            groups.Add({edtPol3.Text.Trim, edtDel3.Text.Trim, edtBrand3.Text.Trim, edtNum3.Text, lbCustomer3.Text})
            ' A group is dropped only when all five fields together are blank. For example, if
            ' only groups 1 and 3 are filled, group 2 is removed and the rest keep their order.
            groups.RemoveAll(Function(g) String.Join("", g).Trim = "")
        End If
        ' Validation runs in this order: carrier, at least one group, then loading place, a
        ' positive quantity and a customer for every group. Destination and brand may be left
        ' empty.
        If edtGROUP_NAME.Text.Trim = "" Then
            MessageBox.Show("请选择承运单位")
            Return
        End If
        If groups.Count = 0 Then
            MessageBox.Show("请填写拼板信息")
            Return
        End If
        For Each g As String() In groups
            If g(0) = "" OrElse Val(g(3)) <= 0 OrElse g(4) = "" Then
                MessageBox.Show("请填写装车地、台数和客户名称")
                Return
            End If
        Next
        ' Today is the default; yesterday or tomorrow shift it by one day, and a checked `chkDate`
        ' overrides both with the picked date.
        Dim day As Date = Date.Today
        If chkYesterday.Checked Then day = day.AddDays(-1)
        If chkTomorrow.Checked Then day = day.AddDays(1)
        If chkDate.Checked Then
            If edtDateSel.Text = "" Then
                MessageBox.Show("请选择运输日期")
                Return
            End If
            day = edtDateSel.DateTime.Date
        End If

        ' Only the `IFM_JOB_TRANS` and `IFM_PRE_LIST` tables of this result are used here, and new
        ' rows are added to them.
        Dim dsNew As DataSet = UIProxy.ExecuteQuery("Trans", "getTransData", "-99", UserInfo.userCode)
        Dim t As DataRow = dsNew.Tables("IFM_JOB_TRANS").NewRow
        t("TRANS_ID") = UIProxy.GetPKID()
        t("CREATE_DATE") = UIProxy.GetAppServerDateTime()
        t("CREATE_BY") = UserInfo.userName
        ' Stored at noon of the chosen day; the day-only comparison in `LoadCarGPS` then matches
        ' it to that day.
        t("TRANS_DATE") = day.AddHours(12)
        t("DRIVER") = edtDriver.Text.Trim
        t("TRUCK_NO") = edtTruck.Text.Trim
        t("TRUCK_MODEL") = edtTruckModel.Text.Trim
        t("GROUP_NAME") = edtGROUP_NAME.Text.Trim
        If APP_USER_ID <> "" Then t("APP_USER_ID") = APP_USER_ID
        If APP_WAIXIE_ID <> "" Then t("APP_WAIXIE_ID") = APP_WAIXIE_ID
        t("STATUS") = "未发送"
        If Val(edtMetersZ.Text) > 0 Then t("METERS_Z") = Val(edtMetersZ.Text)
        If Val(edtMetersK.Text) > 0 Then t("METERS_K") = Val(edtMetersK.Text)
        ' Loading places are de-duplicated and comma-joined, with blank destinations skipped. For
        ' example, groups from A, A and B give "A,B". `CAR_NUM` sums the quantities, so 2 and 3
        ' give 5.
        t("POL") = String.Join(",", groups.Select(Function(g) g(0)).Distinct())
        t("DEL") = String.Join(",", groups.Select(Function(g) g(1)).Where(Function(d) d <> "").Distinct())
        t("CAR_NUM") = groups.Sum(Function(g) CInt(Val(g(3))))
        dsNew.Tables("IFM_JOB_TRANS").Rows.Add(t)
        For Each g As String() In groups
            ' Creates one pre-list row per car, all sharing this job's `TRANS_ID`, so quantities 2
            ' and 3 add five rows. The same `CInt(Val())` conversion as `CAR_NUM` keeps the row
            ' count equal to it, e.g. "2.7" counts as 3.
            For i As Integer = 1 To CInt(Val(g(3)))
                Dim c As DataRow = dsNew.Tables("IFM_PRE_LIST").NewRow
                c("CAR_ID") = UIProxy.GetPKID()
                c("TRANS_ID") = t("TRANS_ID")
                c("POL") = g(0)
                c("DEL") = g(1)
                c("BRAND") = g(2)
                c("CUSTOMER") = g(4)
                c("B_CONFIRM") = -1
                c("ORDER_DATE") = Date.Today
                c("MANUAL_CREATE_DATE") = UIProxy.GetAppServerDateTime()
                c("CREATE_BY") = UserInfo.userName
                c("TRANS_BY") = UserInfo.userName
                c("TRANS_BY_DATE") = UIProxy.GetAppServerDateTime()
                dsNew.Tables("IFM_PRE_LIST").Rows.Add(c)
            Next
        Next
        ' The job and its car rows go out in one call; on failure no edit form opens and the
        ' entered values stay on screen.
        If Not UIProxy.UpdateDataSet(dsNew) Then
            MessageBox.Show("保存失败，请检查下字段长度和网路情况。")
            Return
        End If
        ' The sheet is completed (cars' VINs, route) and numbered when it is saved there.
        Dim frm As New frmTransEdit(t("TRANS_ID").ToString())
        frm.ShowDialog()
        ' Reloads the grid and reruns the GPS and plan lookup, so the new job can appear under
        ' today's plans.
        RefreshTruck()
    End Sub
#End Region
End Class
