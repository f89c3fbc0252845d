' Edits the form's one trip, Rows(0) of IFM_JOB_TRANS, with its cars in IFM_PRE_LIST and its route
' legs in IFM_TRANS_LINE, all held in the form's dataset ds. A driver change from the 报到 dialog,
' and every send, go straight to the database through UIProxy.ExeSql and then out through
' sendTrans, so they need a saved trip first. btnInit_Click lays the route out as labels in
' flpLine, and dragging reorders them. RefreshLine turns the labels into legs, and
' refreshTransLineStatus checks the legs against the cars. Car moves only change ds and wait for a
' save, while createZhuan adds follow-on cars, and possibly a transfer trip, and saves at once.
Imports TMS.GUI.LogixConnector
Imports TMS.Model
Imports TMS.GUI.Control
Imports TMS.Base
Imports System.Web.Script.Serialization
Imports Newtonsoft.Json
Imports System.Runtime.InteropServices
Imports QUANEREL.Common
Imports System.IO
Imports System.Net
Imports Newtonsoft.Json.Linq
Imports DevExpress.XtraEditors

Partial Public Class frmTransEdit
    Inherits TMS.GUI.Control.CBaseForm

    ''' <summary>
    ''' Puts the driver picked in frmSelectBaodao on the trip. A saved trip must have no pending
    ''' edits and must pass BizHelper.CanEditSupplier, because the new values are written by direct
    ''' SQL. A trip still in the Added state only changes in ds.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked_2(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Dim drCurrent As DataRow = ds.Tables("IFM_JOB_TRANS").Rows(0)
        If drCurrent Is Nothing Then
            Return
        End If
        ' A new (Added) trip skips both checks, and its values reach the database with the next
        ' save.
        If drCurrent.RowState <> DataRowState.Added Then
            If drCurrent.RowState = DataRowState.Modified Then
                AlertControl1.Show(Me, "", "数据有修改，请先保存")
                Return
            ElseIf drCurrent.RowState = DataRowState.Unchanged Then
                ' Any text CanEditSupplier returns is shown as the reason, and the driver stays as
                ' it is.
                Dim canSubmit As String = BizHelper.CanEditSupplier(drCurrent("TRANS_ID").ToString)
                If canSubmit <> "" Then
                    AlertControl1.Show(Me, "", canSubmit)
                    Return
                End If
            End If
        End If

        Dim dlg As New frmSelectBaodao()
        If dlg.ShowDialog = DialogResult.OK Then
            ' Looks up the picked app user in IFM_TRUCK_DRIVER. The outer join to s_truck still
            ' returns the driver row when the truck is missing from s_truck, with TRUCK_TYPE
            ' empty.
            Dim sqlWaixie As String = "select IFM_TRUCK_DRIVER.*,s_truck.truck_type " + _
                                      "from IFM_TRUCK_DRIVER ,s_truck " + _
                                      "where IFM_TRUCK_DRIVER.truck_no = s_truck.truck_no(+) and IFM_TRUCK_DRIVER.app_user_id='" + _
                                       Replace(dlg.drDriver("DRIVER_ID").ToString, "'", "''") + "'"
            Dim dtWaixie As DataTable = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", sqlWaixie).Tables(0)
            Dim dwSeq As String = ""
            Dim dcubage As String = ""
            ' With no matching row, TRUCK_SEQ and TRUCK_MODEL are set to empty strings below.
            If (dtWaixie.Rows.Count > 0) Then
                dwSeq = dtWaixie.Rows(0)("INTER_NO").ToString
                dcubage = dtWaixie.Rows(0)("TRUCK_TYPE").ToString()
            End If
            Dim driverId As String = ""
            ' driverId is the group-driver ID that matches the trip's current DRIVER and TRUCK_NO.
            ' It is read before those fields are overwritten and stays "" when the old pair is not
            ' a known app driver. The Integer ID converts to text, e.g. 12 becomes "12".
            Dim oldDriver As DataTable = getGroupDriver()
            If oldDriver.Select("NAME='" + Replace(drCurrent("DRIVER").ToString, "'", "''") + "' AND TRUCK_NO='" + Replace(drCurrent("TRUCK_NO").ToString, "'", "''") + "'").Length > 0 Then
                driverId = oldDriver.Select("NAME='" + Replace(drCurrent("DRIVER").ToString, "'", "''") + "' AND TRUCK_NO='" + Replace(drCurrent("TRUCK_NO").ToString, "'", "''") + "'")(0)("ID")
            End If

            drCurrent("DRIVER") = dlg.drDriver("DRIVER_NAME").ToString
            drCurrent("TRUCK_NO") = dlg.drDriver("TRUCK_NO").ToString
            drCurrent("TRUCK_SEQ") = dwSeq
            drCurrent("TRUCK_MODEL") = dcubage
            drCurrent("GROUP_NAME") = groupName
            drCurrent("APP_USER_ID") = dlg.drDriver("DRIVER_ID").ToString
            ' Clearing APP_WAIXIE_ID while GROUP_NAME is set to this company's groupName makes
            ' sendTrans skip the outside-carrier steps and update the mini program.
            drCurrent("APP_WAIXIE_ID") = DBNull.Value
            ' The same values are written to the saved row by SQL, with quotes doubled. The
            ' in-memory row is then accepted, so a later save does not write them again.
            Dim sql As String = "update ifm_job_trans set DRIVER='" + Replace(dlg.drDriver("DRIVER_NAME").ToString, "'", "''") + _
                                "',TRUCK_NO='" + Replace(dlg.drDriver("TRUCK_NO").ToString, "'", "''") + _
                                "',TRUCK_SEQ='" + Replace(dwSeq, "'", "''") + _
                                "',TRUCK_MODEL='" + Replace(dcubage, "'", "''") + _
                                "',GROUP_NAME='" + Replace(groupName, "'", "''") + _
                                "',APP_USER_ID='" + Replace(dlg.drDriver("DRIVER_ID").ToString, "'", "''") + "',APP_WAIXIE_ID=null" + _
                                " where trans_id='" + Replace(drCurrent("TRANS_ID").ToString, "'", "''") + "'"


            ' Runs after APP_USER_ID is set, so the driver editor becomes read-only.
            RefreshAppStatus()
            If drCurrent.RowState <> DataRowState.Added Then
                UIProxy.ExeSql(sql)
                ' Example: old driver "12" and new app user "15" move the 报到 from 12 to 15 for
                ' this trip. When the IDs are equal, nothing is moved.
                If drCurrent("APP_USER_ID").ToString() <> driverId Then
                    BizHelper.InOutBaodao(drCurrent("APP_USER_ID").ToString, driverId, drCurrent("TRANS_ID").ToString)
                End If
                ' Accepting first leaves the row unchanged when sendTrans reads it and writes its
                ' own flags.
                drCurrent.AcceptChanges()
                sendTrans(drCurrent)
            End If
        End If

    End Sub

    ' Below: the members the other pieces call and no piece had (ported from frmTransEditNew for the
    ' one trip this form holds, Rows(0) of IFM_JOB_TRANS), and the route, car and transfer links.
#Region "trip, driver, app"
    ''' <summary>The TRANS_ID of the trip, "" when there is none.</summary>
    Private Function getCurrentTransID() As String
        ' Guards every member below that reads Rows(0): "" means either no dataset or no trip row.
        If ds Is Nothing OrElse ds.Tables("IFM_JOB_TRANS").Rows.Count = 0 Then Return ""
        Return ds.Tables("IFM_JOB_TRANS").Rows(0)("TRANS_ID").ToString()
    End Function

    ''' <summary>A driver bound to the mini program (APP_USER_ID) is changed only through 选择承运人 or 查看报到.</summary>
    Public Sub RefreshAppStatus()
        If getCurrentTransID() = "" Then Return
        ' A trip bound to an app user keeps its driver fixed in the editor, and the truck stays
        ' editable in both cases.
        edtDriver.Properties.ReadOnly = ds.Tables("IFM_JOB_TRANS").Rows(0)("APP_USER_ID").ToString() <> ""
        edtTruck.Properties.ReadOnly = False
    End Sub

    ''' <summary>The company's app drivers (ID, NAME, TRUCK_NO) from the vendor web API.</summary>
    Private Function getGroupDriver() As DataTable
        ' GETs the driver list for MyGroupID. The group id is escaped into the query string, and
        ' the address is passed through CommonHelper.VendorUrl.
        Dim request As HttpWebRequest = WebRequest.CreateDefault(New Uri(CommonHelper.VendorUrl("https://tms.example/tms/server/client/api.php?fun=getGroupDriver&group_id=" & Uri.EscapeDataString(MyGroupID))))
        request.Method = "GET"
        Dim json As String
        ' Using disposes the response and the reader even when reading fails. A failed request
        ' throws out of this function to its caller.
        Using response As HttpWebResponse = request.GetResponse(), reader As New StreamReader(response.GetResponseStream())
            json = reader.ReadToEnd()
        End Using
        Dim jsonObject As JObject = JsonConvert.DeserializeObject(json)
        Dim dt As New DataTable
        dt.Columns.Add("ID", GetType(Integer))
        dt.Columns.Add("NAME")
        dt.Columns.Add("TRUCK_NO")
        ' Each driverList entry becomes one row. Val turns an ID such as "17" into 17, and text
        ' that does not start with digits into 0.
        For Each i As JObject In DirectCast(jsonObject.GetValue("driverList"), JArray)
            dt.Rows.Add(Val(i("ID").ToString()), i("NAME").ToString(), i("TRUCK_NO").ToString())
        Next
        Return dt
    End Function

    ''' <summary>Sends the trip to an outside carrier's platform (APP_WAIXIE_ID) or to the driver's mini program, as frmTransEditNew does.</summary>
    Private Sub sendTrans(ByVal r As DataRow)
        ' Step one applies to a trip for another company that has no outside carrier yet. It takes
        ' WAIXIE_ID from the carrier whose GROUP_NAME matches and writes it at once. With no
        ' match, the trip falls through to the mini-program send.
        If r("APP_WAIXIE_ID").ToString = "" AndAlso r("GROUP_NAME").ToString <> groupName Then
            '将未发送的信息发给外协
            Dim dt As DataTable = BizHelper.GetWaixieList(MyGroupID)
            If dt.Select("GROUP_NAME='" & r("GROUP_NAME").ToString.Replace("'", "''") & "'").Length > 0 Then
                Dim dr As DataRow = dt.Select("GROUP_NAME='" & r("GROUP_NAME").ToString.Replace("'", "''") & "'")(0)
                r("APP_WAIXIE_ID") = dr("WAIXIE_ID")
                UIProxy.ExeSql("UPDATE IFM_JOB_TRANS SET  APP_WAIXIE_ID=@p0 where trans_id =@p1", r("APP_WAIXIE_ID"), r("TRANS_ID"))
                r.AcceptChanges()
            End If
        End If
        ' Step two: a trip with an outside carrier is sent through SendWaixieOne, which reports
        ' success as "ok". On success the trip becomes 已发送 with B_WAIXIE set and B_APP cleared,
        ' and the method returns without a mini-program send.
        If r("APP_WAIXIE_ID").ToString <> "" Then
            Dim strErr As String = BizHelper.SendWaixieOne(r("TRANS_ID").ToString)
            If strErr = "ok" Then
                '外协不会同步小程序
                If UIProxy.ExeSql("UPDATE IFM_JOB_TRANS SET STATUS = '已发送',B_WAIXIE=1,B_APP = NULL  where trans_id =@p0", r("TRANS_ID")) Then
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
            Dim dtDriver As DataTable = getGroupDriver()
            Dim filter As String = "NAME='" & r("DRIVER").ToString.Replace("'", "''") & "' AND TRUCK_NO='" & r("TRUCK_NO").ToString.Replace("'", "''") & "'"
            If dtDriver.Select(filter).Length > 0 Then
                r("APP_USER_ID") = dtDriver.Select(filter)(0)("ID")
                r("B_APP") = 1
                r("B_WAIXIE") = DBNull.Value
                r.AcceptChanges()
                UIProxy.ExeSql("UPDATE IFM_JOB_TRANS SET B_APP =1,B_WAIXIE = NULL, APP_USER_ID = @p0 WHERE TRANS_ID =@p1", r("APP_USER_ID"), r("TRANS_ID"))
            End If
        End If
        ' Step three reads SendWeiXinOne's answer in three ways. "" with an app user means the
        ' mini program was updated. The trip's own TRANS_ID, or "" for another company's trip
        ' without an app user, counts as a send and sets the flags. Any other answer is error text
        ' shown as is.
        Dim sErr As String = BizHelper.SendWeiXinOne(r("TRANS_ID").ToString)
        If sErr = "" AndAlso r("APP_USER_ID").ToString <> "" Then
            AlertControl1.Show(Me, "", "已同步更新至微信小程序!")
        ElseIf sErr = r("TRANS_ID").ToString Or (sErr = "" AndAlso r("APP_USER_ID").ToString = "" AndAlso r("GROUP_NAME").ToString <> groupName) Then
            ' The first send also moves 未发送 to 已发送.
            Dim setStatus As String = If(r("STATUS").ToString = "未发送", "STATUS = '已发送',", "")
            If UIProxy.ExeSql("UPDATE IFM_JOB_TRANS SET " & setStatus & "B_APP=1,B_WAIXIE = NULL  where trans_id =@p0", r("TRANS_ID")) Then
                If setStatus <> "" Then r("STATUS") = "已发送"
                r("B_APP") = 1
                r("B_WAIXIE") = DBNull.Value
                r.AcceptChanges()
            End If
            AlertControl1.Show(Me, "", "已发送至微信小程序!")
        Else
            MessageBox.Show(sErr)
        End If
    End Sub

    '发送至小程序
    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        If getCurrentTransID() = "" Then Return
        Dim r As DataRow = ds.Tables("IFM_JOB_TRANS").Rows(0)
        ' Sending needs the trip saved and no pending edit anywhere in ds, because sendTrans
        ' writes to the database directly and accepts the row's changes.
        If r.RowState = DataRowState.Added OrElse ds.HasChanges() Then
            MessageBox.Show("请先保存")
            Return
        End If
        sendTrans(r)
    End Sub
#End Region

#Region "route"
    ''' <summary>Where a car leaves the trip: its transfer point POD, else its destination DEL.</summary>
    Private Shared Function CarDest(ByVal car As DataRow) As String
        ' Example: POD "A" and DEL "B" give "A", and an empty POD gives "B".
        Return If(car("POD").ToString() <> "", car("POD").ToString(), car("DEL").ToString())
    End Function

    Private Function TripCars() As DataRow()
        ' Selects the trip's cars by TRANS_ID, including cars hidden by the grid's RowFilter.
        ' Select leaves out rows marked deleted.
        Return ds.Tables("IFM_PRE_LIST").Select("TRANS_ID='" & getCurrentTransID() & "'")
    End Function

    ''' <summary>
    ''' Turns the stops in flpLine into the legs of IFM_TRANS_LINE (LINE_SEQ 1, 2 …, POL → DEL). A
    ''' leg between two loaded stops (no "空" tag) is 重 and carries the cars loaded at or before its
    ''' start that leave at or after its end; any other leg is 空 with no cars. A leg whose places
    ''' change takes its meters from s_meters.
    ''' </summary>
    Private Sub RefreshLine()
        Dim id As String = getCurrentTransID()
        If id = "" Then Return
        ' Stops are read in flpLine's current order, so after a drag the legs follow the new
        ' order. A stop with a Tag counts as empty.
        Dim stops As List(Of Control) = flpLine.Controls.Cast(Of Control)().ToList()
        Dim places As List(Of String) = stops.Select(Function(c) c.Text).ToList()
        Dim cars As DataRow() = TripCars()
        ' Existing legs are reused in LINE_SEQ order and overwritten position by position.
        Dim legs As DataRow() = ds.Tables("IFM_TRANS_LINE").Select("", "LINE_SEQ")
        For i As Integer = 0 To stops.Count - 2
            ' n stops give n-1 legs. A position past the existing legs gets a new row with a new
            ' INTER_ID, which is added to the table only once it is filled.
            Dim r As DataRow = If(i < legs.Length, legs(i), ds.Tables("IFM_TRANS_LINE").NewRow())
            If r.RowState = DataRowState.Detached Then
                r("INTER_ID") = UIProxy.GetPKID()
                r("TRANS_ID") = id
            End If
            ' Meters are fetched only for a new leg or a leg whose ends changed, so a reorder that
            ' keeps a leg's ends keeps its meters. A non-numeric answer leaves METERS null.
            If r.RowState = DataRowState.Detached OrElse r("POL").ToString() <> places(i) OrElse r("DEL").ToString() <> places(i + 1) Then
                r("POL") = places(i)
                r("DEL") = places(i + 1)
                Dim meters As String = GetMetersByDel(places(i), places(i + 1))
                r("METERS") = If(IsNumeric(meters), CObj(Val(meters)), DBNull.Value)
            End If
            Dim loaded As Boolean = stops(i).Tag Is Nothing AndAlso stops(i + 1).Tag Is Nothing
            Dim leg As Integer = i
            r("LINE_SEQ") = i + 1
            r("KZ") = If(loaded, "重", "空")
            ' A car counts on leg i when its POL is at a stop index ≤ i and its destination's last
            ' index is > i, or its destination is not on the route. Example with stops A, B, C: a
            ' car A→C counts on leg 0 (A–B) and on leg 1 (B–C), and a car B→C counts only on leg
            ' 1. A POL that is not a stop gives index -1, so that car counts from leg 0.
            r("CAR_NUM") = If(loaded, cars.Count(Function(c) places.IndexOf(c("POL").ToString()) <= leg AndAlso (places.LastIndexOf(CarDest(c)) < 0 OrElse places.LastIndexOf(CarDest(c)) > leg)), 0)
            If r.RowState = DataRowState.Detached Then ds.Tables("IFM_TRANS_LINE").Rows.Add(r)
        Next
        ' Legs past the new count are marked deleted. For example, 5 stops with 6 old legs deletes
        ' legs(4) and legs(5), and with no stops every leg goes.
        For j As Integer = Math.Max(stops.Count - 1, 0) To legs.Length - 1
            legs(j).Delete()
        Next
        refreshTransLineStatus()
        RefreshTabTitle()
    End Sub

    ''' <summary>lblLine says 轨迹已连接 when the route has legs, each starting where the one before ended, and every car's loading place and destination lie on it.</summary>
    Private Sub refreshTransLineStatus()
        ' Legs are checked in LINE_SEQ order, e.g. A→B followed by C→D breaks the chain at C. With
        ' no legs the label always shows 轨迹未连接.
        Dim legs As DataRow() = ds.Tables("IFM_TRANS_LINE").Select("", "LINE_SEQ")
        Dim places As New List(Of String)
        Dim ok As Boolean = legs.Length > 0
        For i As Integer = 0 To legs.Length - 1
            If i > 0 AndAlso legs(i)("POL").ToString() <> legs(i - 1)("DEL").ToString() Then ok = False
            places.Add(legs(i)("POL").ToString())
            places.Add(legs(i)("DEL").ToString())
        Next
        For Each c As DataRow In TripCars()
            ' An empty POL or destination on a car does not count against the route.
            If (c("POL").ToString() <> "" AndAlso Not places.Contains(c("POL").ToString())) OrElse (CarDest(c) <> "" AndAlso Not places.Contains(CarDest(c))) Then ok = False
        Next
        lblLine.Text = If(ok, "轨迹已连接", "轨迹未连接")
        lblLine.Appearance.BackColor = If(ok, Color.LimeGreen, Color.HotPink)
    End Sub

    ' A loaded stop is moved by dragging it onto flpLine (flpLine_DragDrop); MouseUp ends the press.
    Private Sub btn_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        ' down is set by a left press and cleared by the move that starts a drag or by the
        ' MouseUp, so one press starts at most one DoDragDrop.
        down = (e.Button = MouseButtons.Left)
    End Sub

    Private Sub btn_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)
        If down AndAlso e.Button = MouseButtons.Left AndAlso flpLine.AllowDrop Then
            down = False
            CType(sender, Control).DoDragDrop(sender, DragDropEffects.Move)
        End If
    End Sub

    ''' <summary>
    ''' The MouseUp handlers only clear down. btnInit_Click attaches DropOnEnd to the last stop and
    ''' DropOnStart to the others.
    ''' </summary>
    Private Sub DropOnStart(ByVal sender As Object, ByVal e As MouseEventArgs)
        down = False
    End Sub

    Private Sub DropOnEnd(ByVal sender As Object, ByVal e As MouseEventArgs)
        down = False
    End Sub

    Private Sub DropOffStart(ByVal sender As Object, ByVal e As MouseEventArgs)
        down = False
    End Sub

    '初始化轨迹: the loading places of the cars, then their destinations, as loaded stops
    Private Sub btnInit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInit.Click
        If getCurrentTransID() = "" Then Return
        Dim places As New List(Of String)
        ' Loading places come first in car order, then destinations, each place only once. For
        ' example, cars A→C and B→C give the stops A, B, C.
        For Each c As DataRow In TripCars()
            If c("POL").ToString() <> "" AndAlso Not places.Contains(c("POL").ToString()) Then places.Add(c("POL").ToString())
        Next
        For Each c As DataRow In TripCars()
            If CarDest(c) <> "" AndAlso Not places.Contains(CarDest(c)) Then places.Add(CarDest(c))
        Next
        ' Fewer than two distinct places cannot make a leg.
        If places.Count < 2 Then
            AlertControl1.Show(Me, "", "商品车的装车地或目的地未填写，无法初始化轨迹")
            Return
        End If
        ' Clearing drops any manual order and every 空 tag. The new labels have no Tag, so every
        ' leg comes out 重.
        flpLine.Controls.Clear()
        For i As Integer = 0 To places.Count - 1
            Dim lbl As New LabelControl()
            lbl.AllowDrop = True
            lbl.Appearance.BackColor = Color.FromArgb(224, 224, 224)
            lbl.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            lbl.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
            lbl.AutoSizeMode = LabelAutoSizeMode.None
            lbl.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
            lbl.Margin = New System.Windows.Forms.Padding(5, 10, 15, 3)
            lbl.Size = New System.Drawing.Size(90, 60)
            lbl.Cursor = Cursors.SizeAll
            lbl.Text = places(i)
            flpLine.Controls.Add(lbl)
            AddHandler lbl.MouseDown, AddressOf btn_MouseDown
            AddHandler lbl.MouseMove, AddressOf btn_MouseMove
            If i = places.Count - 1 Then
                AddHandler lbl.MouseUp, AddressOf DropOnEnd
            Else
                AddHandler lbl.MouseUp, AddressOf DropOnStart
            End If
        Next
        ' RefreshLine then rebuilds IFM_TRANS_LINE from these labels.
        RefreshLine()
    End Sub
