Imports System.Globalization
Imports System.Net
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports QUANEREL.Common
Imports TMS.GUI.LogixConnector
Imports TMS.Model

''' <summary>
''' Business rules of the freight part. The guards (Can*, can*, check*) return "" when the action
''' is allowed, otherwise the reason to show. The platform calls (drivers' app, WeChat mini program,
''' outside carriers, check-in queue, map lookups) go to the vendor's web API at appSettings
''' VendorApiBase, keyed by the company id GM_CONFIG GroupId.
''' </summary>
Public Class BizHelper

#Region "vendor web API"
    ''' <summary>The reply of page?fun=fun&amp;group_id=(GM_CONFIG GroupId)&amp;name=value… at the vendor's web API
    ''' (CommonHelper.VendorUrl), as text; with a body, a POST of it as raw JSON, as frmPayOil sends a trip.</summary>
    Private Shared Function Ask(ByVal page As String, ByVal fun As String, ByVal args() As String, Optional ByVal body As String = Nothing) As String
        Dim url As String = "https://tms.example/tms/server/client/" & page & "?fun=" & fun & "&group_id=" & Uri.EscapeDataString(CommonHelper.GetGmConfig(GmConfig.GroupId))
        For i As Integer = 0 To args.Length - 2 Step 2
            url &= "&" & args(i) & "=" & Uri.EscapeDataString(If(args(i + 1), ""))
        Next
        Using wc As New WebClient With {.Encoding = Text.Encoding.UTF8}
            If body Is Nothing Then Return wc.DownloadString(CommonHelper.VendorUrl(url))
            wc.Headers(HttpRequestHeader.ContentType) = "application/x-www-form-urlencoded"
            Return wc.UploadString(CommonHelper.VendorUrl(url), body)
        End Using
    End Function

    Private Shared Function AskJson(ByVal page As String, ByVal fun As String, ByVal args() As String, Optional ByVal body As String = Nothing) As JObject
        Return JsonConvert.DeserializeObject(Of JObject)(Ask(page, fun, args, body))
    End Function

    ''' <summary>The trip and its cars as frmPayOil.SendWeiXinOne sends them: {"IFM_JOB_TRANS":[{…}],"IFM_PRE_LIST":[{…},…]},
    ''' each car the app still holds but the trip no longer has sent as {CAR_ID, TRANS_ID, B_DEL "1"}.</summary>
    Private Shared Function TransJson(ByVal transId As String) As String
        Dim ds As DataSet = UIProxy.GetDataSet("IFM_JOB_TRANS", " AND TRANS_ID = @p0", Num(transId))
        Dim cars As DataTable = UIProxy.GetDataSet("IFM_PRE_LIST", " AND TRANS_ID = @p0 ORDER BY SEQ_NO", Num(transId)).Tables(0)
        cars.Columns.Add("B_DEL")
        Dim sent As JObject = AskJson("api4.php", "getTransAndVin", {"tms_trans_id", transId})
        If CStr(sent("status")) = "ok" Then
            For Each v As JObject In sent("vin")
                If cars.Select("CAR_ID = " & Num(v("TMS_CAR_ID"))).Length > 0 Then Continue For
                Dim r As DataRow = cars.NewRow
                r("CAR_ID") = Num(v("TMS_CAR_ID")) : r("TRANS_ID") = Num(transId) : r("B_DEL") = "1"
                cars.Rows.Add(r)
            Next
        End If
        ds.Merge(cars)
        Return JsonConvert.SerializeObject(ds, New JsonSerializerSettings With {.DateFormatString = "yyyy-MM-dd HH:mm:ss"})
    End Function
#End Region

