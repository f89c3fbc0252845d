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


    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.Close()

    End Sub

    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ds Is Nothing Then Return
        If ds.HasChanges Then
            ds.Tables(0).Rows(0)("UPDATE_BY") = UserInfo.userName
            ds.Tables(0).Rows(0)("UPDATE_DATE") = UIProxy.GetAppServerDateTime

            ' Changes are accepted only after a successful update, so a failed save leaves them
            ' pending and can be retried.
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

        ' Only rows that have a truck and an ORDER_TYPE of null or 0 are listed, in SEQ_NO order.
        ds = UIProxy.GetDataSet("IFM_TRUCK_DRIVER", " AND (ORDER_TYPE IS NULL OR ORDER_TYPE = 0) and truck_no is not null ORDER BY SEQ_NO")
        ds.Tables(0).Columns.Add("ADDRESS")
        ds.Tables(0).Columns.Add("PROVINCE")
        ds.Tables(0).Columns.Add("CITY")
        ds.Tables(0).Columns.Add("SEL")
        For Each r As DataRow In ds.Tables(0).Rows
            r("SEL") = "选择"
        Next
        ' The added ADDRESS, PROVINCE, CITY and SEL columns are display-only. Accepting here keeps
        ' the "选择" values from looking like edits to the save.
        ds.AcceptChanges()
        grdData.DataSource = ds.Tables(0)
        ' The GPS lookup runs on the worker. The refresh link stays disabled and the GPS label
        ' visible until BindTruck undoes both. The Catch undoes them only if the start itself
        ' fails.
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
        Panel1.Enabled = chkPin.Checked
        edtCarNum.Enabled = chkZheng.Checked
        edtPol.Enabled = chkZheng.Checked
        edtBrand.Enabled = chkZheng.Checked
    End Sub


    Private Sub chkNow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkToday.CheckedChanged, chkYesterday.CheckedChanged, chkTomorrow.CheckedChanged
        ' Every day checkbox recomputes this, so the date editor is writable only while chkDate is
        ' checked.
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
            Dim uri As New Uri("https://gps.example/tms/server/app/gps.php?fun=getGroupCar2&gid=" & gmid)
            Dim req As HttpWebRequest = CType(WebRequest.CreateDefault(uri), HttpWebRequest)
            req.Method = "POST"
            Dim hwrs As HttpWebResponse = CType(req.GetResponse(), HttpWebResponse)
            Dim strm As Stream = hwrs.GetResponseStream()
            Dim read As StreamReader = New StreamReader(strm)
            Dim hstring As String = read.ReadToEnd()
            Dim json As New Web.Script.Serialization.JavaScriptSerializer
            ' This local ds hides the form's DataSet, which is why the loop below writes through
            ' Me.ds.
            Dim ds As Dictionary(Of String, Object) = json.DeserializeObject(hstring)

            strm.Close()

            ' Any code other than "1" leaves the rows without a position.
            If ds("code").ToString.ToUpper = "1" Then
                Dim data = CType(ds("data"), Object())
                If data.Length < 1 Then Return

                For Each d In data
                    If Me.ds.Tables(0).Select("TRUCK_NO='" & d("carno").ToString & "'").Length > 0 Then
                        Dim r As DataRow = Me.ds.Tables(0).Select("TRUCK_NO='" & d("carno").ToString & "'")(0)
                        ' For address "A" and speed 60 this shows "当前位置：A（车速：60）". Only trucks
                        ' already in the grid are updated, and the first row with that number
                        ' wins.
                        r("ADDRESS") = "当前位置：" & d("address").ToString & "（车速：" & d("speed").ToString & "）"
                        r("PROVINCE") = d("province").ToString
                        r("CITY") = d("city").ToString
                    End If
                Next

                ' Committing keeps the filled display columns from counting as pending edits, so
                ' the save's HasChanges check stays false after a refresh.
                Me.ds.AcceptChanges()
            End If
        Catch ex As Exception

        End Try
        ' The local dictionary named ds is scoped to the first Try, so ds here is the form's truck
        ' table. A separate Try means a failed GPS call still lets today's plans be appended.
        Try
            ' Today is taken from the database clock (sysdate), not the client's, and the date is
            ' compared as yyyy-MM-dd text.
            Dim ts = UIProxy.GetDataSet("IFM_JOB_TRANS", " AND TO_CHAR(TRANS_DATE,'yyyy-MM-dd')=to_char(sysdate,'yyyy-MM-dd') ").Tables(0)
            For Each r As DataRow In ds.Tables(0).Rows

                ' A plan matches only when both truck and driver name agree. Only the first
                ' matching plan's DEL is shown.
                If ts.Select("TRUCK_NO='" & r("TRUCK_NO").ToString & "' AND DRIVER ='" & r("DRIVER_NAME").ToString & "'").Length > 0 Then
                    Dim t = ts.Select("TRUCK_NO='" & r("TRUCK_NO").ToString & "' AND DRIVER ='" & r("DRIVER_NAME").ToString & "'")(0)
                    r("ADDRESS") = r("ADDRESS").ToString & vbCrLf & "今日已分配计划：" & t("DEL").ToString
                End If
            Next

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
        ' The group name is filled only for ORDER_TYPE 0. A null ORDER_TYPE, which the list query
        ' admits, leaves the current group unchanged.
        If r("ORDER_TYPE").ToString = "0" Then
            edtGROUP_NAME.EditValue = groupName
        End If
        edtDriver.EditValue = r("DRIVER_NAME").ToString
        edtTruck.EditValue = r("TRUCK_NO").ToString

    End Sub
End Class
