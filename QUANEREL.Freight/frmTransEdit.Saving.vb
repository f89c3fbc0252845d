Imports TMS.GUI.LogixConnector
Imports QUANEREL.Common
Imports TMS.Model
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmTransEdit
    Inherits TMS.GUI.Control.CBaseForm

    ''' <summary>
    ''' SaveData runs its checks in a fixed order and returns on the first failure with a message
    ''' box, so nothing reaches the server unless every check passes. After that it fills generated
    ''' values (dispatch numbers and the destination summary), logs charges and sends the whole
    ''' dataset through UIProxy.UpdateDataSet. Only when that update succeeds does it reconcile
    ''' driver changes, accept changes and rebind.
    ''' </summary>
    Private Sub SaveData()
        ' First pass over the dispatch rows. Each row needs a transport date and at least one of
        ' truck number or carrier, and a non-empty message from BizHelper.checkTruckNo blocks the
        ' save. Deleted rows are skipped because reading the current values of a deleted DataRow
        ' throws.
        For Each dr As DataRow In ds.Tables("IFM_JOB_TRANS").Rows
            If dr.RowState <> DataRowState.Deleted Then
                If dr("TRANS_DATE").ToString = "" Then
                    MessageBox.Show("运输日期为空，不能保存")
                    Return
                End If
                If dr("TRUCK_NO").ToString = "" AndAlso dr("GROUP_NAME").ToString = "" Then
                    MessageBox.Show("承运单位或者车牌号未填写，不能保存")
                    Return
                End If
                Dim msg As String = BizHelper.checkTruckNo(dr("TRUCK_NO").ToString, dr("GROUP_NAME").ToString)
                If msg <> "" Then
                    MessageBox.Show(msg)
                    Return
                End If
            End If
        Next

        ' When this config value is "ON", a carrier name on an edited or new row must either equal
        ' an ACCOUNTS_SNAME in the s_accounts rows filtered by vehicle=1 or equal the form's
        ' groupName. In any other mode dt stays an empty DataSet and is never indexed.
        Dim smode = CommonHelper.GetGmConfig(GmConfig.LIMITED_GROUP_QUANEREL) '限制承运单的模式

        Dim dt = New DataSet
        If smode = "ON" Then
            dt = UIProxy.GetDataSet("s_accounts", " and vehicle=1 ") '省份相同的分公司(暂时取全国的了)
        End If

        Dim b = False
        For Each dr As DataRow In ds.Tables("IFM_JOB_TRANS").Rows

            ' b is the per-row "carrier found" flag. It is reset at the top of every iteration so
            ' a match on one row cannot let the next row pass.
            b = False
            If dr.RowState = DataRowState.Modified Then
                ' For a modified row, both the original and the new transport date are compared
                ' with lastDate. A row already inside the locked period therefore cannot be edited
                ' at all, and no row can be moved into that period. For example, if lastDate is
                ' the first of a month and the original date is the day before, the save stops
                ' here whatever the new date is.
                Dim dateOri = CType(dr("TRANS_DATE", DataRowVersion.Original), Date)
                Dim dateNew = CType(dr("TRANS_DATE"), Date)
                If dateOri < lastDate Then
                    MessageBox.Show("派车单 " & dr("TRANS_NO").ToString & " 发运日期(" & dateOri.ToString("yyyy/MM/dd") & ")在业务锁定期(" & lastDate & ")前，不可保存")
                    Return
                End If
                If dateNew < lastDate Then
                    MessageBox.Show("派车单 " & dr("TRANS_NO").ToString & " 发运日期(" & dateNew.ToString("yyyy/MM/dd") & ")在业务锁定期(" & lastDate & ")前，不可保存")
                    Return
                End If
                '承运单位
                If smode = "ON" Then
                    ' Linear scan of the account list that stops at the first matching short name;
                    ' the groupName comparison after it is a second accepted value.
                    For Each dra As DataRow In dt.Tables(0).Rows
                        If dr("GROUP_NAME").ToString = dra("ACCOUNTS_SNAME").ToString Then
                            b = True
                            Exit For
                        End If
                    Next
                    If dr("GROUP_NAME").ToString = groupName Then
                        b = True
                    End If

                    If b = False Then
                        MessageBox.Show("承运单位'" & dr("GROUP_NAME").ToString & "'不存在，不可保存")
                        Return
                    End If
                End If
            End If

            ' Added rows have no Original version, so only the current transport date is checked.
            ' Unchanged rows get neither the date check nor the carrier check.
            If dr.RowState = DataRowState.Added Then
                Dim dateOri = CType(dr("TRANS_DATE"), Date)
                If dateOri < lastDate Then
                    MessageBox.Show("派车单发运日期为(" & dateOri.ToString("yyyy/MM/dd") & ")在业务锁定期(" & lastDate & ")前，不可保存")
                    Return
                End If

                '承运单位
                If smode = "ON" Then
                    For Each drb As DataRow In dt.Tables(0).Rows
                        If dr("GROUP_NAME").ToString = drb("ACCOUNTS_SNAME").ToString Then
                            b = True
                            Exit For
                        End If
                    Next
                    If dr("GROUP_NAME").ToString = groupName Then
                        b = True
                    End If
                    If b = False Then
                        MessageBox.Show("派车单承运人'" & dr("GROUP_NAME").ToString & "'不存在，不可保存")
                        Return
                    End If
                End If
            End If
        Next


        ' Car rows follow the same lock rule on ORDER_DATE. A blank current order date skips the
        ' row entirely, and for a modified row the original date is checked only when it was not
        ' blank.
        For Each dr As DataRow In ds.Tables("IFM_PRE_LIST").Rows
            If dr.RowState = DataRowState.Modified Then
                If (dr("ORDER_DATE").ToString = "") Then
                    Continue For
                End If
                Dim dateNew As Date = CType(dr("ORDER_DATE"), Date)
                If (dr("ORDER_DATE", DataRowVersion.Original).ToString <> "") Then
                    Dim dateOli As Date = CType(dr("ORDER_DATE", DataRowVersion.Original), Date)
                    If dateOli < lastDate Then
                        MessageBox.Show("车架号 " & dr("VIN").ToString & " 系统客户下单日(" & dateOli.ToString("yyyy/MM/dd") & ")在业务锁定期(" & lastDate & ")前，不可保存")
                        Return
                    End If
                End If
                If dateNew < lastDate Then
                    MessageBox.Show("车架号 " & dr("VIN").ToString & " 客户下单日(" & dateNew.ToString("yyyy/MM/dd") & ")在业务锁定期(" & lastDate & ")前，不可保存")
                    Return
                End If
            End If
            If dr.RowState = DataRowState.Added Then
                If (dr("ORDER_DATE").ToString = "") Then
                    Continue For
                End If
                Dim dateOri As Date = CType(dr("ORDER_DATE"), Date)
                If dateOri < lastDate Then
                    MessageBox.Show("车架号 " & dr("VIN").ToString & " 客户下单日为(" & dateOri.ToString("yyyy/MM/dd") & ")在业务锁定期(" & lastDate & ")前，不可保存")
                    Return
                End If

            End If
        Next

        ' The driver list is loaded once, before the numbering loop. A dispatch's TRUCK_SEQ is
        ' matched against a driver's INTER_NO to choose the suffix for the number.
        Dim drivers = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", "select ifm_truck_driver.*,case when app_user_id>0 then '已绑定' else '' end B_APP from ifm_truck_driver order by seq_no ").Tables(0)

        For Each dr As DataRow In ds.Tables("IFM_JOB_TRANS").Rows
            '新增派车单编号
            If dr.RowState <> DataRowState.Deleted Then
                ' A blank TRANS_NO marks a row that has not been numbered yet. The key passed to
                ' UIProxy.GetNo is the transport date as yyyyMMdd, then a single quote, then
                ' either the matched driver's JOB_NO or, when no driver has that INTER_NO, the
                ' spelling of TRUCK_SEQ produced by ChineseHelper.GetChineseSpell.
                If dr("TRANS_NO").ToString = "" Then
                    Dim transNo = ""
                    If drivers.Select("INTER_NO='" & dr("TRUCK_SEQ").ToString & "'").Length > 0 Then
                        transNo = UIProxy.GetNo(NumberType.TransNo, Convert.ToDateTime(dr("TRANS_DATE").ToString()).ToString("yyyyMMdd") & "'" & drivers.Select("INTER_NO='" & dr("TRUCK_SEQ").ToString & "'")(0)("JOB_NO").ToString())
                    Else
                        transNo = UIProxy.GetNo(NumberType.TransNo, Convert.ToDateTime(dr("TRANS_DATE").ToString()).ToString("yyyyMMdd") & "'" & ChineseHelper.GetChineseSpell(dr("TRUCK_SEQ").ToString()))
                    End If

                    dr("TRANS_NO") = transNo

                End If
            End If

            ' Deleted rows stop here because everything below reads current values.
            If dr.RowState = DataRowState.Deleted Then Continue For
            '遍历目的地
            Dim drsHui As DataRow()

            ' Builds the DEL summary for this dispatch. For each car row with the same TRANS_ID,
            ' it takes POD when set and otherwise DEL, skips empty and repeated values, and joins
            ' them with commas in first-seen order. For example, cars with POD A, POD A, and DEL B
            ' with no POD give "A,B".
            Dim al As ArrayList = New ArrayList()
            Dim stDest As String = ""
            drsHui = ds.Tables("IFM_PRE_LIST").Select("TRANS_ID='" & dr("TRANS_ID").ToString() & "'")
            For Each drHui As DataRow In drsHui
                If drHui("POD").ToString <> "" Then
                    If al.Contains(drHui("POD").ToString) = False Then
                        al.Add(drHui("POD").ToString)
                        stDest = stDest & "," & drHui("POD").ToString
                    End If
                Else
                    If drHui("DEL").ToString <> "" Then
                        If al.Contains(drHui("DEL").ToString) = False Then
                            al.Add(drHui("DEL").ToString)
                            stDest = stDest & "," & drHui("DEL").ToString
                        End If
                    End If
                End If
            Next
            ' Every appended value is preceded by a comma, so the first character is removed. With
            ' no destinations stDest stays "" and DEL is overwritten with an empty string.
            If stDest.Length > 0 Then
                stDest = stDest.Remove(0, 1)
            End If
            dr("DEL") = stDest

        Next


        ' The charge log is written from the pending changes before the update, so it runs even
        ' when the update then fails.
        LogHelper.SaveChargeLog(ds, "派车单")

        If UIProxy.UpdateDataSet(ds) Then
            ' transID is taken from the first dispatch row after a successful update. ReloadLine,
            ' ReloadZhuan, refreshCharge and the GPS link all query by it later.
            transID = ds.Tables("IFM_JOB_TRANS").Rows(0)("TRANS_ID").ToString
            '判断是否有变动，然后要不要修改
            Dim dtDriver As DataTable = getGroupDriver()
            For Each drTrans As DataRow In ds.Tables("IFM_JOB_TRANS").Rows
                Dim iOrig = ""
                Dim iNew = ""
                ' An added row has no Original version and Select on it throws. The empty Catch
                ' leaves iOrig as "" in that case, which is the same result as no match.
                Try
                    If dtDriver.Select("NAME='" & drTrans("DRIVER", DataRowVersion.Original).ToString().Replace("'", "''") & "' AND TRUCK_NO='" & drTrans("TRUCK_NO", DataRowVersion.Original).ToString().Replace("'", "''") & "'").Length > 0 Then
                        iOrig = dtDriver.Select("NAME='" & drTrans("DRIVER", DataRowVersion.Original).ToString().Replace("'", "''") & "' AND TRUCK_NO='" & drTrans("TRUCK_NO", DataRowVersion.Original).ToString().Replace("'", "''") & "'")(0)("ID")
                    End If
                Catch ex As Exception

                End Try
                Try
                    If dtDriver.Select("NAME='" & drTrans("DRIVER").ToString().Replace("'", "''") & "' AND TRUCK_NO='" & drTrans("TRUCK_NO").ToString().Replace("'", "''") & "'").Length > 0 Then
                        iNew = dtDriver.Select("NAME='" & drTrans("DRIVER").ToString().Replace("'", "''") & "' AND TRUCK_NO='" & drTrans("TRUCK_NO").ToString().Replace("'", "''") & "'")(0)("ID")

                    End If
                Catch ex As Exception

                End Try

                '司机空放按位新增、修改时 默认被空几位
                If (drTrans.RowState = DataRowState.Added) OrElse (drTrans.RowState = DataRowState.Modified AndAlso iOrig <> iNew) Then
                    ' InOutBaodao receives the new ID, the old ID and the dispatch ID. It is
                    ' called for every added row, and for modified rows only when the resolved
                    ' driver ID changed.
                    BizHelper.InOutBaodao(iNew, iOrig, drTrans("TRANS_ID").ToString())

                End If
            Next

            AlertControl1.Show(Me, "", "保存成功")
            ' AcceptChanges must follow the driver reconciliation because it discards the Original
            ' versions that reconciliation reads. BindData(Nothing) then reloads the form.
            ds.AcceptChanges()
            b_new = False
            BindData(Nothing)
        Else
            MessageBox.Show("保存失败，请检查下字段长度和网路情况。")
        End If

    End Sub

    Private Sub CSaveButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        SaveData()
    End Sub

    Private Sub CCloseButton1_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles CCloseButton1.Click
        Me.Hide()
    End Sub

    Private Sub CButton2_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAutoDel.Click
        AutoInputLastDel()
    End Sub

    Private Sub CButton3_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBaiduReloadLine.Click
        ReloadLine()
    End Sub

    Private Sub CButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton4.Click
        CalcLine()
    End Sub

    Private Sub CButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton5.Click
        ReloadZhuan()
    End Sub

    '重新加载转运信息
    Private Sub ReloadZhuan()
        ' Refuses to run while any table in ds has pending changes. The ZHUAN table is then
        ' dropped and replaced by a fresh server copy.
        If (ds.HasChanges()) Then
            MessageBox.Show("请先保存")
            Return
        End If

        Dim dsLine As DataSet = UIProxy.ExecuteQuery("Trans", "getTransData", transID, UserInfo.userCode)
        ' The table is removed before Merge so the server rows replace the old ones instead of
        ' merging into them. The grid is rebound because the old DataTable object is gone.
        ds.Tables.Remove(ds.Tables("ZHUAN"))
        ds.Merge(dsLine.Tables("ZHUAN"))
        grdCarZhuan.DataSource = ds.Tables("ZHUAN")

        AlertControl1.Show(Me, "", "加载完毕")
        RefreshTabTitle()
    End Sub


    ''' <summary>
    ''' Unlike the other reloads, this one has no pending-change check, so unsaved edits to
    ''' IFM_TRANS_LINE are replaced by the server copy before LoadLine runs.
    ''' </summary>
    Private Sub ReloadLine()
        Dim dsLine As DataSet = UIProxy.ExecuteQuery("Trans", "getTransData", transID, UserInfo.userCode)
        ds.Tables.Remove(ds.Tables("IFM_TRANS_LINE"))
        ds.Merge(dsLine.Tables("IFM_TRANS_LINE"))
        grdLine.DataSource = ds.Tables("IFM_TRANS_LINE")

        LoadLine()
        RefreshTabTitle()

        AlertControl1.Show(Me, "", "刷新完毕")

    End Sub

    Private Sub RefreshTabTitle()

        ' Val of the total METERS treats an empty result as 0. When the total is positive, the
        ' caption shows separate sums for KZ='重' and KZ='空'; a side with no rows shows blank
        ' because Compute returns DBNull. For example, lines of 120 marked 重 and 30 marked 空 give
        ' 重120 空30.
        If Val(ds.Tables("IFM_TRANS_LINE").Compute("SUM(METERS)", "1=1").ToString()) > 0 Then
            pageLine.Text = "线路（" & "重" & ds.Tables("IFM_TRANS_LINE").Compute("SUM(METERS)", "KZ='重'").ToString & " " & "空" & ds.Tables("IFM_TRANS_LINE").Compute("SUM(METERS)", "KZ='空'").ToString & "）"
        Else
            pageLine.Text = "线路"
        End If
        If ds.Tables("IFM_PRE_LIST").Rows.Count > 0 Then
            pageCar.Text = "商品车装载明细（" & ds.Tables("IFM_PRE_LIST").Rows.Count.ToString & "）"
        Else
            pageCar.Text = "商品车装载明细"
        End If

        If ds.Tables("ZHUAN").Rows.Count > 0 Then
            pageZhuan.Text = "分拨转运（" & ds.Tables("ZHUAN").Rows.Count.ToString & "）"
        Else
            pageZhuan.Text = "分拨转运"
        End If

        ' The settlement and remark captions read the first dispatch row, so the table must hold
        ' at least one row here.
        If (ds.Tables("IFM_JOB_TRANS").Rows(0)("JS_STATUS").ToString() = "结算完毕") Then
            pageSJJS.Text = "司机结算（结算完毕）"
        Else
            pageSJJS.Text = "司机结算"
        End If


        '备注页面注明颜色
        If ds.Tables("IFM_JOB_TRANS").Rows(0)("METERS_PLUS_REMARK").ToString.Trim() <> "" OrElse ds.Tables("IFM_JOB_TRANS").Rows(0)("REMARK").ToString.Trim() <> "" Then
            ' The remark tab header turns red when either remark field has non-whitespace text.
            ' Otherwise it copies the line tab's header color.
            pageRemark.Appearance.Header.ForeColor = System.Drawing.Color.Red
        Else
            pageRemark.Appearance.Header.ForeColor = pageLine.Appearance.Header.ForeColor
        End If

    End Sub

    Private Sub CButton2_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton2.Click
        ' Reloads the car list in the same way as ReloadZhuan: it requires no pending changes,
        ' drops the table, merges the server copy and rebinds the grid.
        If (ds.HasChanges()) Then
            MessageBox.Show("请先保存")
            Return
        End If

        Dim dsHui As DataSet = UIProxy.ExecuteQuery("Trans", "getTransData", transID, UserInfo.userCode)
        ds.Tables.Remove(ds.Tables("IFM_PRE_LIST"))
        ds.Merge(dsHui.Tables("IFM_PRE_LIST"))
        grdHui.DataSource = ds.Tables("IFM_PRE_LIST")

        AlertControl1.Show(Me, "", "加载完毕")
        RefreshTabTitle()

    End Sub


    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblDownload.LinkClicked
        grdCar.ExportToExcel()
    End Sub

    Private Sub lkCalc_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lkCalc.LinkClicked
        grdCar.DoCalcAllRows()


    End Sub

    Private Sub CButton3_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton3.Click
        Dim drHead = ds.Tables("IFM_JOB_TRANS").Rows(0)
        If (drHead Is Nothing) Then
            AlertControl1.Show(Me, "", "没有选择派车单")
            Return
        End If
        ' Marks the first dispatch row as completed and saves. If a SaveData check fails, the
        ' STATUS change stays pending in ds.
        drHead("STATUS") = "已完成"
        SaveData()

    End Sub

    Private Sub CButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton6.Click
        If (ds.HasChanges()) Then
            AlertControl1.Show(Me, "", "数据有改变，请先保存！")
            Return
        End If

        ' Cancels the selected transfer rows in order. The loop stops at the first row that has
        ' its own POD (a further transfer hangs off it) or whose dispatch BizHelper.CanDeleteTrans
        ' rejects. Rows handled before that stop stay cancelled, and BindData still runs.
        Dim drs() As DataRow = CommonHelper.GetMultiSelectedDataRow(grdCarZhuan)

        If (drs IsNot Nothing) Then
            If drs.Length = 0 Then
                Return
            End If
            For Each dr As DataRow In drs
                If dr("POD").ToString <> "" Then '该线路为二次转运
                    AlertControl1.Show(Me, "", dr("VIN").ToString & "," & dr("DEL").ToString & "：该线路存在二次转运，请先取消末端转运，再取消本次转运线路")
                    Exit For
                End If
                Dim PARENT_ID = dr("PARENT_ID").ToString
                Dim CAR_ID = dr("CAR_ID").ToString
                Dim TRANS_ID = dr("TRANS_ID").ToString
                Dim msg As String = BizHelper.CanDeleteTrans(TRANS_ID)
                If msg <> "" Then
                    AlertControl1.Show(Me, "", msg)
                    Exit For
                End If

                ' The order of steps is: clear POD on the parent car row, delete this transfer car
                ' row, then count the remaining cars on the dispatch. The dispatch itself is
                ' deleted only when that count reaches zero.
                UIProxy.ExeSql("UPDATE IFM_PRE_LIST SET POD= NULL WHERE CAR_ID = " & PARENT_ID)

                UIProxy.ExeSql("delete from ifm_pre_list where car_id= " & CAR_ID)
                Dim dCount = Val(UIProxy.GetSingleValBySQL("SELECT COUNT(*) FROM IFM_PRE_LIST WHERE TRANS_ID=" & TRANS_ID))
                If (dCount = 0) Then
                    UIProxy.ExeSql("DELETE IFM_JOB_TRANS WHERE TRANS_ID=" & TRANS_ID)
                End If

            Next
            BindData(Nothing)
        End If

    End Sub

    Public Function getGPSTrackPrivilege() As String
        ' Makes a synchronous GET with the group id and returns the raw response body unchanged.
        Dim strURL As String = CommonHelper.VendorUrl("https://www.gpstrack.example/tms/server/client/SendGPSTrack/GPSTrackAct.php?fun=getPrivilege&groupId=" & MyGroupID)
        Dim myUri As New Uri(strURL)
        Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.CreateDefault(myUri), System.Net.HttpWebRequest) '创建HttpWebRequest对象
        myWebRequest.Method = "GET"
        Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse) '创建HttpWebResponse对象
        Dim ReceiveStream As IO.Stream = myWebResponse.GetResponseStream()
        Dim sr As New IO.StreamReader(ReceiveStream) '读取请求资源返回的数据流
        Dim PrivilegeValue As String = sr.ReadToEnd() '这个就是资源返回的数据
        Return PrivilegeValue
    End Function

    Private Sub btnGPS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGPS.Click
        Dim drHead = ds.Tables("IFM_JOB_TRANS").Rows(0)
        If (drHead Is Nothing) Then
            Return
        End If
        Dim PlateNumber As String = drHead("BAIDU_GPS").ToString()

        'tms参数处理
        Dim MyTrans As String = "&tmsTransId=" & transID & "&groupId=" & MyGroupID & "&baiduGPSName=" & PlateNumber '字符串拼接

        Dim sBuf = System.Web.HttpUtility.UrlEncode(MyTrans) 'url编码，因为url不能出现中文
        sBuf = System.Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(sBuf)) 'Base64编码，避免url变形
        Dim strURL As String = CommonHelper.VendorUrl("https://www.gpstrack.example/tms/server/client/SendGPSTrack/GPSTrack.php?para=" & sBuf)
        System.Diagnostics.Process.Start(strURL)

    End Sub

    Private Sub CButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton7.Click
        refreshCharge()
    End Sub

    Private Sub refreshCharge()
        ' On first use ACC_CHARGE may not exist yet, hence the Contains check. The table is
        ' rebuilt from rows filtered by transID, with single quotes doubled, and the grid is
        ' rebound to the new table.
        If ds.Tables.Contains("ACC_CHARGE") Then
            ds.Tables.Remove("ACC_CHARGE")
        End If
        ds.Merge(UIProxy.GetDataSet("ACC_CHARGE", " and trans_id='" & Replace(transID, "'", "''") & "'"))
        grdCharge.DataSource = ds.Tables("ACC_CHARGE")
    End Sub

End Class