#Region "database helpers"
    ''' <summary>A key as a number (0 when it is not one).</summary>
    Private Shared Function Num(ByVal v As Object) As Decimal
        Dim d As Decimal
        If Decimal.TryParse(Convert.ToString(v).Trim, NumberStyles.Integer, CultureInfo.InvariantCulture, d) Then Return d
        Return 0
    End Function

    Private Shared Function Lit(ByVal v As String) As String
        Return "'" & If(v, "").Replace("'", "''") & "'"
    End Function

    ''' <summary>The count a SELECT COUNT(*) gives, its @p0 being value.</summary>
    Private Shared Function Count(ByVal sql As String, ByVal value As Object) As Integer
        Return CInt(UIProxy.GetDataSetBySql(sql, value).Tables(0).Rows(0)(0))
    End Function

    ''' <summary>"" unless a car of the trip is settled with the carrier or the customer or sits on a driver settlement.</summary>
    Private Shared Function Settled(ByVal transId As String, ByVal action As String) As String
        If Count("SELECT COUNT(*) FROM IFM_PRE_LIST WHERE TRANS_ID = @p0 AND AP_ID IS NOT NULL", Num(transId)) > 0 Then Return "已和承运商结算，不能" & action
        If Count("SELECT COUNT(*) FROM IFM_PRE_LIST WHERE TRANS_ID = @p0 AND TAX_ID IS NOT NULL", Num(transId)) > 0 Then Return "已和客户结算，不能" & action
        If Count("SELECT COUNT(*) FROM IFM_JS_INFO WHERE CAR_ID IN (SELECT CAR_ID FROM IFM_PRE_LIST WHERE TRANS_ID = @p0)", Num(transId)) > 0 Then Return "已生成司机结算单，不能" & action
        Return ""
    End Function
#End Region

#Region "guards"
    ''' <summary>The carrier of a trip can change until it is settled or its driver has been paid.</summary>
    Public Shared Function CanEditSupplier(ByVal transId As String) As String
        Dim s As String = Settled(transId, "修改承运人")
        If s <> "" Then Return s
        If Count("SELECT COUNT(*) FROM ACC_DRIVER_PAY WHERE TRANS_ID = @p0", Num(transId)) > 0 Then Return "已给司机打款，不能修改承运人"
        Return ""
    End Function

    ''' <summary>A trip can be deleted until it is settled, its driver has been paid or its expenses are claimed.</summary>
    Public Shared Function CanDeleteTrans(ByVal transId As String) As String
        Dim s As String = Settled(transId, "删除")
        If s <> "" Then Return s
        If Count("SELECT COUNT(*) FROM ACC_DRIVER_PAY WHERE TRANS_ID = @p0", Num(transId)) > 0 Then Return "已给司机打款，不能删除"
        If Count("SELECT COUNT(*) FROM ACC_CHARGE WHERE TRANS_ID = @p0 AND (B_EXPENSE = 1 OR EXPENSE_ID IS NOT NULL)", Num(transId)) > 0 Then Return "已有费用报销，不能删除"
        Return ""
    End Function

    ''' <summary>Another trip can be merged into this one while it exists and is not settled.</summary>
    Public Shared Function canBeCombine(ByVal transId As String) As String
        If Count("SELECT COUNT(*) FROM IFM_JOB_TRANS WHERE TRANS_ID = @p0", Num(transId)) = 0 Then Return "派车单不存在或未保存"
        Return Settled(transId, "合并")
    End Function

    ''' <summary>Cars can be imported into a trip while it is not settled.</summary>
    Public Shared Function canEdit2Trans(ByVal transId As String) As String
        Return Settled(transId, "导入明细")
    End Function

    ''' <summary>An order car can be deleted while it is on no trip and not settled.</summary>
    Public Shared Function canDeleteCar(ByVal carId As String) As String
        Dim t As DataTable = UIProxy.GetDataSet("ACC_SHORT_ORDER", " AND CAR_ID = @p0", Num(carId)).Tables(0)
        If t.Rows.Count = 0 Then Return ""
        Dim r As DataRow = t.Rows(0)
        If r("TRANS_ID").ToString <> "" Then Return "车架号[" & r("VIN").ToString & "]已派车，不能删除"
        If r("AP_ID").ToString <> "" OrElse r("TAX_ID").ToString <> "" Then Return "车架号[" & r("VIN").ToString & "]已结算，不能删除"
        Return ""
    End Function

    ''' <summary>A plate registered with drivers (IFM_TRUCK_DRIVER) must go with its carrier; the own fleet's carrier is GM_CONFIG GROUP_NAME.</summary>
    Public Shared Function checkTruckNo(ByVal truckNo As String, ByVal groupName As String) As String
        Dim own As String = CommonHelper.GetGmConfig(GmConfig.GROUP_NAME)
        Dim t As DataTable = UIProxy.GetDataSetBySql("SELECT DISTINCT NVL(SUPPLIER_NAME, @p0) SUPPLIER_NAME FROM IFM_TRUCK_DRIVER WHERE TRUCK_NO = @p1", own, truckNo.Trim).Tables(0)
        If t.Rows.Count = 0 OrElse t.Select("SUPPLIER_NAME = " & Lit(groupName)).Length > 0 Then Return ""
        Return "车牌号[" & truckNo & "]登记的承运单位是[" & t.Rows(0)("SUPPLIER_NAME").ToString & "]，与承运单位[" & groupName & "]不符"
    End Function

    ''' <summary>A trip's expense claim can go on while the trip is not fully approved and its cars are on no driver settlement.</summary>
    Public Shared Function CheckMonoChargeApply(ByVal transRow As DataRow) As String
        Dim no As String = "[" & transRow("TRANS_NO").ToString & "]"
        Dim lastStatus As String = UIProxy.GetSingleValBySQL("SELECT STATUS_NAME FROM S_APPROVE_CONFIG WHERE STATUS_CODE = (SELECT MAX(STATUS_CODE) FROM S_APPROVE_CONFIG)")
        If lastStatus <> "" AndAlso transRow("APPROVE_STATUS").ToString = lastStatus Then Return no & "已" & lastStatus & "，不能再审批"
        If Count("SELECT COUNT(*) FROM IFM_JS_INFO WHERE CAR_ID IN (SELECT CAR_ID FROM IFM_PRE_LIST WHERE TRANS_ID = @p0)", Num(transRow("TRANS_ID"))) > 0 Then Return no & "已生成司机结算单，不能审批报销"
        Return ""
    End Function
