' Saving, printing, status display and bulk sending for the transport-plan editor, built around
' the shared DataSet ds with its IFM_JOB_TRANS plan table and IFM_PRE_LIST vehicle table. Saving
' runs in a fixed order: validate every plan and vehicle row, assign missing plan numbers and
' rebuild each plan's DEL summary, write ds and then dsDel, then sync driver changes to the web
' driver list before accepting changes. The driver sync depends on each row's RowState and
' Original values, so it has to run before ds.AcceptChanges. TimeToUnix and getDate12 are
' standalone date helpers.
Imports TMS.GUI.Control
Imports QUANEREL.Common
Imports TMS.GUI.LogixConnector
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls
Imports System.Net
Imports System.IO
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Web.Script.Serialization

Partial Public Class frmTransEditNew
    Inherits CBaseForm

    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        ' Deleted rows are skipped because reading Item on a deleted DataRow throws. A plan may
        ' leave either TRUCK_NO or GROUP_NAME blank, but not both.
        For Each r As DataRow In ds.Tables("IFM_JOB_TRANS").Rows
            If r.RowState <> DataRowState.Deleted Then
                If r.Item("TRANS_DATE").ToString() = "" Then
                    MessageBox.Show("发现有运输日期为空的计划单，不能保存")
                    Return
                End If

                If r.Item("TRUCK_NO").ToString() = "" AndAlso r.Item("GROUP_NAME").ToString() = "" Then
                    MessageBox.Show("发现有承运单位或者车牌号未填写，不能保存")
                    Return
                End If
            End If
        Next
        ' ds1 is filled only when the config value is "ON". Otherwise it stays an empty DataSet,
        ' and it is read only inside the matching "ON" branches below.
        Dim valueMust As String = CommonHelper.GetGmConfig(GmConfig.YewuNumMust)
        Dim ds1 As New DataSet
        If valueMust = "ON" Then
            ds1 = UIProxy.GetDataSet("s_accounts", " and vehicle=1 ")

        End If
        Dim isGroup As Boolean = False
        For Each r As DataRow In ds.Tables("IFM_JOB_TRANS").Rows
            ' isGroup is reset for each row, so one plan's carrier match never carries over to the
            ' next plan.
            isGroup = False
            ' For a modified plan, both the original and the edited TRANS_DATE must be on or after
            ' lastDate. A plan can't be moved out of the locked period, and it can't be moved into
            ' it.
            If r.RowState = DataRowState.Modified Then
                Dim orderDate1 As DateTime = Convert.ToDateTime(r.Item("TRANS_DATE", DataRowVersion.Original))
                Dim orderDate2 As DateTime = Convert.ToDateTime(r.Item("TRANS_DATE"))
                If orderDate1 < lastDate Then
                    MessageBox.Show("派车单 " & r.Item("TRANS_NO").ToString() & " 发运日期(" & orderDate1.ToString("yyyy/MM/dd") & ")在业务锁定期(" & lastDate & ")前，不可保存")
                    Return
                End If
                If orderDate2 < lastDate Then
                    MessageBox.Show("派车单 " & r.Item("TRANS_NO").ToString() & " 发运日期(" & orderDate2.ToString("yyyy/MM/dd") & ")在业务锁定期(" & lastDate & ")前，不可保存")
                    Return
                End If
                If valueMust = "ON" Then
                    ' The carrier counts as known if GROUP_NAME equals the short name of any
                    ' vehicle account, or equals the form's groupName.
                    For Each account As DataRow In ds1.Tables(0).Rows
                        If r.Item("GROUP_NAME").ToString() = account.Item("ACCOUNTS_SNAME").ToString() Then
                            isGroup = True
                            Exit For
                        End If
                    Next
                    If r.Item("GROUP_NAME").ToString() = groupName Then
                        isGroup = True
                    End If
                    If isGroup = False Then
                        MessageBox.Show("派车单 " & r.Item("TRANS_NO").ToString() & " 承运人'" & r.Item("GROUP_NAME").ToString() & "'不存在，不可保存")
                        Return
                    End If
                End If
            End If
            If r.RowState = DataRowState.Added Then
                Dim orderDate As DateTime = Convert.ToDateTime(r.Item("TRANS_DATE"))
                If orderDate < lastDate Then
                    MessageBox.Show("新建派车单发运日期为(" & orderDate.ToString("yyyy/MM/dd") & ")在业务锁定期(" & lastDate & ")前，不可保存")
                    Return
                End If
                If valueMust = "ON" Then
                    For Each account As DataRow In ds1.Tables(0).Rows
                        If r.Item("GROUP_NAME").ToString() = account.Item("ACCOUNTS_SNAME").ToString() Then
                            isGroup = True
                            Exit For
                        End If
                    Next
                    If r.Item("GROUP_NAME").ToString() = groupName Then
                        isGroup = True
                    End If
                    If isGroup = False Then
                        MessageBox.Show("新建派车单承运人'" & r.Item("GROUP_NAME").ToString() & "'不存在，不可保存")
                        Return
                    End If
                End If
            End If
        Next
        ' The same lock rule applies to each vehicle's ORDER_DATE. Here an empty current date
        ' skips the row, and an empty original date skips only the original-date check.
        For Each r As DataRow In ds.Tables("IFM_PRE_LIST").Rows
            If r.RowState = DataRowState.Modified Then
                If r.Item("ORDER_DATE").ToString() = "" Then
                    Continue For
                End If
                Dim orderDate2 As DateTime = Convert.ToDateTime(r.Item("ORDER_DATE"))


                If r.Item("ORDER_DATE", DataRowVersion.Original).ToString() <> "" Then
                    Dim orderDate1 As DateTime = Convert.ToDateTime(r.Item("ORDER_DATE", DataRowVersion.Original))

                    If orderDate1 < lastDate Then
                        MessageBox.Show("车架号 " & r.Item("VIN").ToString() & " 系统客户下单日(" & orderDate1.ToString("yyyy/MM/dd") & ")在业务锁定期(" & lastDate & ")前，不可保存")
                        Return
                    End If
                End If
                If orderDate2 < lastDate Then
                    MessageBox.Show("车架号 " & r.Item("VIN").ToString() & " 客户下单日(" & orderDate2.ToString("yyyy/MM/dd") & ")在业务锁定期(" & lastDate & ")前，不可保存")
                    Return
                End If

            End If
            If r.RowState = DataRowState.Added Then
                If r.Item("ORDER_DATE").ToString() = "" Then
                    Continue For
                End If
                Dim orderDate2 As DateTime = Convert.ToDateTime(r.Item("ORDER_DATE"))


                If orderDate2 < lastDate Then
                    MessageBox.Show("车架号 " & r.Item("VIN").ToString() & " 客户下单日为(" & orderDate2.ToString("yyyy/MM/dd") & ")在业务锁定期(" & lastDate & ")前，不可保存")
                    Return
                End If


            End If
        Next
        For Each r As DataRow In ds.Tables("IFM_JOB_TRANS").Rows
            ' A plan that 合并 merged away is deleted: it gets no number and no DEL.
            If r.RowState = DataRowState.Deleted Then Continue For
            If r.RowState <> DataRowState.Deleted AndAlso r.Item("TRANS_NO").ToString() = "" Then
                Dim JobNo As String = ""
                ' A new number is built as an eight-digit yyyyMMdd TRANS_DATE, an apostrophe, then
                ' a suffix. The suffix is the driver list's JOB_NO when a driver's INTER_NO equals
                ' TRUCK_SEQ. Otherwise it is the ChineseHelper.GetChineseSpell result for
                ' TRUCK_SEQ.
                If dtDriverList.Select("INTER_NO='" & r.Item("TRUCK_SEQ").ToString() & "'").Length > 0 Then
                    JobNo = UIProxy.GetNo(NumberType.JobNo, Convert.ToDateTime(r.Item("TRANS_DATE").ToString()).ToString("yyyyMMdd") & "'" & dtDriverList.Select("INTER_NO='" & r.Item("TRUCK_SEQ").ToString() & "'")(0).Item("JOB_NO").ToString())
                Else
                    JobNo = UIProxy.GetNo(NumberType.JobNo, Convert.ToDateTime(r.Item("TRANS_DATE").ToString()).ToString("yyyyMMdd") & "'" & ChineseHelper.GetChineseSpell(r.Item("TRUCK_SEQ").ToString()))

                End If
                r.Item("TRANS_NO") = JobNo
            End If
            ' DEL is rebuilt from the plan's vehicle rows, taking POD or, if POD is blank, DEL,
            ' with duplicates dropped. For example, rows with POD "A", POD "" and DEL "B", and POD
            ' "A" give ",A,B", which becomes "A,B". With no values, DEL becomes "".
            Dim aList As New ArrayList
            Dim res As String = ""
            For Each r3 As DataRow In ds.Tables("IFM_PRE_LIST").Select("TRANS_ID='" & r.Item("TRANS_ID").ToString() & "'")
                If r3.Item("POD").ToString() <> "" Then
                    If aList.Contains(r3.Item("POD").ToString()) = False Then

                        aList.Add(r3.Item("POD").ToString())
                        res = res & "," & r3.Item("POD").ToString()
                    End If
                Else
                    If r3.Item("DEL").ToString() <> "" Then
                        If aList.Contains(r3.Item("DEL").ToString()) = False Then
                            aList.Add(r3.Item("DEL").ToString())
                            res = res & "," & r3.Item("DEL").ToString()
                        End If
                    End If
                End If
            Next
            If res.Length > 0 Then
                res = res.Remove(0, 1)
            End If
            r.Item("DEL") = res
        Next

        LogHelper.SaveChargeLog(ds, "派车单")
        ' dsDel is written only after ds succeeds. If dsDel fails, a message asks the user to save
        ' again, but the main save still counts as done.
        If UIProxy.UpdateDataSet(ds) Then
            If dsDel IsNot Nothing Then
                If UIProxy.UpdateDataSet(dsDel) Then
                    dsDel.AcceptChanges()
                Else
                    MessageBox.Show("删除的数据保存失败，请重新保存。")
                End If

            End If
            Try
                ' The web driver list is fetched once per save. A request or parse failure lands
                ' in the outer Catch, and by then the data is already saved.
                Dim dt As DataTable = getGroupDriver()
                For Each r As DataRow In ds.Tables("IFM_JOB_TRANS").Rows
                    Dim oldID As String = ""
                    Dim newID As String = ""
                    Try
                        ' Single quotes are doubled so names containing an apostrophe stay valid
                        ' inside the DataTable.Select filter. On an Added row, Original does not
                        ' exist and reading it throws, so this Catch leaves oldID as "".
                        If dt.Select("NAME='" & r.Item("DRIVER", DataRowVersion.Original).ToString().Replace("'", "''") & "' AND TRUCK_NO='" & r.Item("TRUCK_NO", DataRowVersion.Original).ToString().Replace("'", "''") & "'").Length > 0 Then
                            oldID = dt.Select("NAME='" & r.Item("DRIVER", DataRowVersion.Original).ToString().Replace("'", "''") & "' AND TRUCK_NO='" & r.Item("TRUCK_NO", DataRowVersion.Original).ToString().Replace("'", "''") & "'")(0).Item("ID")
                        End If
                    Catch ex As Exception

                    End Try
                    Try
                        If dt.Select("NAME='" & r.Item("DRIVER").ToString().Replace("'", "''") & "' AND TRUCK_NO='" & r.Item("TRUCK_NO").ToString().Replace("'", "''") & "'").Length > 0 Then
                            newID = dt.Select("NAME='" & r.Item("DRIVER").ToString().Replace("'", "''") & "' AND TRUCK_NO='" & r.Item("TRUCK_NO").ToString().Replace("'", "''") & "'")(0).Item("ID")
                        End If
                    Catch ex As Exception

                    End Try
                    ' ID is stored into String variables, so the comparison is between text such
                    ' as "12" and "15". A Modified row whose driver-and-truck pair maps to the
                    ' same ID, or to no ID before and after, is not synced.
                    If r.RowState = DataRowState.Added OrElse (r.RowState = DataRowState.Modified AndAlso oldID <> newID) Then

                        BizHelper.InOutBaodao(newID, oldID, r.Item("TRANS_ID").ToString())
                    End If

                Next
            Catch ex As Exception
                MessageBox.Show("司机信息同步失败，请稍后重试。")
            End Try
            AlertControl1.Show(Me, "", "保存成功")
            ' AcceptChanges runs last because it resets RowState and Original values, which the
            ' sync loop above reads.
            ds.AcceptChanges()
        Else
            MessageBox.Show("保存失败，请检查下字段长度和网路情况。")
        End If

    End Sub

    ''' <summary>
    ''' Returns today's date at 12:00:00 local time.
    ''' </summary>
    Public Function getDate12() As Date
        Dim DateTime0 As DateTime = DateTime.Now
        Dim DateTime1 = New DateTime(DateTime0.Year, DateTime.Now.Month, DateTime.Now.Day, 12, 0, 0)

        Return DateTime1
    End Function

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim r As DataRow = CommonHelper.GetSelectDataRow(Me.grdTrans)
        If r Is Nothing Then
            Return
        End If
        ' The report selector opens as a modal dialog, with the plan source name and the selected
        ' plan's TRANS_ID.
        Dim f As New frmReportSelect
        f.SourceName = "派车单"
        f.rowID = r.Item("TRANS_ID").ToString()
        f.ShowDialog()
    End Sub

    Private Sub grvTrans_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles grvTrans.FocusedRowChanged
        ' The focused handle is converted to a data-source index because grid sorting and
        ' filtering make visual handles differ from DataTable positions.
        iRow = grvTrans.GetDataSourceRowIndex(grvTrans.FocusedRowHandle)
        BindData(iRow)
    End Sub

    ''' <summary>
    ''' Returns "" when no plan row is selected.
    ''' </summary>
    Private Function getCurrentTransID() As String
        Dim r As DataRow = CommonHelper.GetSelectDataRow(Me.grdTrans)
        If r Is Nothing Then
            Return ""
        End If
        Return r.Item("TRANS_ID").ToString()
    End Function

    Public Sub RefreshAppStatus()
        Dim r As DataRow = CommonHelper.GetSelectDataRow(Me.grdTrans)
        If r Is Nothing Then
            Return
        End If
        ' APP_USER_ID takes precedence over APP_WAIXIE_ID. The driver field is locked only in that
        ' first case. The truck field stays editable in all three branches.
        If r.Item("APP_USER_ID").ToString() <> "" Then
            Me.lblApp.Visible = True
            Me.lblApp.BackColor = Drawing.Color.LimeGreen
            Me.lblApp.ForeColor = Drawing.Color.White
            Me.lblApp.Text = "司机已绑定小程序"
            Me.edtDriver.Properties.ReadOnly = True
            Me.edtTruck.Properties.ReadOnly = False
        ElseIf r.Item("APP_WAIXIE_ID").ToString() <> "" Then
            Me.lblApp.Visible = True
            Me.lblApp.BackColor = Drawing.Color.DeepPink
            Me.lblApp.ForeColor = Drawing.Color.White
            Me.lblApp.Text = "供应商已注册外协平台"
            Me.edtDriver.Properties.ReadOnly = False
            Me.edtTruck.Properties.ReadOnly = False
        Else

            Me.lblApp.Visible = False
            Me.edtDriver.Properties.ReadOnly = False
            Me.edtTruck.Properties.ReadOnly = False
        End If
    End Sub

    Private Function getGroupDriver() As DataTable
        ' MyGroupID is appended to the query string as is. The response is expected to carry a
        ' driverList array.
        Dim uri As New Uri(VendorUrl("https://tms.example/tms/server/client/api.php?fun=getGroupDriver&group_id=" & MyGroupID))

        Dim request As HttpWebRequest = WebRequest.CreateDefault(uri)
        request.Method = "GET"
        Dim json As String
        Using response As HttpWebResponse = request.GetResponse()
            Using stream As Stream = response.GetResponseStream()
                Using readstream As New StreamReader(stream)
                    json = readstream.ReadToEnd()
                End Using
            End Using
        End Using
        Dim jsonObject As JObject = JsonConvert.DeserializeObject(json)
        Dim dataObject As JArray = DirectCast(jsonObject.GetValue("driverList"), JArray)
        Dim dt As New DataTable
        dt.Columns.Add("ID", GetType(Integer))
        dt.Columns.Add("NAME")
        dt.Columns.Add("TRUCK_NO")
        ' Each entry becomes an ID, NAME and TRUCK_NO row. Val turns a non-numeric ID into 0
        ' instead of throwing.
        For Each i As JObject In dataObject

            Dim dr As DataRow = dt.NewRow()
            dr.Item("ID") = Val(i("ID").ToString())
            dr.Item("NAME") = i("NAME").ToString()
            dr.Item("TRUCK_NO") = i("TRUCK_NO").ToString()
            dt.Rows.Add(dr)
        Next
        Return dt
    End Function

    Private Sub CButton3_Click(sender As Object, e As EventArgs) Handles btnSendAll.Click
        ' Sending is refused while any plan is newly added and unsaved. This check looks only at
        ' Added rows, not at modified ones.
        For Each row As DataRow In ds.Tables("IFM_JOB_TRANS").Rows
            If row.RowState = DataRowState.Added Then
                Me.AlertControl1.Show(Me, "", "有未保存数据，请先保存!")

                Return
            End If
        Next
        For Each row As DataRow In ds.Tables("IFM_JOB_TRANS").Rows
            Me.sendTrans(row)
        Next
    End Sub

    Private Sub grvTrans_RowStyle(sender As Object, e As RowStyleEventArgs) Handles grvTrans.RowStyle
        ' Negative handles do not map to a DataTable row, so those rows keep their default
        ' appearance.
        If e.RowHandle < 0 Then
            Return
        End If
        If grvTrans.GetDataRow(e.RowHandle) Is Nothing Then
            Return
        End If
        Dim row As DataRow = grvTrans.GetDataRow(e.RowHandle)

        ' Any STATUS other than the unsent value, including an empty one, is painted gold.
        If row.Item("STATUS").ToString() <> "未发送" Then
            e.Appearance.BackColor = Color.Gold
        Else
            e.Appearance.BackColor = Color.White
        End If
    End Sub
    Public Function TimeToUnix(ByVal dteDate As DateTime) As String
        ' When the date falls in daylight saving time, one hour is subtracted before counting.
        If dteDate.IsDaylightSavingTime() Then
            dteDate = DateAdd(Microsoft.VisualBasic.DateInterval.Hour, -1, dteDate)
        End If
        ' Counts whole seconds from the fixed date built from that tick count up to dteDate. The
        ' Long result is converted to String on assignment.
        Dim unixTime As String = DateDiff(Microsoft.VisualBasic.DateInterval.Second, New Date(621355968000000000), dteDate)
        Return unixTime
    End Function
End Class
