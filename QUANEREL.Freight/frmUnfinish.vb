' A dialog that searches unfinished pre-list vehicles joined to their transport jobs and shows
' them in grdList. The user copies chosen rows into a second table, dt, shown in grdList2. Sending
' groups those rows by driver or group, asks for confirmation and posts them as JSON to a remote
' endpoint. If the reply is "ok", each sent car's cuidan_count is raised by one. Load must build
' dt before any button runs, and the add buttons read dtTmp, which is filled by Refresh.
Imports DevExpress.XtraGrid.Columns
Imports TMS.GUI.LogixConnector
Imports System.Text
Imports System.Security.Cryptography
Imports System.Net
Imports System.IO
Imports TMS.Model
Imports System.Web
Imports Newtonsoft.Json
Imports QUANEREL.Common
Public Class frmUnfinish
    Inherits TMS.GUI.Control.CBaseForm
    ''' <summary>
    ''' Read once when the form is created; it is appended to the send URL as the groupId parameter.
    ''' </summary>
    Dim cgid As String = CommonHelper.GetGmConfig(GmConfig.GM_CGID)
    ''' <summary>
    ''' Last search result bound to grdList; it stays Nothing until Refresh runs, which btnAddAll
    ''' checks.
    ''' </summary>
    Private dtTmp As DataTable

    ''' <summary>
    ''' dt gets the same nine column names as the query's aliases, so the copy loops can index both
    ''' tables by identical names.
    ''' </summary>
    Private Sub frmUnfinish_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CommonHelper.InitSearchPanel("催单", Me.FlowLayoutPanel1)

        dt = New DataTable
        dt.Columns.Add("CAR_ID")
        dt.Columns.Add("VIN")
        dt.Columns.Add("DRIVER")
        dt.Columns.Add("APP_USER_ID")
        dt.Columns.Add("GROUP_NAME")
        dt.Columns.Add("APP_WAIXIE_ID")
        dt.Columns.Add("ORDER_TYPE")
        dt.Columns.Add("BRAND")
        dt.Columns.Add("CAR_MODEL")
        Me.grdList2.DataSource = dt

    End Sub
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        ' The filter text is appended verbatim after the fixed conditions, so it must bring its
        ' own leading conjunction for the SQL to be valid.
        Dim addsql As String = CommonHelper.getSearchPnlSlimit(Me.FlowLayoutPanel1)
        ' order_type is '自营' when app_waixie_id is null or 0 and '外协' otherwise; the send step
        ' branches on this label. Only rows with b_finish null or 0 are returned.
        Dim sql As String = "select ifm_pre_list.car_id, ifm_pre_list.vin, ifm_job_trans.driver," _
            & " ifm_job_trans.app_user_id, ifm_job_trans.group_name, ifm_job_trans.app_waixie_id," _
            & " ifm_pre_list.brand, ifm_pre_list.car_model," _
            & " case nvl(ifm_job_trans.app_waixie_id,0) when 0 then '自营' else '外协' end order_type" _
            & " from ifm_job_trans,ifm_pre_list where ifm_job_trans.trans_id=ifm_pre_list.trans_Id" _
            & " and nvl(ifm_pre_list.b_finish,0)=0 " & addsql

        ' Replaces dtTmp wholesale; dt is untouched, so rows already chosen survive a new search.
        dtTmp = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", sql).Tables(0)

        Me.grdList.DataSource = dtTmp
    End Sub

    ''' <summary>
    ''' Copies every searched row into dt unless its CAR_ID, compared as text, is already there. For
    ''' example, if dt holds car 5 and the result holds 5 and 6, only 6 is added. Values are stored
    ''' as strings, so DBNull becomes "".
    ''' </summary>
    Private Sub btnAddAll_Click(sender As Object, e As EventArgs) Handles btnAddAll.Click
        If dtTmp Is Nothing Then
            Exit Sub
        End If

        For Each dr1 As DataRow In dtTmp.Rows

            Dim bAdd As Boolean = True
            For Each dr As DataRow In dt.Rows
                If dr1("CAR_ID").ToString = dr("CAR_ID").ToString Then
                    bAdd = False
                    Exit For
                End If
            Next
            If bAdd Then
                Dim drNew As DataRow = dt.NewRow
                drNew("CAR_ID") = dr1("CAR_ID").ToString
                drNew("VIN") = dr1("VIN").ToString
                drNew("DRIVER") = dr1("DRIVER").ToString
                drNew("APP_USER_ID") = dr1("APP_USER_ID").ToString
                drNew("GROUP_NAME") = dr1("GROUP_NAME").ToString
                drNew("APP_WAIXIE_ID") = dr1("APP_WAIXIE_ID").ToString
                drNew("ORDER_TYPE") = dr1("ORDER_TYPE").ToString
                drNew("BRAND") = dr1("BRAND").ToString
                drNew("CAR_MODEL") = dr1("CAR_MODEL").ToString
                dt.Rows.Add(drNew)
            End If
        Next
        ' Marks the added rows Unchanged, so a later Delete only flags them instead of removing
        ' them mid-loop.
        dt.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Same duplicate check as btnAddAll, but only for the rows selected in grdList; it does
    ''' nothing when no rows are selected.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Dim drs() As DataRow = CommonHelper.GetMultiSelectedDataRow(Me.grdList)
        If drs Is Nothing Then
            Exit Sub
        End If
        For Each dr1 As DataRow In drs

            Dim bAdd As Boolean = True
            For Each dr As DataRow In dt.Rows
                If dr1("CAR_ID").ToString = dr("CAR_ID").ToString Then
                    bAdd = False
                    Exit For
                End If
            Next
            If bAdd Then
                Dim drNew As DataRow = dt.NewRow
                drNew("CAR_ID") = dr1("CAR_ID").ToString
                drNew("VIN") = dr1("VIN").ToString
                drNew("DRIVER") = dr1("DRIVER").ToString
                drNew("APP_USER_ID") = dr1("APP_USER_ID").ToString
                drNew("GROUP_NAME") = dr1("GROUP_NAME").ToString
                drNew("APP_WAIXIE_ID") = dr1("APP_WAIXIE_ID").ToString
                drNew("ORDER_TYPE") = dr1("ORDER_TYPE").ToString
                drNew("BRAND") = dr1("BRAND").ToString
                drNew("CAR_MODEL") = dr1("CAR_MODEL").ToString
                dt.Rows.Add(drNew)
            End If
        Next
        dt.AcceptChanges()
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        ' Delete flags the selected rows, and AcceptChanges then physically removes them from dt.
        Dim drs() As DataRow = CommonHelper.GetMultiSelectedDataRow(Me.grdList2)
        If drs Is Nothing Then
            Exit Sub
        End If
        For Each dr1 As DataRow In drs
            dr1.Delete()
        Next
        dt.AcceptChanges()
    End Sub

    Private Sub btnClearAll_Click(sender As Object, e As EventArgs) Handles btnClearAll.Click
        ' All rows are Unchanged here, so Delete only flags them and the collection does not
        ' shrink while it is being iterated; AcceptChanges removes them afterwards.
        For Each dr1 As DataRow In dt.Rows
            dr1.Delete()
        Next
        dt.AcceptChanges()
    End Sub
    ''' <summary>
    ''' The chosen-rows table bound to grdList2; it is created in Load.
    ''' </summary>
    Dim dt As DataTable
    Private Sub CButton1_Click(sender As Object, e As EventArgs) Handles CButton1.Click
        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        ' Per-recipient tally. '自营' rows count under DRIVER and other rows under GROUP_NAME, in
        ' one shared NAME column, so equal names merge. For example, rows A(自营), A(自营) and G(外协)
        ' give "A 2单" and "G 1单".
        Dim dttmp As New DataTable
        dttmp.Columns.Add("NAME")
        dttmp.Columns.Add("COUNT")

        Dim msg As String = "发短信给：" & vbCrLf
        For Each dr As DataRow In dt.Rows
            Dim bExsit As Boolean = False
            If dr("ORDER_TYPE") = "自营" Then
                For Each drt As DataRow In dttmp.Rows
                    If dr("DRIVER").ToString = drt("NAME").ToString Then
                        ' COUNT is an untyped string column, so this relies on late-bound
                        ' conversion: "1" + 1 gives 2, which is stored back as "2".
                        drt("COUNT") = drt("COUNT") + 1
                        bExsit = True
                        Exit For
                    End If
                Next

                If bExsit = False Then
                    Dim drnew As DataRow = dttmp.NewRow
                    drnew("NAME") = dr("DRIVER").ToString
                    drnew("COUNT") = 1
                    dttmp.Rows.Add(drnew)
                End If
            Else
                For Each drt As DataRow In dttmp.Rows
                    If dr("GROUP_NAME").ToString = drt("NAME").ToString Then
                        drt("COUNT") = drt("COUNT") + 1
                        bExsit = True
                        Exit For
                    End If
                Next

                If bExsit = False Then
                    Dim drnew As DataRow = dttmp.NewRow
                    drnew("NAME") = dr("GROUP_NAME").ToString
                    drnew("COUNT") = 1
                    dttmp.Rows.Add(drnew)
                End If
            End If
        Next
        For Each dr As DataRow In dttmp.Rows
            msg = msg & vbCrLf & dr("NAME").ToString & " " & dr("COUNT").ToString & "单"
        Next
        ' Nothing is sent unless the user confirms with OK.
        If MessageBox.Show(msg, "提示", MessageBoxButtons.OKCancel) = System.Windows.Forms.DialogResult.OK Then
            '生成Json
            Dim jsonSerialization As New JsonSerializerSettings
            jsonSerialization.StringEscapeHandling = StringEscapeHandling.EscapeNonAscii
            Dim str As String = JsonConvert.SerializeObject(dt, jsonSerialization)

            Dim url As String = VendorUrl("https://tms.example/tms/server/client/api7.php?fun=sendUnfinishSms&groupId=" & cgid)
            Dim request As HttpWebRequest = System.Net.WebRequest.Create(url)

            Dim postData As String = str
            Dim byteArray As Byte() = System.Text.Encoding.UTF8.GetBytes(postData)
            request.Method = "POST"
            request.ContentType = "application/x-www-form-urlencoded"
            ' ContentLength is the UTF-8 byte count and must be set before the request stream is
            ' opened.
            request.ContentLength = byteArray.Length
            Dim strResult As String
            Using dataStream As Stream = request.GetRequestStream()
                dataStream.Write(byteArray, 0, byteArray.Length)
            End Using


            ' GetResponse throws on a failing HTTP status, and the exception is not caught here.
            Using response As HttpWebResponse = request.GetResponse()


                Using reader As New StreamReader(response.GetResponseStream())
                    strResult = reader.ReadToEnd()
                End Using
            End Using

            ' Only an exact "ok" body counts as success; any other reply ends without updating the
            ' database.
            If strResult = "ok" Then
                Dim car_ids As String = ""
                For Each drt As DataRow In dt.Rows
                    Dim carId As Long
                    ' Only CAR_IDs that parse as Long enter the IN list. For example, "12", "x"
                    ' and "15" build ",12,15", and the leading comma is then removed to give
                    ' "12,15".
                    If Long.TryParse(drt("CAR_ID").ToString, carId) Then
                        car_ids = car_ids & "," & carId.ToString
                    End If
                Next
                If car_ids.Length > 0 Then
                    car_ids = car_ids.Remove(0, 1)
                    ' Null counts are treated as 0 before the increment.
                    Dim sql As String = "update ifm_pre_list set cuidan_count=(nvl(cuidan_count,0)+1) where car_id in(" & car_ids & ")"
                    UIProxy.ExeSql(sql)
                End If
                ' Setting DialogResult to OK closes the dialog as confirmed.
                If MessageBox.Show("已发送") = System.Windows.Forms.DialogResult.OK Then
                    Me.DialogResult = System.Windows.Forms.DialogResult.OK
                End If
            End If
        End If

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Closes the dialog without sending.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub CResetButton1_Click(sender As Object, e As EventArgs) Handles CResetButton1.Click
        ' Resets only the search fields; both grids keep their rows.
        CommonHelper.resetSearchPnl(Me.FlowLayoutPanel1)
    End Sub
End Class