#End Region

#Region "cars"
    ''' <summary>The selected cars of grdCar; Nothing (after a message) when none is selected or one is settled.</summary>
    Private Function SelectedCars() As DataRow()
        ' A car with AP_ID or TAX_ID counts as settled. One such car stops the whole action before
        ' any row is changed.
        Dim rows() As DataRow = CommonHelper.GetMultiSelectedDataRow(grdCar)
        If rows Is Nothing OrElse rows.Length = 0 Then
            AlertControl1.Show(Me, "", "请先选择商品车")
            Return Nothing
        End If
        For Each r As DataRow In rows
            If r("AP_ID").ToString() <> "" OrElse r("TAX_ID").ToString() <> "" Then
                AlertControl1.Show(Me, "", "车架号[" & r("VIN").ToString() & "]已结算，不能移出")
                Return Nothing
            End If
        Next
        Return rows
    End Function

    '移到待运池
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim rows() As DataRow = SelectedCars()
        If rows Is Nothing Then Return
        For Each r As DataRow In rows
            ' Clearing TRANS_ID puts the car back in the pool. The RowFilter hides it from the
            ' grid at once, and the change is written with the next save.
            r("PEIBAN_ID") = DBNull.Value
            r("TRANS_ID") = DBNull.Value
        Next
        ds.Tables("IFM_PRE_LIST").DefaultView.RowFilter = "TRANS_ID IS NOT NULL"
        RefreshTabTitle()
    End Sub

    '删除所选明细: a car without a pre-order is deleted, the others go back to the pool
    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        Dim rows() As DataRow = SelectedCars()
        If rows Is Nothing Then Return
        For Each r As DataRow In rows
            ' A car with no PRE_ID, such as one made by AddBlankCars, is deleted. A car from a
            ' pre-order keeps its PEIBAN_ID, unlike under 移到待运池.
            If r("PRE_ID").ToString() = "" Then
                r.Delete()
            Else
                r("TRANS_ID") = DBNull.Value
            End If
        Next
        ds.Tables("IFM_PRE_LIST").DefaultView.RowFilter = "TRANS_ID IS NOT NULL"
        RefreshTabTitle()
    End Sub

    '从待运池检索
    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        Dim id As String = getCurrentTransID()
        If id = "" Then Return
        Dim f As New frmSelectCarForTrans
        If f.ShowDialog() <> Windows.Forms.DialogResult.OK OrElse f.SelRows Is Nothing Then Return
        For Each row As DataRow In f.SelRows
            ' As BindData's addRows: only a car still in the pool is claimed (CAR_ID is a number).
            Dim dt As DataTable = UIProxy.GetDataSet("IFM_PRE_LIST", " AND TRANS_ID IS NULL AND CAR_ID = @p0", CLng(row("CAR_ID"))).Tables(0)
            If dt.Rows.Count > 0 Then
                dt.Rows(0)("TRANS_ID") = id
                ds.Tables("IFM_PRE_LIST").Merge(dt)
            Else
                AlertControl1.Show(Me, "", row("VIN").ToString & "已被配板或者找不到车架号，无法加入!")
            End If
        Next
        RefreshTabTitle()
    End Sub

    '创建1台
    Private Sub lblNewZi_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblNewZi.LinkClicked
        AddBlankCars(1)
    End Sub

    '批量新建
    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Dim f As New frmValue
        f.Text = "输入新建台数"
        ' Val reads the typed count. Text that is not a number gives 0, and a count of 0 or less
        ' adds no car.
        If f.ShowDialog() = Windows.Forms.DialogResult.OK Then AddBlankCars(CInt(Val(f.edtValue.Text)))
    End Sub

    ''' <summary>Adds n blank cars to the trip, as 创建7台 does.</summary>
    Private Sub AddBlankCars(ByVal n As Integer)
        Dim id As String = getCurrentTransID()
        If id = "" Then Return
        For i As Integer = 1 To n
            Dim r As DataRow = ds.Tables("IFM_PRE_LIST").NewRow()
            r("CAR_ID") = UIProxy.GetPKID()
            ' VIN_ID reuses the new CAR_ID key.
            r("VIN_ID") = r("CAR_ID")
            r("TRANS_ID") = id
            r("MANUAL_CREATE_DATE") = UIProxy.GetAppServerDateTime()
            r("B_CONFIRM") = -1
            r("ORDER_DATE") = Date.Today
            r("CREATE_BY") = UserInfo.userName
            r("TRANS_BY") = UserInfo.userName
            r("TRANS_BY_DATE") = UIProxy.GetAppServerDateTime()
            ds.Tables("IFM_PRE_LIST").Rows.Add(r)
        Next
        RefreshTabTitle()
    End Sub
