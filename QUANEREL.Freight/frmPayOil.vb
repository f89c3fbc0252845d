' Loads one transport job and its line items into a shared DataSet, works out the oil charge while
' the job is unpaid, and lets the user mark or unmark the oil payment and save. LoadData fills the
' form-level ds, and the save, pay, cancel and close handlers then write it back or roll it back.
' After a pay or cancel is committed, SendWeiXinOne rebuilds the job and vehicle data from
' configured queries. It merges in vehicles reported by the remote service through GetAppVin and
' posts the whole set there as JSON. transID must be set before the form loads, because every
' query filters on it.
Imports TMS.GUI.LogixConnector
Imports QUANEREL.Common
Imports TMS.Model
Imports System.Text

Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Net
Imports System.IO

Public Class frmPayOil
    ''' <summary>
    ''' Set by the caller before the form is shown; single quotes are doubled before it is placed in
    ''' SQL text.
    ''' </summary>
    Public transID As String
    ''' <summary>
    ''' Holds IFM_JOB_TRANS, where one header row is expected, and IFM_TRANS_LINE. It is replaced on
    ''' every LoadData, so unsaved edits are lost on reload.
    ''' </summary>
    Public ds As DataSet

    Private Sub frmPayOil_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        LoadData()
    End Sub

    ''' <summary>
    ''' Reloads and binds header and lines. Only while YK_PAY is empty are the charges recomputed
    ''' and the inputs left editable; once YK_PAY holds a user name, the inputs and the grid become
    ''' read-only.
    ''' </summary>
    Private Sub LoadData()
        Dim sql As String
        Dim safeTransID As String = Replace(transID, "'", "''")
        ' car_num counts IFM_PRE_LIST rows for the job. meters_kz sums all line meters, while
        ' meters_z and meters_k sum only lines whose kz is '重' or '空'.
        sql = "select ifm_job_trans.trans_id,ifm_job_trans.oil_rate,IFM_JOB_TRANS.oil_charge, ifm_job_trans.trans_no,ifm_job_trans.driver,ifm_job_trans.truck_no,ifm_job_trans.trans_date,(select count(*) from ifm_pre_list where  ifm_pre_list.trans_id = ifm_job_trans.trans_id) car_num,(select sum(meters) from ifm_trans_line where ifm_trans_line.trans_id = ifm_job_trans.trans_id) meters_kz, (select sum(meters) from ifm_trans_line where ifm_trans_line.trans_id = ifm_job_trans.trans_id and ifm_trans_line.kz = '重') meters_z, (select sum(meters) from ifm_trans_line where ifm_trans_line.trans_id = ifm_job_trans.trans_id and ifm_trans_line.kz = '空') meters_k,ifm_job_trans.yfyk,ifm_job_trans.cck,ifm_job_trans.qz_oil,ifm_job_trans.WJY_OIL,ifm_job_trans.yzk_remark,ifm_job_trans.YK_PAY,ifm_job_trans.GROUP_NAME, ifm_job_trans.YK_PAY_DATE from ifm_job_trans where trans_id='" & safeTransID & "'"
        ds = CommonHelper.GetDataBySql(sql, "IFM_JOB_TRANS")
        ' The grid's own SQL is narrowed by an extra AND filter on the job, and the merge adds its
        ' rows as a separate IFM_TRANS_LINE table.
        ds.Merge(CommonHelper.getGridData(grdData.SQL, " AND IFM_TRANS_LINE.TRANS_ID = '" & safeTransID & "'", "IFM_TRANS_LINE"))
        BindFields(Me, ds)
        grdData.DataSource = ds.Tables("IFM_TRANS_LINE")

        Dim bCanChange As Boolean = False
        ' Rows(0) expects the header query to have found the job; with no row this throws.
        If ds.Tables("IFM_JOB_TRANS").Rows(0).Item("YK_PAY").ToString() = "" Then
            bCanChange = True
            ' Grid row calculations run first so the per-line OIL_CHARGE and YB summed below are
            ' current.
            grdData.DoCalcAllRows()
            Dim dv As DataView = ds.Tables("IFM_TRANS_LINE").DefaultView
            dv.Sort = "LINE_SEQ ASC"
            For Each row As DataRow In dv.Table.Rows
            Next

            ' Picks the rate whose window from date_from to date_to+1 contains the job's
            ' trans_date. The +1 lets a time of day on the last date still match, and rownum = 1
            ' keeps a single row when windows overlap.
            ds.Tables("IFM_JOB_TRANS").Rows(0).Item("OIL_RATE") = UIProxy.GetSingleValBySQL("select oil_rate from s_oil_rate where (select trans_date from ifm_job_trans where trans_id = '" & safeTransID & "')>= date_from and (select trans_date from ifm_job_trans where trans_id = '" & safeTransID & "')<= date_to+1 and rownum = 1")
            ' OIL_CHARGE is the sum of line OIL_CHARGE plus the sum of YB times the rate. For
            ' example, lines of 100 and 50 with YB totalling 20 at rate 7.5 give 150 + 150 = 300.
            ' Val turns a null sum into 0.
            ds.Tables("IFM_JOB_TRANS").Rows(0).Item("OIL_CHARGE") = Val(ds.Tables("IFM_TRANS_LINE").Compute("SUM(OIL_CHARGE)", "1=1").ToString()) + Val(ds.Tables("IFM_TRANS_LINE").Compute("SUM(YB)", "1=1").ToString()) * Val(ds.Tables("IFM_JOB_TRANS").Rows(0).Item("OIL_RATE").ToString())
            ' YFYK is defaulted to the computed charge only when empty, so a value already entered
            ' survives reloads.
            If ds.Tables("IFM_JOB_TRANS").Rows(0).Item("YFYK").ToString() = "" Then
                ds.Tables("IFM_JOB_TRANS").Rows(0).Item("YFYK") = ds.Tables("IFM_JOB_TRANS").Rows(0).Item("OIL_CHARGE")
            End If
        End If
        edtCCk.Properties.ReadOnly = Not bCanChange
        edtQzOil.Properties.ReadOnly = Not bCanChange
        edtYfyk.Properties.ReadOnly = Not bCanChange
        edtWjy.Properties.ReadOnly = Not bCanChange
        edtRemark.Properties.ReadOnly = Not bCanChange
        GridView1.OptionsBehavior.Editable = bCanChange
    End Sub
   
    ''' <summary>
    ''' Reloads from the database and drops any unsaved edits.
    ''' </summary>
    Private Sub CButton1_Click(sender As Object, e As System.EventArgs) Handles CButton1.Click
        LoadData()
    End Sub

    ''' <summary>
    ''' Stamps the current user and the app-server time only if no payer is recorded yet, so
    ''' pressing again keeps the first payer and date. The reload after saving locks the inputs.
    ''' </summary>
    Private Sub CButton2_Click(sender As Object, e As System.EventArgs) Handles CButton2.Click
        If ds.Tables("IFM_JOB_TRANS").Rows(0).Item("YK_PAY").ToString() = "" Then
            ds.Tables("IFM_JOB_TRANS").Rows(0).Item("YK_PAY") = UserInfo.userName
            ds.Tables("IFM_JOB_TRANS").Rows(0).Item("YK_PAY_DATE") = UIProxy.GetAppServerDateTime()
        End If
        If UIProxy.UpdateDataSet(ds) Then
            ' Accepting changes after a successful update stops the next update from resending the
            ' same rows.
            ds.AcceptChanges()
            AlertControl1.Show(Me, "", "保存成功")
            LoadData()
            ' The returned status text is not shown to the user.
            SendWeiXinOne(transID)
        Else
            MessageBox.Show("保存失败")
        End If
    End Sub

    ''' <summary>
    ''' Discards edits in ds before closing; nothing is written.
    ''' </summary>
    Private Sub CCloseButton1_Click(sender As Object, e As System.EventArgs) Handles CCloseButton1.Click
        ds.RejectChanges()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clearing YK_PAY and YK_PAY_DATE lets the next LoadData unlock the inputs. Since this handler
    ''' does not reload, the inputs stay read-only until CButton1 is pressed.
    ''' </summary>
    Private Sub CButton3_Click(sender As Object, e As System.EventArgs) Handles CButton3.Click
        If MessageBox.Show("是否要取消打油打款?", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            If ds.Tables("IFM_JOB_TRANS").Rows(0).Item("YK_PAY").ToString() <> "" Then
                ds.Tables("IFM_JOB_TRANS").Rows(0).Item("YK_PAY") = DBNull.Value
                ds.Tables("IFM_JOB_TRANS").Rows(0).Item("YK_PAY_DATE") = DBNull.Value
            End If

            If UIProxy.UpdateDataSet(ds) Then
                ds.AcceptChanges()
                AlertControl1.Show(Me, "", "已取消")
                SendWeiXinOne(transID)
            Else
                MessageBox.Show("操作失败")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Configuration and binding problems come back as status text, while HTTP or JSON failures
    ''' surface as exceptions. The steps run in order: config check, job row, driver check, two
    ''' configured queries, remote vehicle merge, post.
    ''' </summary>
    Public Function SendWeiXinOne(ByVal transID As String) As String
        Dim cgid As String = CommonHelper.GetGmConfig(GmConfig.app_cgid)
        ' An empty app_cgid means no link is configured, so nothing is sent.
        If cgid = "" Then
            Return "系统还没有和微信小程序对接"
        End If

        Dim safeTransID As String = Replace(transID, "'", "''")
        Dim bzz As String = CommonHelper.GetGmConfig(GmConfig.app_zzz_name)
        Dim dsTmp As DataSet
        dsTmp = UIProxy.GetDataSet("IFM_JOB_TRANS", " AND TRANS_ID='" + safeTransID + "'")
        If dsTmp.Tables(0).Rows.Count = 0 Then
            Return "未发现对应数据"
        End If

        Dim row As DataRow
        row = dsTmp.Tables(0).Rows(0)
        Dim bHasDriver As Boolean = True
        ' Without APP_USER_ID, only jobs whose GROUP_NAME equals the app_zzz_name setting are
        ' stopped here. Jobs in other groups continue without the driver check.
        If row("APP_USER_ID").ToString().Trim() = "" Then
            bHasDriver = False
            If row("DRIVER").ToString() <> "" AndAlso row("APP_USER_ID").ToString() = "" AndAlso row("GROUP_NAME").ToString() = bzz Then
                Return "司机车辆信息没有绑定小程序，暂无法发送"
            End If
            If row("DRIVER").ToString() = "" AndAlso row("GROUP_NAME").ToString() = bzz Then
                Return "未指派司机"
            End If

            
        End If

        ' The remote service is asked about the bound driver; a blank "driver" value in its reply
        ' stops the send.
        If bHasDriver Then
            Dim uri4 As Uri = New Uri(VendorUrl("https://api.example/tms/server/client/api.php?fun=checkDriver&group_id=" & cgid & "&driver_id=" & row("APP_USER_ID").ToString()))
            Dim request4 As HttpWebRequest = HttpWebRequest.CreateDefault(uri4)
            request4.Method = "GET"

            Using response4 As HttpWebResponse = request4.GetResponse
                Dim stream4 As Stream = response4.GetResponseStream
                Using sr4 As StreamReader = New StreamReader(stream4)
                    Dim html4 As String = sr4.ReadToEnd
                    Dim jo4 As JObject = JsonConvert.DeserializeObject(html4)
                    Dim ojValue4 As JToken = jo4.GetValue("driver")
                    If ojValue4.ToString() = "" Then
                        Return "司机绑定信息失效，请核实司机小程序绑定情况"
                    End If
                End Using
            End Using
        End If

        Dim sqlTrans As String
        Dim ds As DataSet
        Dim dt As DataTable
        ' The query text comes from the GRID_APP row for APP_TRANS, and its {transID} and {cgid}
        ' placeholders are filled by plain text replacement.
        sqlTrans = UIProxy.GetSingleValBySQL("SELECT INTER_SQL FROM GRID_APP WHERE INTER_TYPE='APP_TRANS'")
        sqlTrans = sqlTrans.Replace("{transID}", safeTransID).Replace("{cgid}", cgid)

        ds = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", sqlTrans)
        If ds Is Nothing Then
            Return "小程序数据发送没有配置"
        End If
        ' The table names become the keys of the serialized JSON.
        ds.Tables(0).TableName = "IFM_JOB_TRANS"

        sqlTrans = UIProxy.GetSingleValBySQL("SELECT INTER_SQL FROM GRID_APP WHERE INTER_TYPE='APP_VIN'")
        sqlTrans = sqlTrans.Replace("{transID}", safeTransID)
        Dim dsVin As DataSet = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", sqlTrans)
        If dsVin Is Nothing Then
            Return "小程序数据发送没有配置"
        End If
        dt = dsVin.Tables(0)
        dt.TableName = "IFM_PRE_LIST"
        ' B_DEL is added when the configured query lacks it, so vehicles known only remotely can
        ' be flagged.
        If Not dt.Columns.Contains("B_DEL") Then
            dt.Columns.Add("B_DEL")
        End If
        Dim jArr As JArray = GetAppVin(transID, cgid)
        If jArr IsNot Nothing Then
            Dim jo As JObject
            Dim dr As DataRow
            Dim carID As String
            ' Each vehicle the remote service lists that is not in the local list is appended with
            ' B_DEL = "1"; local rows keep whatever the query returned.
            For Each jo In jArr
                carID = jo("TMS_CAR_ID").ToString()
                If dt.Select("CAR_ID='" & carID & "'").Length = 0 Then
                    dr = dt.NewRow
                    dr.Item("CAR_ID") = jo("TMS_CAR_ID").ToString()
                    dr.Item("TRANS_ID") = jo("TRANS_ID").ToString()
                    dr.Item("B_DEL") = "1"
                    dt.Rows.Add(dr)
                    dt.AcceptChanges()
                End If
            Next
        End If

        ' This merges into the local ds, not the form's field of the same name.
        ds.Merge(dt)

        Dim Settings = New JsonSerializerSettings With {
           .StringEscapeHandling = StringEscapeHandling.EscapeNonAscii
          }

        Dim itemJson As String
        itemJson = JsonConvert.SerializeObject(ds, Settings)

        Dim uri As System.Uri = New System.Uri(VendorUrl("https://api.example/tms/server/client/api.php?fun=synTransAndVin"))
        Dim Request As System.Net.HttpWebRequest = System.Net.HttpWebRequest.Create(uri)
        Dim s1 As String = itemJson
        Dim b1 = System.Text.Encoding.UTF8.GetBytes(s1)
        Request.Method = "POST" '访问方式
        ' The JSON is sent as raw UTF-8 bytes, and ContentLength is their byte count.
        Request.ContentType = "application/x-www-form-urlencoded"
        Request.ContentLength = b1.Length
        Using reqstream = Request.GetRequestStream()
            reqstream.Write(b1, 0, b1.Length)
        End Using

        Dim html As String
        Using ResponseRS As System.Net.HttpWebResponse = Request.GetResponse
            Dim responseStream = ResponseRS.GetResponseStream
            Using sr = New System.IO.StreamReader(responseStream)
                html = sr.ReadToEnd
            End Using
        End Using
        ' Square brackets are stripped from the reply before it is returned.
        Return html.Replace("[", "").Replace("]", "")
    End Function

    ''' <summary>
    ''' Asks the remote service which vehicles it holds for the job. Returns the "vin" array only
    ''' when status is "ok"; otherwise it returns Nothing, and the caller then skips the merge.
    ''' </summary>
    Public Function GetAppVin(ByVal transID As String, ByVal cgid As String) As JArray
        Dim uri3 As System.Uri = New System.Uri(VendorUrl("https://api.example/tms/server/client/api4.php?fun=getTransAndVin&group_id=" & cgid & "&tms_trans_id=" & transID))
        Dim request3 As HttpWebRequest = HttpWebRequest.CreateDefault(uri3)
        request3.Method = "GET"

        Dim html3 As String
        Using response3 As HttpWebResponse = request3.GetResponse
            Dim stream3 As Stream = response3.GetResponseStream
            Using sr3 As System.IO.StreamReader = New System.IO.StreamReader(stream3)
                html3 = sr3.ReadToEnd
            End Using
        End Using
        Dim obj As Object = JsonConvert.DeserializeObject(html3)
        Dim jo As JObject = obj
        Dim ojValue As JValue = jo.GetValue("status")
        If ojValue.ToString() = "ok" Then
            Dim ja As JArray = jo.GetValue("vin")
            Return ja
        End If

        Return Nothing
    End Function

    ''' <summary>
    ''' Saves current edits without stamping payment, reloading or notifying.
    ''' </summary>
    Private Sub CSaveButton1_Click(sender As Object, e As System.EventArgs) Handles CSaveButton1.Click

        If UIProxy.UpdateDataSet(ds) Then
            ds.AcceptChanges()
            AlertControl1.Show(Me, "", "保存成功")
        Else
            MessageBox.Show("保存失败")
        End If
    End Sub

End Class