#End Region

#Region "logs and places"
    ''' <summary>One D_LOG_VIN row per changed field of a car, unless GM_CONFIG 开启数据日志 is OFF.</summary>
    Public Shared Sub SaveLog(ByVal caption As String, ByVal vin As String, ByVal carId As String, ByVal oldValue As String, ByVal newValue As String)
        If CommonHelper.GetGmConfig(GmConfig.开启数据日志).ToUpper = "OFF" Then Return
        Dim ds As DataSet = UIProxy.GetDataSet("D_LOG_VIN", " AND 1=0")
        Dim r As DataRow = ds.Tables(0).NewRow
        r("INTER_ID") = UIProxy.GetPKID()
        r("FIELD_NAME") = caption
        r("VIN") = vin
        r("CAR_ID") = Num(carId)
        r("OLD_VALUE") = oldValue
        r("NEW_VALUE") = newValue
        r("UPDATE_BY") = UserInfo.userName
        r("UPDATE_DATE") = UIProxy.GetAppServerDateTime()
        r("B_READ") = 0
        ds.Tables(0).Rows.Add(r)
        UIProxy.UpdateDataSet(ds)
    End Sub

    ''' <summary>
    ''' District, city and province of a place: from cache (S_API_ADDRESS rows) when given, else from
    ''' S_API_ADDRESS, else from the map lookup of the vendor API, whose answer is then kept in
    ''' S_API_ADDRESS. Nothing found leaves the three empty.
    ''' </summary>
    Public Shared Sub getApiAddress(ByRef place As String, ByRef district As String, ByRef city As String, ByRef province As String, ByVal cache As DataTable)
        district = "" : city = "" : province = ""
        If place Is Nothing OrElse place.Trim = "" Then Return
        Dim key As String = place.Trim
        Dim rows() As DataRow = If(cache Is Nothing, UIProxy.GetDataSet("S_API_ADDRESS", " AND ADDRESS = @p0", key).Tables(0).Select(), cache.Select("ADDRESS = " & Lit(key)))
        If rows.Length > 0 Then
            district = rows(0)("AREA").ToString : city = rows(0)("CITY").ToString : province = rows(0)("PROVINCE").ToString
            Return
        End If
        Dim jo As JObject = AskJson("api.php", "getAddress", {"address", key})
        If CStr(jo("status")) <> "ok" Then Return
        district = CStr(jo("district")) : city = CStr(jo("city")) : province = CStr(jo("province"))
        Dim ds As DataSet = UIProxy.GetDataSet("S_API_ADDRESS", " AND 1=0")
        Dim r As DataRow = ds.Tables(0).NewRow
        r("INTER_ID") = UIProxy.GetPKID()
        r("ADDRESS") = key : r("AREA") = district : r("CITY") = city : r("PROVINCE") = province
        ds.Tables(0).Rows.Add(r)
        UIProxy.UpdateDataSet(ds)
        If cache IsNot Nothing Then cache.ImportRow(r)
    End Sub

    ''' <summary>Province, city and district of an address, and its level (区县, 市, 省 or "" by the most specific part found).</summary>
    Public Shared Function getGeoResult(ByVal address As String, ByVal owner As Control) As geo
        Dim g As geo
        Dim old As Cursor = owner.Cursor
        owner.Cursor = Cursors.WaitCursor
        Try
            getApiAddress(address, g.district, g.city, g.province, Nothing)
        Finally
            owner.Cursor = old
        End Try
        g.level = If(g.district <> "", "区县", If(g.city <> "", "市", If(g.province <> "", "省", "")))
        Return g
    End Function

    ''' <summary>Vehicle weight (kg) for a VIN and model from the vendor API; "" when unknown.</summary>
    Public Shared Function getCarWeightByApi(ByVal vin As String, ByVal carModel As String) As String
        Dim jo As JObject = AskJson("api.php", "getCarWeight", {"vin", vin, "car_model", carModel})
        Return If(CStr(jo("status")) = "ok", CStr(jo("weight")), "")
    End Function
