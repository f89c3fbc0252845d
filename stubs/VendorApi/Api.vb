' Stand-in for the vendor's general API (api.php, api4.php, api7.php): shared grid plans, built-in search modules,
' the expense app's charge types, the trips pushed to the driver app / mini-program with their cars and the drivers'
' expense claims, app drivers, outside carriers (外协), "documents returned" status sync, and the SMS reminder gateway
' (messages are recorded, not sent). Calls only Freight's BizHelper makes are marked "BizHelper": it pushes a trip (to the
' app or to an outside carrier, whose APP_WAIXIE_ID goes with the trip) with synTransAndVin as frmPayOil does.
Imports System.Text.RegularExpressions

Public Module Api
    ''' <summary>GetApproveList's per-kind sums: column → claimed charge name.</summary>
    Private ReadOnly ApproveSums As New Dictionary(Of String, String) From {
        {"XLF", "修理费"}, {"ZD_XLF", "修理费"}, {"BAF", "保安费"}, {"RAOLU", "绕路里程"}, {"ZSF", "质损费"}, {"LH_ZSF", "质损费"},
        {"FK", "罚款"}, {"ZD_FK", "罚款"}, {"ZHONGTAO", "大车费用"}, {"ZD_FDZ", "罚款带路装车备品"}}
    Private ReadOnly WaixieFields As String() = {"WAIXIE_NAME", "WAIXIE_MOBILE", "PWD", "WAIXIE_MAN", "B_DISABLE"}
    ''' <summary>The fields of a claim record (collection appcharge): synCharge stores each claim with all of them.</summary>
    Private ReadOnly ChargeFields As String() = {"ID", "TRANS_ID", "MAIN_TYPE", "CHARGE_NAME", "AMOUNT", "DEL", "METERS_Z", "METERS_K", "OIL", "DM_DAY",
        "REMARK", "CHARGE_IMG", "CHARGE_IMG2", "B_DEL", "CREATE_DATE"}

    Public Function Handle(rq As Req) As Object
        Select Case rq.Fun
            ' grid plans (ucGridSetting / frmGridSetting upload, frmPlan lists and downloads)
            Case "UploadPlan"
                Dim plans = Store.Rows("plan")
                plans.Add(Obj("ID", NextId("plan", plans), "CREATE_BY", rq("CREATE_BY"), "PLAN_NAME", rq("PLAN_NAME"), "PLAN_TYPE", rq("PLAN_TYPE"),
                              "PLAN_INFO", rq("PLAN_INFO"), "MY_NAME", rq("MY_NAME"), "CREATE_DATE", Now.ToString("yyyy-MM-dd HH:mm:ss")))
                Store.Save("plan", plans)
                Return Obj("status", "ok")
            Case "GetPlanList"
                Return Obj("list", New JArray(Store.Rows("plan").Where(Function(r) rq("PLAN_TYPE") = "" OrElse r.S("PLAN_TYPE") = rq("PLAN_TYPE")).OrderByDescending(Function(r) Val(r.S("ID")))))
            Case "GetSearchTypeList"
                Return Obj("list", New JArray(Store.Rows("searchtype")))
            ' charge types of the expense app: the company's choice (CGID), else the vendor's list (CGID "") unselected
            Case "getChargeTypeList"
                Dim all = Store.Rows("chargetype")
                Dim own = all.Where(Function(r) r.S("CGID") = rq("cgid")).ToList()
                If own.Count = 0 Then own = all.Where(Function(r) r.S("CGID") = "").Select(Function(r) Obj("ID", r.S("ID"), "CGID", rq("cgid"), "CHARGE_TYPE", r.S("CHARGE_TYPE"), "MAIN_TYPE", r.S("MAIN_TYPE"), "B_SEL", "0")).ToList()
                Return Obj("status", "ok", "chargeType", New JArray(own))
            Case "SaveChargeType"
                Dim all = Store.Rows("chargetype")
                all.RemoveAll(Function(r) r.S("CGID") = rq("cgid"))
                For Each c As JObject In rq.Json()
                    Dim row As JObject = Flat(c)
                    row("CGID") = rq("cgid")
                    If row.S("ID") = "" Then row("ID") = NextId("chargetype", all)
                    all.Add(row)
                Next
                Store.Save("chargetype", all)
                Return Obj("status", "ok")
            ' drivers registered in the app (collection driver: ID, GROUP_ID, NAME, TRUCK_NO, MOBILE)
            Case "getGroupDriver"
                Return Obj("driverList", New JArray(Store.Rows("driver").Where(Function(r) r.S("GROUP_ID") = rq("group_id"))))
            Case "checkDriver"
                Dim d As JObject = Store.Rows("driver").FirstOrDefault(Function(r) r.S("GROUP_ID") = rq("group_id") AndAlso r.S("ID") = rq("driver_id"))
                Return Obj("driver", If(d Is Nothing, CType(New JValue(""), JToken), d))
            ' trips pushed to the app (frmPayOil / BizHelper.SendWeiXinOne, SendWaixieOne): a serialized DataSet {IFM_JOB_TRANS, IFM_PRE_LIST}
            Case "synTransAndVin" : Return SyncTrip(rq.Json())
            Case "getTransAndVin"
                If Trip(rq("tms_trans_id")) Is Nothing Then Return Obj("status", "派车单未发送")
                Return Obj("status", "ok", "vin", New JArray(Store.Rows("appvin").Where(Function(r) r.S("TRANS_ID") = rq("tms_trans_id"))))
            Case "delTrans" ' BizHelper.DeleteWeixinJson: withdraw a pushed trip
                Dim trips = Store.Rows("apptrans")
                If trips.RemoveAll(Function(r) r.S("TRANS_ID") = rq("tms_trans_id")) = 0 Then Return "no trans " & rq("tms_trans_id")
                Store.Save("apptrans", trips)
                For Each name In {"appvin", "appcharge"}
                    Dim rows = Store.Rows(name)
                    rows.RemoveAll(Function(r) r.S("TRANS_ID") = rq("tms_trans_id"))
                    Store.Save(name, rows)
                Next
                Return "ok"
            Case "getWaixieTransStatus" ' BizHelper.GetWaixieTransStatus: "" when the trip was not pushed
                Dim t As JObject = Trip(rq("tms_trans_id"))
                Return If(t Is Nothing, "", t.S("WAIXIE_STATUS"))
            ' the drivers' expense claims on a pushed trip (collection appcharge, written by the app and by synCharge)
            Case "getTransAndCharges"
                Dim t As JObject = Trip(rq("tms_trans_id"))
                If t Is Nothing Then Return New JObject
                Return Obj("trans", t, "charges", New JArray(Charges(t.S("TRANS_ID"))))
            Case "GetExpenseAmount"
                Dim t As JObject = Trip(rq("TRANS_ID"))
                If t Is Nothing Then Return New JObject
                t("AMOUNT") = CStr(Charges(t.S("TRANS_ID")).Sum(Function(c) Val(c.S("AMOUNT"))))
                Return Obj("trans", t)
            Case "ChargeApprove"
                Dim id As String = rq("TRANS_ID").Trim("'"c)
                Dim trips = Store.Rows("apptrans")
                Dim t As JObject = trips.FirstOrDefault(Function(r) r.S("TRANS_ID") = id)
                If t Is Nothing Then Return Obj("status", "派车单未同步到小程序")
                t("CHARGE_STATUS") = rq("CHARGE_STATUS") : t("APPROVE_REMARK") = rq("REMARK") : t("APPROVE_BY") = rq("APPROVE_BY")
                Store.Save("apptrans", trips)
                Return Obj("status", "ok")
            Case "synCharge"
                If Trip(rq("transid")) Is Nothing Then Return Obj("status", "派车单未同步到小程序")
                Dim all = Store.Rows("appcharge")
                all.RemoveAll(Function(r) r.S("TRANS_ID") = rq("transid"))
                For Each c As JObject In rq.Json()
                    Dim row As JObject = Flat(c)
                    row("TRANS_ID") = rq("transid")
                    If row.S("ID") = "" Then row("ID") = NextId("appcharge", all)
                    For Each f In ChargeFields.Where(Function(x) row(x) Is Nothing) : row(f) = "" : Next
                    all.Add(row)
                Next
                Store.Save("appcharge", all)
                Return Obj("status", "ok")
            Case "GetApproveList" ' SLIMIT is " AND (TMS_TRANS_ID=1 or TMS_TRANS_ID=2 )"
                Dim list As New JArray
                For Each m As Match In Regex.Matches(rq("SLIMIT"), "TMS_TRANS_ID\s*=\s*'?([^'\s)]+)", RegexOptions.IgnoreCase)
                    If Trip(m.Groups(1).Value) Is Nothing Then Continue For
                    Dim cs = Charges(m.Groups(1).Value)
                    Dim o As JObject = Obj("TMS_TRANS_ID", m.Groups(1).Value, "APP_EXPENSE", CStr(cs.Sum(Function(c) Val(c.S("AMOUNT")))))
                    For Each k In ApproveSums
                        o(k.Key) = CStr(cs.Where(Function(c) c.S("CHARGE_NAME") = k.Value).Sum(Function(c) Val(c.S("AMOUNT"))))
                    Next
                    list.Add(o)
                Next
                Return Obj("trans", list)
            ' outside carriers (外协) of a company (ucWaixie/frmWaixie through BizHelper; frmSelectDriver, frmTransEditNew)
            Case "getWaixie" ' all=1 also lists disabled ones (the management list)
                Dim list As New JArray
                For Each w In Store.Rows("waixie").Where(Function(r) r.S("GROUP_ID") = rq("group_id") AndAlso (rq("all") = "1" OrElse r.S("B_DISABLE") <> "1"))
                    w("WAIXIE_ID") = w.S("ID") : w("GROUP_NAME") = w.S("WAIXIE_NAME") : w("GROUP_TITLE") = w.S("WAIXIE_NAME")
                    w("GROUP_TEL") = w.S("WAIXIE_MOBILE") : w("GROUP_ADDRESS") = ""
                    list.Add(w)
                Next
                Return Obj("waixieList", list)
            Case "addWaixie", "updateWaixie" ' BizHelper.AddWaixie answers the new ID, UpdateWaixie "ok"
                Dim all = Store.Rows("waixie")
                Dim w As JObject
                If rq.Fun = "addWaixie" Then
                    w = Obj("ID", NextId("waixie", all), "GROUP_ID", rq("group_id")) : all.Add(w)
                Else
                    w = all.FirstOrDefault(Function(r) r.S("ID") = rq("id") AndAlso r.S("GROUP_ID") = rq("group_id"))
                    If w Is Nothing Then Return "no waixie " & rq("id")
                End If
                For Each f In WaixieFields : w(f) = rq(f) : Next
                Store.Save("waixie", all)
                Return If(rq.Fun = "addWaixie", w.S("ID"), "ok")
            Case "delWaixie" ' BizHelper.DeleteWaixie
                Dim all = Store.Rows("waixie")
                If all.RemoveAll(Function(r) r.S("ID") = rq("id") AndAlso r.S("GROUP_ID") = rq("group_id")) = 0 Then Return "no waixie " & rq("id")
                Store.Save("waixie", all)
                Return "ok"
            ' "documents returned" of a car, for an outside carrier's trip or the own fleet: "" when recorded
            Case "syncWaixieFinishStatus", "syncZiyingFinishStatus"
                If rq("carId") = "" Then Return "carId为空"
                Dim all = Store.Rows("finishstatus")
                all.RemoveAll(Function(r) r.S("KIND") = rq.Fun AndAlso r.S("GROUP_ID") = rq("groupId") AndAlso r.S("CAR_ID") = rq("carId"))
                all.Add(Obj("KIND", rq.Fun, "GROUP_ID", rq("groupId"), "TRANS_ID", rq("transId"), "CAR_ID", rq("carId"), "B_FINISH", rq("bFinish"), "FINISH_DATE", rq("finishDate")))
                Store.Save("finishstatus", all)
                Return ""
            ' order requests sent to the mini program (BizHelper.SendReqList / DeleteReq; collection req: the IFM_PRE_REQ rows)
            Case "sendReqList"
                Dim all = Store.Rows("req")
                For Each q As JObject In rq.Json()
                    Dim row As JObject = Flat(q)
                    row("GROUP_ID") = rq("group_id")
                    all.RemoveAll(Function(r) r.S("ID") = row.S("ID") AndAlso r.S("GROUP_ID") = rq("group_id"))
                    all.Add(row)
                Next
                Store.Save("req", all)
                Return Obj("status", "ok")
            Case "deleteReq" ' a request never sent is not there: nothing to delete
                Dim all = Store.Rows("req")
                all.RemoveAll(Function(r) r.S("ID") = rq("id") AndAlso r.S("GROUP_ID") = rq("group_id"))
                Store.Save("req", all)
                Return Obj("status", "ok")
            ' BizHelper's look-ups: a place's district, city and province (region tables, see RegionSearch.vb) and a car's
            ' weight (collection carweight as the vendor fills it: VIN_PREFIX, CAR_MODEL, WEIGHT in kg)
            Case "getAddress" : Return RegionSearch.Address(rq("address"))
            Case "getCarWeight"
                Dim c As JObject = Store.Rows("carweight").FirstOrDefault(Function(r) (r.S("VIN_PREFIX") <> "" AndAlso rq("vin").StartsWith(r.S("VIN_PREFIX"))) OrElse
                                                                           (r.S("CAR_MODEL") <> "" AndAlso r.S("CAR_MODEL") = rq("car_model")))
                Return If(c Is Nothing, Obj("status", "没有该车型的重量"), Obj("status", "ok", "weight", c.S("WEIGHT")))
            ' SMS reminders (frmUnfinish): recorded in collection sms, listed by getSmsList
            Case "sendUnfinishSms"
                Dim all = Store.Rows("sms")
                For Each m As JObject In rq.Json()
                    Dim row As JObject = Flat(m)
                    row("ID") = NextId("sms", all) : row("GROUP_ID") = rq("groupId") : row("SEND_DATE") = Now.ToString("yyyy-MM-dd HH:mm:ss")
                    all.Add(row)
                Next
                Store.Save("sms", all)
                Return "ok"
            Case "getSmsList"
                Return Obj("list", New JArray(Store.Rows("sms").Where(Function(r) r.S("GROUP_ID") = rq("groupId"))))
        End Select
        Return Nothing
    End Function

    Private Function Trip(transId As String) As JObject
        Return Store.Rows("apptrans").FirstOrDefault(Function(r) r.S("TRANS_ID") = transId)
    End Function

    Private Function Charges(transId As String) As List(Of JObject)
        Return Store.Rows("appcharge").Where(Function(r) r.S("TRANS_ID") = transId).ToList()
    End Function

    ''' <summary>Stores the trip (keeping its app-side CHARGE_STATUS and WAIXIE_STATUS) and its cars: a car with B_DEL
    ''' "1" is dropped. Answers "[TRANS_ID]", which the caller compares with the trip's ID once the brackets are cut.</summary>
    Private Function SyncTrip(data As JToken) As Object
        Dim sent As JObject = If(data("IFM_JOB_TRANS"), New JArray).FirstOrDefault()
        If sent Is Nothing Then Return "没有派车单数据"
        Dim trips = Store.Rows("apptrans"), vins = Store.Rows("appvin")
        Dim id As String = sent.S("TRANS_ID")
        Dim old As JObject = trips.FirstOrDefault(Function(r) r.S("TRANS_ID") = id)
        Dim t As JObject = Flat(sent)
        t("CHARGE_STATUS") = If(old Is Nothing, "0", old.S("CHARGE_STATUS"))
        t("WAIXIE_STATUS") = If(old Is Nothing, "未接单", old.S("WAIXIE_STATUS"))
        trips.Remove(old) : trips.Add(t)
        For Each car As JObject In If(data("IFM_PRE_LIST"), New JArray)
            Dim carId As String = car.S("CAR_ID")
            vins.RemoveAll(Function(r) r.S("TMS_CAR_ID") = carId)
            If car.S("B_DEL") = "1" Then Continue For
            Dim v As JObject = Flat(car)
            v("TMS_CAR_ID") = carId : v("TRANS_ID") = id
            vins.Add(v)
        Next
        Store.Save("apptrans", trips) : Store.Save("appvin", vins)
        Return "[" & id & "]"
    End Function
End Module