#End Region

#Region "transfer"
    '整板转运
    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        createZhuan()
    End Sub

    '选车转运
    Private Sub LinkLabel16_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        Dim rows() As DataRow = CommonHelper.GetMultiSelectedDataRow(grdCar)
        If rows Is Nothing OrElse rows.Length = 0 Then
            AlertControl1.Show(Me, "", "请先选择需要转运的商品车")
            Return
        End If
        ' With rows, only the selected cars are transferred. 整板转运 passes none, which takes every
        ' car of the trip.
        createZhuan(rows)
    End Sub

    ''' <summary>
    ''' Transfers the trip's cars (or selRows) at the point frmChaiAll gives (POD): each gets a
    ''' follow-on car row from that point to its destination (PARENT_ID = the car), on a new
    ''' transfer trip (PARENT_ID = this trip), or with b_add into the pool. As frmTransEditNew,
    ''' for the saved trip of this form; the result is saved at once.
    ''' </summary>
    Public Function createZhuan(Optional ByVal selRows() As DataRow = Nothing) As Boolean
        If getCurrentTransID() = "" Then Return False
        Dim r As DataRow = ds.Tables("IFM_JOB_TRANS").Rows(0)
        ' A transfer needs a saved trip with no pending edits, because the method ends in
        ' SaveData, which would save any such edits along with it.
        If r.RowState = DataRowState.Added OrElse ds.HasChanges() Then
            MessageBox.Show("请先保存")
            Return False
        End If
        Dim f As New frmChaiAll
        If f.ShowDialog <> Windows.Forms.DialogResult.OK Then Return False
        Dim rowTrans As DataRow = Nothing
        ' Unless b_add is set, a new 转运 trip is made as a child of this trip through PARENT_ID.
        ' With b_add no trip is made, and the new cars get no TRANS_ID, so they land in the pool.
        If Not f.b_add Then
            '添加一个本部订单
            rowTrans = ds.Tables("IFM_JOB_TRANS").NewRow
            rowTrans("TRANS_ID") = UIProxy.GetPKID()
            rowTrans("CREATE_DATE") = UIProxy.GetAppServerDateTime()
            ' TRANS_DATE is the chosen day at 12:00 unless a time is entered. For example, day 5
            ' with time 08:30 gives 08:30 on day 5.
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
            rowTrans("PARENT_ID") = r("TRANS_ID")
            rowTrans("TRANS_NO") = UIProxy.GetNo(NumberType.调度编号, Convert.ToDateTime(rowTrans("TRANS_DATE").ToString).ToString("yyyyMMdd") & "'")
            ' An empty app user or an empty truck sequence becomes null, and APP_WAIXIE_ID is set
            ' only when the dialog gives one.
            rowTrans("APP_USER_ID") = IIf(f.APP_USER_ID = "", DBNull.Value, f.APP_USER_ID)
            If f.APP_WAIXIE_ID <> "" Then rowTrans("APP_WAIXIE_ID") = f.APP_WAIXIE_ID
            ds.Tables("IFM_JOB_TRANS").Rows.Add(rowTrans)
        End If
        Dim strPod As String = f.edtPod.Text.Trim
        ' Each car is cut at strPod. The original's POD becomes the transfer point, so CarDest now
        ' ends the car there. A new row carries the car from strPod to the old DEL, with PARENT_ID
        ' set to the original.
        For Each rowOld As DataRow In If(selRows, ds.Tables("IFM_PRE_LIST").Select("TRANS_ID='" & r("TRANS_ID").ToString & "'"))
            rowOld("POD") = strPod
            Dim row As DataRow = ds.Tables("IFM_PRE_LIST").NewRow
            row("CAR_ID") = UIProxy.GetPKID()
            row("CUSTOMER") = groupName '客户
            row("POL") = strPod '始发港
            row("FROM_CITY") = f.edtPodCIty.Text.Trim
            row("DEL") = rowOld("DEL")
            row("TO_CITY") = rowOld("TO_CITY")
            ' UNIT_RATE_AP is null when the amount is empty or 0.
            row("UNIT_RATE_AP") = IIf(Val(f.edtAmount.Text) <> 0, Val(f.edtAmount.Text), DBNull.Value)
            row("VIN") = rowOld("VIN")
            row("MANUAL_CREATE_DATE") = UIProxy.GetAppServerDateTime()
            row("CREATE_BY") = UserInfo.userName
            row("CAR_MODEL") = rowOld("CAR_MODEL")
            row("WORK_NO") = rowOld("WORK_NO")
            row("BRAND") = rowOld("BRAND")
            row("PARENT_ID") = rowOld("CAR_ID")
            row("VIN_ID") = rowOld("VIN_ID")
            If rowTrans IsNot Nothing Then row("TRANS_ID") = rowTrans("TRANS_ID")
            ' A pool car records the person entered in the dialog in TRANS_BY, and a car on the
            ' new trip records the current user.
            row("TRANS_BY") = If(rowTrans Is Nothing, f.edtZrr.Text, UserInfo.userName)
            row("TRANS_BY_DATE") = UIProxy.GetAppServerDateTime()
            row("ORDER_DATE") = IIf(f.edtOrderDate.EditValue Is Nothing, DBNull.Value, f.edtOrderDate.EditValue)
            ds.Tables("IFM_PRE_LIST").Rows.Add(row)
        Next
        If rowTrans Is Nothing Then AlertControl1.Show(Me, "", "已生成转运订单给待运池")
        ' SaveData writes the new trip, the new cars and the changed POD values together.
        SaveData()
        Return True
    End Function
#End Region
End Class