#End Region

#Region "drivers' app, WeChat mini program, check-in queue"
    ''' <summary>A trip's driver changed: the new driver leaves the check-in queue (报到) for the trip and the old one goes back to it.</summary>
    Public Shared Sub InOutBaodao(ByVal newAppUserId As String, ByVal oldAppUserId As String, ByVal transId As String)
        If newAppUserId = oldAppUserId Then Return
        Ask("baodao.php", "inOutBaodao", {"transId", transId, "newId", newAppUserId, "oldId", oldAppUserId})
    End Sub

    ''' <summary>Pushes the trip to the driver app / WeChat mini program as frmPayOil.SendWeiXinOne does (api.php synTransAndVin);
    ''' the reply without its brackets: the trip id when it was taken, otherwise the error.</summary>
    Public Shared Function SendWeiXinOne(ByVal transId As String) As String
        Return Ask("api.php", "synTransAndVin", {}, TransJson(transId)).Replace("[", "").Replace("]", "")
    End Function

    ''' <summary>Withdraws the trip (and its cars and claims) from the driver app / mini program.</summary>
    Public Shared Sub DeleteWeixinJson(ByVal transId As String)
        Ask("api.php", "delTrans", {"tms_trans_id", transId})
    End Sub

    ''' <summary>Deletes an order request (IFM_PRE_REQ ID) on the mini program; "ok" on success.</summary>
    Public Shared Function DeleteReq(ByVal id As String) As String
        Return CStr(AskJson("api.php", "deleteReq", {"id", id})("status"))
    End Function

    ''' <summary>Sends the order requests not sent yet (IFM_PRE_REQ, B_WX empty) to the mini program and marks them sent; the message to show.</summary>
    Public Shared Function SendReqList() As String
        Dim ds As DataSet = UIProxy.GetDataSet("IFM_PRE_REQ", " AND NVL(B_WX,0) = 0")
        If ds.Tables(0).Rows.Count = 0 Then Return "没有需要发送的数据"
        Dim s As String = CStr(AskJson("api.php", "sendReqList", {}, JsonConvert.SerializeObject(ds.Tables(0), New JsonSerializerSettings With {.DateFormatString = "yyyy-MM-dd HH:mm:ss"}))("status"))
        If s <> "ok" Then Return "发送失败：" & s
        For Each r As DataRow In ds.Tables(0).Rows
            r("B_WX") = 1
        Next
        UIProxy.UpdateDataSet(ds)
        Return "已发送" & ds.Tables(0).Rows.Count & "条"
    End Function
#End Region

