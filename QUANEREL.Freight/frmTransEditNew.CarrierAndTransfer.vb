Imports TMS.GUI.LogixConnector
Imports DevExpress.XtraGrid.Views.Grid
Imports QUANEREL.Common
Imports TMS.Model
Imports System.Web
Partial Public Class frmTransEditNew
    Inherits TMS.GUI.Control.CBaseForm

    Private Sub LinkLabel19_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel19.LinkClicked
        ' Changes the carrier or driver of the selected dispatch. Added rows pass straight
        ' through. Modified rows are refused because an existing row is written to the database
        ' directly and then accepted below, which would hide the unsaved edits. Unchanged rows
        ' need an empty reply from BizHelper.CanEditSupplier.
        Dim r As DataRow = CommonHelper.GetSelectDataRow(grdTrans)
        If r Is Nothing Then Return
        If r.RowState = DataRowState.Added Then
        Else
            If r.RowState = DataRowState.Modified Then
                AlertControl1.Show(Me, "", "数据有修改，请先保存")
                Return
            End If
            If r.RowState = DataRowState.Unchanged Then
                Dim s As String = BizHelper.CanEditSupplier(r("TRANS_ID").ToString)
                If s <> "" Then
                    AlertControl1.Show(Me, "", s)
                    Return
                End If
            End If
        End If
        Dim f As New frmSelectDriver
        If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Each of the four driver types sets the row's columns and builds a matching UPDATE in
            ' conStr, so the in-memory row and the SQL written for it carry the same change.
            Dim conStr As String = ""
            Dim strAppUserIdOfdirver As String = ""
            Dim dtCurWaixie As DataTable
            If f.selDriverType = QUANEREL.Common.selDriverType.自营车队 Then
                ' For the company's own fleet, the current driver's ID is looked up by the old
                ' name and truck before they are overwritten, so a change can be reported to
                ' InOutBaodao after the write.
                dtCurWaixie = getGroupDriver()
                If dtCurWaixie.Select("NAME='" & r("DRIVER").ToString.Replace("'", "''") & "' AND TRUCK_NO='" & r("TRUCK_NO").ToString.Replace("'", "''") & "'").Length > 0 Then
                    strAppUserIdOfdirver = dtCurWaixie.Select("NAME='" & r("DRIVER").ToString.Replace("'", "''") & "' AND TRUCK_NO='" & r("TRUCK_NO").ToString.Replace("'", "''") & "'")(0)("ID")
                End If
                r("DRIVER") = f.selDriverName
                r("TRUCK_NO") = f.selTruckNo
                r("TRUCK_SEQ") = IIf(f.selTruckSeq = "", DBNull.Value, f.selTruckSeq)
                r("TRUCK_MODEL") = f.selTruckModel
                r("GROUP_NAME") = f.selGroupName
                r("APP_USER_ID") = IIf(f.selAppUserId = "", DBNull.Value, f.selAppUserId)
                r("APP_WAIXIE_ID") = DBNull.Value
                conStr = "update ifm_job_trans set DRIVER='" & Replace(f.selDriverName, "'", "''") & "',TRUCK_NO='" & Replace(f.selTruckNo, "'", "''") & "',TRUCK_SEQ='" & Replace(f.selTruckSeq, "'", "''") & "',TRUCK_MODEL='" & Replace(f.selTruckModel, "'", "''") & "',GROUP_NAME='" & Replace(f.selGroupName, "'", "''") & "',APP_USER_ID='" & Replace(f.selAppUserId, "'", "''") & "',APP_WAIXIE_ID=null where trans_id='" & r("TRANS_ID").ToString & "'"
            ElseIf f.selDriverType = QUANEREL.Common.selDriverType.轿行天下外协车队 Then
                ' If the row already belongs to the chosen external fleet, or to none, and the
                ' dialog left the driver blank, the row keeps its driver and the value is copied
                ' into f.selDriverName so the SQL writes it back unchanged. Otherwise the dialog's
                ' value replaces it. The truck number follows the same rule.
                If (r("APP_WAIXIE_ID").ToString = f.selWAIXIE_APP_ID OrElse r("APP_WAIXIE_ID").ToString = "") AndAlso f.selDriverName = "" Then
                    f.selDriverName = r("DRIVER").ToString
                Else
                    r("DRIVER") = f.selDriverName
                End If
                If (r("APP_WAIXIE_ID").ToString = f.selWAIXIE_APP_ID OrElse r("APP_WAIXIE_ID").ToString = "") AndAlso f.selTruckNo = "" Then
                    f.selTruckNo = r("TRUCK_NO").ToString
                Else
                    r("TRUCK_NO") = f.selTruckNo
                End If
                r("GROUP_NAME") = f.selGroupName
                r("APP_WAIXIE_ID") = f.selWAIXIE_APP_ID
                r("TRUCK_SEQ") = DBNull.Value
                r("TRUCK_MODEL") = DBNull.Value
                r("APP_USER_ID") = DBNull.Value
                conStr = "update ifm_job_trans set DRIVER='" & Replace(f.selDriverName, "'", "''") & "',TRUCK_NO='" & Replace(f.selTruckNo, "'", "''") & "',TRUCK_SEQ=null,TRUCK_MODEL=null,GROUP_NAME='" & Replace(f.selGroupName, "'", "''") & "',APP_USER_ID=null,APP_WAIXIE_ID='" & Replace(f.selWAIXIE_APP_ID, "'", "''") & "' where trans_id='" & r("TRANS_ID").ToString & "'"
            ElseIf f.selDriverType = QUANEREL.Common.selDriverType.其他外协车辆 Then
                r("DRIVER") = f.selDriverName
                r("TRUCK_NO") = f.selTruckNo
                r("TRUCK_SEQ") = IIf(f.selTruckSeq = "", DBNull.Value, f.selTruckSeq)
                r("TRUCK_MODEL") = f.selTruckModel
                r("GROUP_NAME") = f.selGroupName
                r("APP_USER_ID") = IIf(f.selAppUserId = "", DBNull.Value, f.selAppUserId)
                r("APP_WAIXIE_ID") = DBNull.Value
                conStr = "update ifm_job_trans set DRIVER='" & Replace(f.selDriverName, "'", "''") & "',TRUCK_NO='" & Replace(f.selTruckNo, "'", "''") & "',TRUCK_SEQ='" & Replace(f.selTruckSeq, "'", "''") & "',TRUCK_MODEL='" & Replace(f.selTruckModel, "'", "''") & "',GROUP_NAME='" & Replace(f.selGroupName, "'", "''") & "',APP_USER_ID='" & Replace(f.selAppUserId, "'", "''") & "',APP_WAIXIE_ID=null where trans_id='" & r("TRANS_ID").ToString & "'"
            ElseIf f.selDriverType = QUANEREL.Common.selDriverType.外协车队 Then


                ' For this type only the carrier name changes. Driver, truck, sequence and model
                ' are left as they are, and both app links are cleared.
                r("APP_WAIXIE_ID") = DBNull.Value
                r("APP_USER_ID") = DBNull.Value
                r("GROUP_NAME") = f.selGroupName
                conStr = "update ifm_job_trans set  GROUP_NAME='" & Replace(f.selGroupName, "'", "''") & "',APP_USER_ID=NULL,APP_WAIXIE_ID=null where trans_id='" & r("TRANS_ID").ToString & "'"
            End If
            RefreshAppStatus()
            ' Added rows are changed only in memory and reach the database through the normal
            ' save. Existing rows are written immediately, accepted so they no longer count as
            ' modified, and then sent out through sendTrans.
            If r.RowState <> DataRowState.Added Then
                UIProxy.ExeSql(conStr)

                ' Mirrors the driver reconciliation in SaveData. When the own-fleet driver's app
                ' ID differs from the one found before the change, BizHelper.InOutBaodao receives
                ' the new ID, the old ID and the dispatch ID.
                If f.selDriverType = QUANEREL.Common.selDriverType.自营车队 AndAlso r("APP_USER_ID").ToString <> strAppUserIdOfdirver Then
                    BizHelper.InOutBaodao(r("APP_USER_ID").ToString, strAppUserIdOfdirver, r("TRANS_ID").ToString)

                End If

                r.AcceptChanges()
                sendTrans(r)
            End If
        End If
    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Hide()
    End Sub


    Private Sub sendTrans(ByVal r As DataRow)
        ' First step of sendTrans. If a foreign carrier has no external id yet, the carrier's
        ' WAIXIE_ID is looked up in BizHelper.GetWaixieList by GROUP_NAME and stored in both the
        ' database and the row. Without a match the row falls through to the app branch below.
        If r("APP_WAIXIE_ID").ToString = "" AndAlso r("GROUP_NAME").ToString <> groupName Then
            '将未发送的信息发给外协
            Dim dt As DataTable = BizHelper.GetWaixieList(MyGroupID)
            If dt.Select("GROUP_NAME='" & r("GROUP_NAME").ToString.Replace("'", "''") & "'").Length > 0 Then
                Dim dr As DataRow = dt.Select("GROUP_NAME='" & r("GROUP_NAME").ToString.Replace("'", "''") & "'")(0)
                r("APP_WAIXIE_ID") = dr("WAIXIE_ID")
                UIProxy.ExeSql("UPDATE IFM_JOB_TRANS SET  APP_WAIXIE_ID=" & r("APP_WAIXIE_ID").ToString & " where trans_id =" & r("TRANS_ID").ToString)
                r.AcceptChanges()
            End If

        End If
        ' With an external id, only BizHelper.SendWaixieOne is used. "ok" means success: the row
        ' becomes 已发送, B_WAIXIE is set and B_APP is cleared. Any other reply is shown as an error.
        ' The early Return skips the app send in both cases.
        If r("APP_WAIXIE_ID").ToString <> "" Then
            Dim strErr As String = BizHelper.SendWaixieOne(r("TRANS_ID").ToString)
            If strErr = "ok" Then
                '外协不会同步小程序
                If UIProxy.ExeSql("UPDATE IFM_JOB_TRANS SET STATUS = '已发送',B_WAIXIE=1,B_APP = NULL  where trans_id =" & r("TRANS_ID").ToString) Then
                    r("STATUS") = "已发送"
                    r("B_WAIXIE") = 1
                    r("B_APP") = DBNull.Value
                    r.AcceptChanges()
                    AlertControl1.Show(Me, "", "已发送至外协平台!")
                End If

            Else
                MessageBox.Show(strErr)
            End If
            Return
        ElseIf r("APP_USER_ID").ToString = "" AndAlso r("GROUP_NAME").ToString = groupName Then
            '把未发送的推送微信
            Dim dtCurWaixie As DataTable = getGroupDriver()
            If dtCurWaixie.Select("NAME='" & r("DRIVER").ToString.Replace("'", "''") & "' AND TRUCK_NO='" & r("TRUCK_NO").ToString.Replace("'", "''") & "'").Length > 0 Then
                r("APP_USER_ID") = dtCurWaixie.Select("NAME='" & r("DRIVER").ToString.Replace("'", "''") & "' AND TRUCK_NO='" & r("TRUCK_NO").ToString.Replace("'", "''") & "'")(0)("ID")
                r("B_APP") = 1
                r("B_WAIXIE") = DBNull.Value


                r.AcceptChanges()
                UIProxy.ExeSql("UPDATE IFM_JOB_TRANS SET B_APP =1,B_WAIXIE = NULL, APP_USER_ID = " & r("APP_USER_ID").ToString & " WHERE TRANS_ID =" & r("TRANS_ID").ToString)
            End If

        End If
        ' Three results are possible here. An empty reply with an app user means the app copy was
        ' updated. A reply equal to the TRANS_ID, or an empty reply on a foreign carrier with no
        ' app user, counts as sent. Any other reply is shown as an error.
        Dim sErr As String = BizHelper.SendWeiXinOne(r("TRANS_ID").ToString)
        If sErr = "" AndAlso r("APP_USER_ID").ToString <> "" Then
            AlertControl1.Show(Me, "", "已同步更新至微信小程序!")
        ElseIf sErr = r("TRANS_ID").ToString Or (sErr = "" AndAlso r("APP_USER_ID").ToString = "" AndAlso r("GROUP_NAME").ToString <> groupName) Then
            ' Only a 未发送 dispatch has its status advanced to 已发送; in both branches B_APP is set
            ' and B_WAIXIE cleared.
            If r("STATUS").ToString = "未发送" Then
                If UIProxy.ExeSql("UPDATE IFM_JOB_TRANS SET STATUS = '已发送',B_APP=1,B_WAIXIE = NULL  where trans_id =" & r("TRANS_ID").ToString) Then
                    r("STATUS") = "已发送"
                    r("B_APP") = 1
                    r("B_WAIXIE") = DBNull.Value
                    r.AcceptChanges()
                End If
                AlertControl1.Show(Me, "", "已发送至微信小程序!")
            Else
                If UIProxy.ExeSql("UPDATE IFM_JOB_TRANS SET B_APP=1,B_WAIXIE = NULL  where trans_id =" & r("TRANS_ID").ToString) Then
                    r("B_APP") = 1
                    r("B_WAIXIE") = DBNull.Value
                    r.AcceptChanges()
                End If
                AlertControl1.Show(Me, "", "已发送至微信小程序!")
            End If

        Else
            MessageBox.Show(sErr)
        End If
    End Sub

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        Dim r As DataRow = CommonHelper.GetSelectDataRow(grdTrans)
        If r Is Nothing Then Return
        If r.RowState = DataRowState.Added Then
            MessageBox.Show("请先保存")
            Return
        End If
        ' Opens the configured mobile page for the selected dispatch. The parameter is URL-encoded
        ' and then Base64-encoded from its UTF-8 bytes, so the page must decode in reverse order.
        ' Unsaved rows are refused because they have no server record yet.
        Dim strPage As String = CommonHelper.GetGmConfig(Common.GmConfig.MobileFreight)
        Dim s As String = getCurrentTransID()
        If s = "" Then
            Return
        End If
        Dim para As String = "&transId=" & s
        Dim strParaEncoded As String = HttpUtility.UrlEncode(para)
        strParaEncoded = Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(strParaEncoded))
        strPage = strPage & "?para=" & strParaEncoded


        Process.Start(strPage)

    End Sub

    Private Sub frmTransEditNew_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is cancelled and the form is hidden instead, so the instance and its dataset
        ' stay alive for reuse.
        e.Cancel = True
        Me.Hide()
    End Sub

    Private Sub CButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton2.Click
        Dim r As DataRow = CommonHelper.GetSelectDataRow(grdTrans)
        If r Is Nothing Then Return
        If r.RowState = DataRowState.Added Then
            MessageBox.Show("请先保存")
            Return
        End If
        sendTrans(r)
    End Sub

    Private Sub CButton3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton3.Click
        ' Merging needs at least two selected dispatches, and the first selected row's TRANS_ID is
        ' the target. Rows are visited from last to first, and rows that already have the target
        ' id are skipped. Declining the confirmation for a different carrier or driver stops the
        ' loop, and merges already made stay. All changes remain in memory until saved.
        Dim orders() As DataRow = CommonHelper.GetMultiSelectedDataRow(grdTrans)
        If orders Is Nothing Then
            Return

        ElseIf orders.Length <= 1 Then
            Return
        End If
        Dim s As String = orders(0).Item("TRANS_ID").ToString
        For i As Integer = orders.Length - 1 To 0 Step -1
            If orders(i).Item("TRANS_ID").ToString <> s Then
                '如果承运公司不一样或司机不一样，提示要请继续
                If orders(i).Item("GROUP_NAME").ToString <> orders(0).Item("GROUP_NAME").ToString OrElse orders(i).Item("DRIVER").ToString <> orders(0).Item("DRIVER").ToString Then
                    If MessageBox.Show("承运单位（司机）不一致，要继续合并吗?", "提示", MessageBoxButtons.YesNo) <> Windows.Forms.DialogResult.Yes Then
                        Exit For
                    End If
                End If

                ' Every non-deleted car row of the source dispatch is moved to the target id
                ' before the source row is deleted.
                For Each r As DataRow In ds.Tables("IFM_PRE_LIST").Rows
                    If r.RowState <> DataRowState.Deleted AndAlso r("TRANS_ID").ToString = orders(i).Item("TRANS_ID").ToString Then
                        r("trans_id") = s
                    End If
                Next
                orders(i).Delete()

            End If
        Next
    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        createZhuan()
    End Sub

    Private Sub LinkLabel16_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        ' Starts a transfer for only the selected cars. LinkLabel6 passes no rows, so every car of
        ' the selected dispatch is used instead.
        Dim rows() As DataRow = CommonHelper.GetMultiSelectedDataRow(grdCar)
        If rows Is Nothing Then
            AlertControl1.Show(Me, "", "请先选择需要转运的商品车")
            Return
        ElseIf rows.Length = 0 Then
            AlertControl1.Show(Me, "", "请先选择需要转运的商品车")
            Return
        End If
        createZhuan(rows)
    End Sub
    ''' <summary>
    ''' Requires a selected dispatch and an OK from frmChaiAll. Each source car gets the transfer
    ''' point as its POD and a child car row that starts from that point (POL), copies the vehicle
    ''' fields and has the source CAR_ID as PARENT_ID. The dialog's b_add flag decides whether a new
    ''' transfer dispatch is created for the children or they are left without a dispatch.
    ''' </summary>
    Public Function createZhuan(Optional ByVal selRows() As DataRow = Nothing) As Boolean

        Dim r As DataRow, rowTrans As DataRow
        r = CommonHelper.GetSelectDataRow(Me.grdTrans)
        If r Is Nothing Then
            Return False
        End If

        Dim f As New frmChaiAll
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then

            If Not f.b_add Then
                '添加一个本部订单
                rowTrans = ds.Tables("IFM_JOB_TRANS").NewRow

                rowTrans("TRANS_ID") = UIProxy.GetPKID()
                rowTrans("CREATE_DATE") = UIProxy.GetAppServerDateTime()

                ' The transport date defaults to noon of the chosen day. When the time editor has
                ' text, its hour and minute are used instead; for example, a blank time gives
                ' 12:00 and 08:30 gives 08:30.
                rowTrans("TRANS_DATE") = New DateTime(f.edtTRANS_DATE.DateTime.Year, f.edtTRANS_DATE.DateTime.Month, f.edtTRANS_DATE.DateTime.Day, 12, 0, 0)

                If f.edtTime.Text <> "" Then
                    rowTrans("TRANS_DATE") = New DateTime(f.edtTRANS_DATE.DateTime.Year, f.edtTRANS_DATE.DateTime.Month, f.edtTRANS_DATE.DateTime.Day, f.edtTime.Time.Hour, f.edtTime.Time.Minute, 0)
                End If

                rowTrans("CREATE_BY") = UserInfo.userName
                rowTrans("TRANS_TYPE") = "转运"
                rowTrans("STATUS") = "未发送"
                rowTrans("DRIVER") = f.edtdriver1.Text.Trim
                rowTrans("TRUCK_NO") = f.edtTruck.Text.Trim
                rowTrans("TRUCK_SEQ") = IIf(f.edtTruck_seq.Text.Trim = "", DBNull.Value, f.edtTruck_seq.Text.Trim)
                rowTrans("TRUCK_MODEL") = f.edtTruckModel.Text
                rowTrans("GROUP_NAME") = f.edtGroupName.Text.Trim
                rowTrans("PARENT_ID") = r.Item("TRANS_ID")
                Dim tNo As String = ""
                ' The number key is the transport date as yyyyMMdd followed by a single quote with
                ' nothing after it.
                tNo = UIProxy.GetNo(NumberType.调度编号, Convert.ToDateTime(rowTrans("TRANS_DATE").ToString).ToString("yyyyMMdd") & "'")
                rowTrans("TRANS_NO") = tNo
                rowTrans("APP_USER_ID") = IIf(f.APP_USER_ID = "", DBNull.Value, f.APP_USER_ID)
                ' APP_WAIXIE_ID is written only when the dialog supplies one; otherwise the new
                ' row keeps its column default.
                If f.APP_WAIXIE_ID <> "" Then
                    rowTrans("APP_WAIXIE_ID") = IIf(f.APP_WAIXIE_ID = "", DBNull.Value, f.APP_WAIXIE_ID)
                End If
                ds.Tables("IFM_JOB_TRANS").Rows.Add(rowTrans)

                Dim strPod As String = f.edtPod.Text.Trim

                Dim rows As DataRow() = Nothing
                If selRows Is Nothing Then
                    rows = ds.Tables("IFM_PRE_LIST").Select("TRANS_ID='" & r.Item("TRANS_ID").ToString & "'")
                Else
                    rows = selRows
                End If
                For Each rowOld As DataRow In rows
                    rowOld("POD") = strPod
                    Dim row As DataRow = ds.Tables("IFM_PRE_LIST").NewRow
                    row("CAR_ID") = UIProxy.GetPKID()
                    row("CUSTOMER") = groupName '客户
                    row("POL") = strPod '始发港
                    row("FROM_CITY") = f.edtPodCIty.Text.Trim
                    row("DEL") = rowOld("DEL")
                    row("TO_CITY") = rowOld("TO_CITY")
                    ' Val turns the amount text into a rate. Zero, empty or non-numeric text is
                    ' stored as DBNull, so "350" stores 350 and "" stores DBNull.
                    row("UNIT_RATE_AP") = IIf(Val(f.edtAmount.Text) <> 0, Val(f.edtAmount.Text), DBNull.Value)
                    row("VIN") = rowOld("VIN")
                    row("MANUAL_CREATE_DATE") = UIProxy.GetAppServerDateTime()
                    row("CREATE_BY") = UserInfo.userName
                    row("CAR_MODEL") = rowOld("CAR_MODEL")
                    row("WORK_NO") = rowOld("WORK_NO")
                    row("BRAND") = rowOld("BRAND")
                    row("PARENT_ID") = rowOld("CAR_ID")

                    row("VIN_ID") = rowOld("VIN_ID")
                    row("TRANS_ID") = rowTrans("TRANS_ID")
                    row("TRANS_BY") = UserInfo.userName
                    row("TRANS_BY_DATE") = UIProxy.GetAppServerDateTime()
                    ' ORDER_DATE comes from the dialog as is. A blank value is later skipped by
                    ' the lock-period check on car rows.
                    row("ORDER_DATE") = f.edtOrderDate.EditValue
                    ds.Tables("IFM_PRE_LIST").Rows.Add(row)
                Next
            Else
                ' The b_add branch builds the same child car rows but sets no TRANS_ID, takes
                ' TRANS_BY from f.edtZrr instead of the current user, and reports that the orders
                ' went to the pool.
                Dim rows As DataRow() = Nothing
                If selRows Is Nothing Then
                    rows = ds.Tables("IFM_PRE_LIST").Select("TRANS_ID='" & r.Item("TRANS_ID").ToString & "'")
                Else
                    rows = selRows
                End If
                For Each rowOld As DataRow In rows
                    Dim strPod As String = f.edtPod.Text.Trim
                    rowOld("POD") = strPod
                    Dim row As DataRow = ds.Tables("IFM_PRE_LIST").NewRow
                    row("CAR_ID") = UIProxy.GetPKID()
                    row("CUSTOMER") = groupName '客户
                    row("POL") = strPod '始发港
                    row("FROM_CITY") = f.edtPodCIty.Text.Trim
                    row("DEL") = rowOld("DEL")
                    row("TO_CITY") = rowOld("TO_CITY")
                    row("UNIT_RATE_AP") = IIf(Val(f.edtAmount.Text) <> 0, Val(f.edtAmount.Text), DBNull.Value)
                    row("VIN") = rowOld("VIN")
                    row("MANUAL_CREATE_DATE") = UIProxy.GetAppServerDateTime()
                    row("CREATE_BY") = UserInfo.userName
                    row("CAR_MODEL") = rowOld("CAR_MODEL")
                    row("WORK_NO") = rowOld("WORK_NO")
                    row("BRAND") = rowOld("BRAND")
                    row("PARENT_ID") = rowOld("CAR_ID")

                    row("VIN_ID") = rowOld("VIN_ID")
                    row("TRANS_BY") = f.edtZrr.Text
                    row("TRANS_BY_DATE") = UIProxy.GetAppServerDateTime()
                    row("ORDER_DATE") = f.edtOrderDate.EditValue
                    ds.Tables("IFM_PRE_LIST").Rows.Add(row)
                Next
                AlertControl1.Show(Me, "", "已生成转运订单给待运池")
            End If


        End If
    End Function

End Class
