' Stand-in for the vendor's GPS service (gps.php, app/gps.php, SendGPSTrack/GPSTrackAct.php and the GPSTrack.php page):
' the last position of each truck as the GPS provider reports it (collection gps: GID, TRUCK_NO, ADDRESS, SPEED,
' PROVINCE, CITY, GPS_TIME), and the GPS-track feature switch (see Program.vb).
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