#Region "outside carriers (外协)"
    ''' <summary>The outside carriers of the platform for a company: WAIXIE_ID, GROUP_NAME, GROUP_TITLE, GROUP_ADDRESS, GROUP_TEL.</summary>
    Public Shared Function GetWaixieList(ByVal groupId As String) As DataTable
        Dim dt As New DataTable("WAIXIE")
        For Each c As String In {"WAIXIE_ID", "GROUP_NAME", "GROUP_TITLE", "GROUP_ADDRESS", "GROUP_TEL"}
            dt.Columns.Add(c)
        Next
        Using wc As New WebClient With {.Encoding = Text.Encoding.UTF8}
            For Each jo As JObject In JsonConvert.DeserializeObject(Of JObject)(wc.DownloadString(CommonHelper.VendorUrl("https://tms.example/tms/server/client/api4.php?fun=getWaixie&group_id=" & Uri.EscapeDataString(groupId))))("waixieList")
                dt.Rows.Add(CStr(jo("WAIXIE_ID")), CStr(jo("GROUP_NAME")), CStr(jo("GROUP_TITLE")), CStr(jo("GROUP_ADDRESS")), CStr(jo("GROUP_TEL")))
            Next
        End Using
        dt.AcceptChanges()
        Return dt
    End Function

    ''' <summary>Fills dt with all the outside carriers this company keeps on the platform, disabled ones too: ID, WAIXIE_NAME, WAIXIE_MAN, WAIXIE_MOBILE, PWD, B_DISABLE.</summary>
    Public Shared Sub GetWaixieList(ByRef dt As DataTable)
        dt = New DataTable("WAIXIE")
        For Each c As String In {"ID", "WAIXIE_NAME", "WAIXIE_MAN", "WAIXIE_MOBILE", "PWD", "B_DISABLE"}
            dt.Columns.Add(c)
        Next
        For Each jo As JObject In AskJson("api4.php", "getWaixie", {"all", "1"})("waixieList")
            dt.Rows.Add(CStr(jo("ID")), CStr(jo("WAIXIE_NAME")), CStr(jo("WAIXIE_MAN")), CStr(jo("WAIXIE_MOBILE")), CStr(jo("PWD")), CStr(jo("B_DISABLE")))
        Next
        dt.AcceptChanges()
    End Sub

    ''' <summary>Creates an outside carrier on the platform; its new ID ("" when refused, the reason shown).</summary>
    Public Shared Function AddWaixie(ByVal name As String, ByVal mobile As String, ByVal pwd As String, ByVal contact As String, ByVal disabled As String) As String
        Dim s As String = Ask("api4.php", "addWaixie", {"WAIXIE_NAME", name, "WAIXIE_MOBILE", mobile, "PWD", pwd, "WAIXIE_MAN", contact, "B_DISABLE", disabled})
        If IsNumeric(s) Then Return s
        MessageBox.Show(s)
        Return ""
    End Function

    Public Shared Sub UpdateWaixie(ByVal id As String, ByVal name As String, ByVal mobile As String, ByVal pwd As String, ByVal contact As String, ByVal disabled As String)
        Dim s As String = Ask("api4.php", "updateWaixie", {"id", id, "WAIXIE_NAME", name, "WAIXIE_MOBILE", mobile, "PWD", pwd, "WAIXIE_MAN", contact, "B_DISABLE", disabled})
        If s <> "ok" Then MessageBox.Show(s)
    End Sub

    Public Shared Sub DeleteWaixie(ByVal id As String)
        Dim s As String = Ask("api4.php", "delWaixie", {"id", id})
        If s <> "ok" Then MessageBox.Show(s)
    End Sub

    ''' <summary>Hands the trip to its outside carrier (the trip's APP_WAIXIE_ID, sent with it) on the platform; "ok", otherwise the error.</summary>
    Public Shared Function SendWaixieOne(ByVal transId As String) As String
        Dim s As String = SendWeiXinOne(transId)
        Return If(s = transId, "ok", s)
    End Function

    ''' <summary>The outside carrier's state of the trip on the platform (e.g. 未接单, 已接单, 已完成); "" when it has none.</summary>
    Public Shared Function GetWaixieTransStatus(ByVal transId As Object) As String
        Return Ask("api4.php", "getWaixieTransStatus", {"tms_trans_id", Convert.ToString(transId)})
    End Function
#End Region

End Class
