' Stand-in for the vendor's GPS service (gps.php, app/gps.php, SendGPSTrack/GPSTrackAct.php and the GPSTrack.php page):
' the last position of each truck as the GPS provider reports it (collection gps: GID, TRUCK_NO, ADDRESS, SPEED,
' PROVINCE, CITY, GPS_TIME), and the GPS-track feature switch (see Program.vb). A truck's GPS box (or the provider on its
' behalf) reports a position with gps.php?fun=setLocation&gid=..&truckNo=..&address=..[&speed=&province=&city=&gpsTime=],
' which replaces that truck's last position.
Public Module Gps
    Public Function Handle(rq As Req) As Object
        Select Case rq.Fun
            Case "getPrivilege" : Return GetPrivilege("gpstrack", rq("groupId"))
            Case "setPrivilege" : Return SetPrivilege("gpstrack", rq)
            Case "getGroupCar2"
                Dim data As New JArray
                For Each r In Store.Rows("gps").Where(Function(x) x.S("GID") = rq("gid"))
                    data.Add(Obj("carno", r.S("TRUCK_NO"), "address", r.S("ADDRESS"), "speed", r.S("SPEED"), "province", r.S("PROVINCE"), "city", r.S("CITY")))
                Next
                Return Obj("code", "1", "data", data)
            Case "setLocation"
                If rq("truckNo") = "" Then Return Obj("code", "0", "msg", "truckNo")
                Dim rows = Store.Rows("gps").Where(Function(r) Not (r.S("GID") = rq("gid") AndAlso r.S("TRUCK_NO") = rq("truckNo"))).ToList()
                rows.Add(Obj("GID", rq("gid"), "TRUCK_NO", rq("truckNo"), "ADDRESS", rq("address"), "SPEED", rq("speed"), "PROVINCE", rq("province"), "CITY", rq("city"),
                             "GPS_TIME", If(rq("gpsTime") <> "", rq("gpsTime"), Date.Now.ToString("yyyy-MM-dd HH:mm:ss"))))
                Store.Save("gps", rows)
                Return Obj("code", "1")
            Case "getLocation" ' trcukNos='A1','B2'
                Dim trucks = rq("trcukNos").Split(","c).Select(Function(t) t.Trim().Trim("'"c)).ToList()
                Return New JArray(Store.Rows("gps").Where(Function(r) trucks.Contains(r.S("TRUCK_NO"))).Select(Function(r) Obj("TRUCK_NO", r.S("TRUCK_NO"), "ADDRESS", r.S("ADDRESS"))))
        End Select
        If rq.Path.EndsWith("GPSTrack.php", StringComparison.OrdinalIgnoreCase) AndAlso rq("para") <> "" Then Return TrackPage(rq("para"))
        Return Nothing
    End Function

    ''' <summary>The page frmTransEdit opens: para is Base64 of the URL-encoded "&amp;tmsTransId=..&amp;groupId=..&amp;baiduGPSName=..".</summary>
    Private Function TrackPage(para As String) As String
        Dim p = Web.HttpUtility.ParseQueryString(Web.HttpUtility.UrlDecode(Text.Encoding.UTF8.GetString(Convert.FromBase64String(para))))
        Dim truck As String = p("baiduGPSName")
        Dim pos As JObject = Store.Rows("gps").LastOrDefault(Function(r) r.S("TRUCK_NO") = truck)
        Dim enc = Function(s As String) Web.HttpUtility.HtmlEncode(s)
        Return "<!DOCTYPE html><html><head><meta charset=""utf-8""><title>GPS</title></head><body>" &
            "<p>派车单 " & enc(p("tmsTransId")) & " · " & enc(truck) & "</p><p>" &
            If(pos Is Nothing, "没有定位数据", enc(pos.S("PROVINCE") & pos.S("CITY") & " " & pos.S("ADDRESS") & "（车速：" & pos.S("SPEED") & "） " & pos.S("GPS_TIME"))) &
            "</p></body></html>"
    End Function
End Module
