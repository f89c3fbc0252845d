' Stand-in for the vendor's driver check-in queue API (baodao.php): a company's offices (collection baodao_office: ID,
' GROUP_ID, OFFICE_NAME) and the drivers queued at each (collection baodao: ID, OFFICE_ID, SEQ_NO, DRIVER_ID,
' DRIVER_NAME, TRUCK_NO; drivers check in from the app). editSeq moves a driver in the queue; inOutBaodao (for the
' missing BizHelper.InOutBaodao) takes a trip's new driver out of the queue and puts its former driver back.
Public Module Baodao
    Public Function Handle(rq As Req) As Object
        Select Case rq.Fun
            Case "getOfficeList"
                Return Obj("list", New JArray(Store.Rows("baodao_office").Where(Function(r) r.S("GROUP_ID") = rq("groupId"))))
            Case "getBaodaoTMS"
                Return Obj("list", New JArray(Queue(Store.Rows("baodao"), rq("officeId"))))
            Case "editSeq" : Return Move(rq("oldId"), rq("newId"))
            Case "inOutBaodao" : Return InOut(rq("newId"), rq("oldId"), rq("transId"))
        End Select
        Return Nothing
    End Function

    Private Function Queue(all As List(Of JObject), officeId As String) As List(Of JObject)
        Return all.Where(Function(r) r.S("OFFICE_ID") = officeId).OrderBy(Function(r) Val(r.S("SEQ_NO"))).ToList()
    End Function

    ''' <summary>The driver oldId takes the place of newId; those between move up or down one; the queue keeps its numbers.</summary>
    Private Function Move(oldId As String, newId As String) As Object
        Dim all = Store.Rows("baodao")
        Dim moved As JObject = all.FirstOrDefault(Function(r) r.S("ID") = oldId)
        If moved Is Nothing Then Return "no driver " & oldId
        Dim q = Queue(all, moved.S("OFFICE_ID"))
        Dim target As Integer = q.FindIndex(Function(r) r.S("ID") = newId)
        If target < 0 Then Return "no driver " & newId
        Dim seqs = q.Select(Function(r) r.S("SEQ_NO")).ToList()
        q.Remove(moved) : q.Insert(target, moved)
        For i As Integer = 0 To q.Count - 1 : q(i)("SEQ_NO") = seqs(i) : Next
        Store.Save("baodao", all)
        Return "ok"
    End Function

    Private Function InOut(newDriverId As String, oldDriverId As String, transId As String) As Object
        Dim all = Store.Rows("baodao"), out = Store.Rows("baodao_out")
        For Each r In all.Where(Function(x) newDriverId <> "" AndAlso x.S("DRIVER_ID") = newDriverId).ToList()
            all.Remove(r) : r("TRANS_ID") = transId : out.Add(r)
        Next
        For Each r In out.Where(Function(x) oldDriverId <> "" AndAlso x.S("DRIVER_ID") = oldDriverId AndAlso x.S("TRANS_ID") = transId).ToList()
            out.Remove(r) : r.Remove("TRANS_ID")
            Dim q = Queue(all, r.S("OFFICE_ID"))
            r("SEQ_NO") = CStr(If(q.Count = 0, 0, Val(q.Last().S("SEQ_NO"))) + 1)
            all.Add(r)
        Next
        Store.Save("baodao", all) : Store.Save("baodao_out", out)
        Return "ok"
    End Function
End Module
