' Stand-in for the map service's region search (api.map.baidu.com/api_region_search/v1/), answered from the program's
' region tables copied into the store (collection region: CODE, NAME, FATHER = the parent's CODE, "" for a province),
' as HAT_PROVINCE / HAT_CITY / HAT_AREA hold them; no DB access. Levels: 1 province, 2 city, 3 district. Address answers
' api.php fun=getAddress (BizHelper.getApiAddress) from the same rows.
Public Module RegionSearch
    Public Function Handle(rq As Req) As Object
        Dim all = Store.Rows("region")
        Dim kw As String = rq("keyword")
        Dim hits = all.Where(Function(r) r.S("NAME") = kw).ToList()
        If hits.Count = 0 AndAlso kw <> "" Then hits = all.Where(Function(r) r.S("NAME").StartsWith(kw)).ToList()
        Return Obj("status", 0, "message", "ok", "result_size", hits.Count,
                   "districts", New JArray(hits.Select(Function(h) Node(all, h, If(rq("sub_admin") = "", 0, CInt(Val(rq("sub_admin"))))))))
    End Function

    ''' <summary>The province, city and district of the region a place names (by name, else by the start of a name).</summary>
    Public Function Address(place As String) As JObject
        Dim all = Store.Rows("region")
        Dim r As JObject = If(all.FirstOrDefault(Function(x) x.S("NAME") = place), all.FirstOrDefault(Function(x) place <> "" AndAlso x.S("NAME").StartsWith(place)))
        If r Is Nothing Then Return Obj("status", "没有找到" & place)
        Dim chain As New List(Of String)
        Do While r IsNot Nothing AndAlso chain.Count < 3
            chain.Insert(0, r.S("NAME"))
            Dim f As String = r.S("FATHER")
            r = If(f = "", Nothing, all.FirstOrDefault(Function(x) x.S("CODE") = f))
        Loop
        chain.AddRange({"", ""})
        Return Obj("status", "ok", "province", chain(0), "city", chain(1), "district", chain(2))
    End Function

    Private Function Node(all As List(Of JObject), r As JObject, depth As Integer) As JObject
        Dim level As Integer = 1, f As String = r.S("FATHER")
        Do While f <> "" AndAlso level < 3
            level += 1
            Dim parent As JObject = all.FirstOrDefault(Function(x) x.S("CODE") = f)
            f = If(parent Is Nothing, "", parent.S("FATHER"))
        Loop
        Dim children As New JArray
        If depth > 0 Then
            For Each c In all.Where(Function(x) x.S("FATHER") = r.S("CODE")) : children.Add(Node(all, c, depth - 1)) : Next
        End If
        Return Obj("code", r.S("CODE"), "name", r.S("NAME"), "level", level, "districts", children)
    End Function
End Module
