' Stand-in for the vendor's vehicle-inspection API (checkcar.php): a company's inspection items and sub-items
' (saved, read back, deleted), the feature switch (see Program.vb), and the results the driver app reports per trip
' (collections checkcar_car: GROUP_ID, TRANS_ID, CAR_NO, B_CAR_TRUCK, CHECK_CAR_STATUS, CHECK_CAR_DATE; checkcar_result:
' TRANS_ID, CAR_NO, CHECK_SUBITEM_ID, B_TYPE text/image/video, TEXT_CONTENT, FILE_URL, FILE_THUMB_URL).
Public Module CheckCar
    Private ReadOnly ItemFields As String() = {"GROUP_ID", "CHECK_ITEM", "B_CAR_TRUCK", "SEQ_NO", "CUSTOMER", "BRAND"}
    Private ReadOnly SubitemFields As String() = {"CHECK_SUBITEM", "SEQ_NO", "CHECK_TYPE", "MIN_RECORD"}

    Public Function Handle(rq As Req) As Object
        Select Case rq.Fun
            Case "getPrivilege" : Return GetPrivilege("checkcar", rq("groupId"))
            Case "setPrivilege" : Return SetPrivilege("checkcar", rq)
            Case "getItem"
                Return Obj("list", New JArray(Items(rq("groupId"))))
            Case "getItemDetail"
                Dim item As JObject = Store.Rows("checkitem").FirstOrDefault(Function(r) r.S("ID") = rq("itemId"))
                Return Obj("item", If(item, New JObject), "subitem", New JArray(Subitems(rq("itemId"))))
            Case "saveItem" : Return SaveItem(rq)
            Case "delItem"
                Dim items = Store.Rows("checkitem"), subs = Store.Rows("checksubitem")
                If items.RemoveAll(Function(r) r.S("ID") = rq("itemId")) = 0 Then Return "no item " & rq("itemId")
                subs.RemoveAll(Function(r) r.S("ITEM_ID") = rq("itemId"))
                Store.Save("checkitem", items) : Store.Save("checksubitem", subs)
                Return "ok"
            Case "getCheckCarTMS" : Return CheckCarOfTrip(rq("groupId"), rq("transId"))
        End Select
        Return Nothing
    End Function

    Private Function Items(groupId As String) As IEnumerable(Of JObject)
        Return Store.Rows("checkitem").Where(Function(r) r.S("GROUP_ID") = groupId).OrderBy(Function(r) Val(r.S("SEQ_NO")))
    End Function

    Private Function Subitems(itemId As String) As IEnumerable(Of JObject)
        Return Store.Rows("checksubitem").Where(Function(r) r.S("ITEM_ID") = itemId).OrderBy(Function(r) Val(r.S("SEQ_NO")))
    End Function

    ''' <summary>frmCheckCarSet's save: a serialized DataSet {ITEM:[row], SUBITEM:[rows]}; on "edit" each sub-item
    ''' carries SAVE_STATUS Added/Modified/Deleted.</summary>
    Private Function SaveItem(rq As Req) As Object
        Dim data As JToken = rq.Json()
        Dim items = Store.Rows("checkitem"), subs = Store.Rows("checksubitem")
        Dim sent As JObject = data("ITEM")(0)
        Dim id As String = sent.S("ID")
        Dim item As JObject
        If rq("type") = "new" OrElse id = "" Then
            id = NextId("checkitem", items) : item = New JObject : items.Add(item)
        Else
            item = items.FirstOrDefault(Function(r) r.S("ID") = id)
            If item Is Nothing Then Return "no item " & id
        End If
        item("ID") = id
        For Each f In ItemFields : item(f) = sent.S(f) : Next
        For Each sb As JObject In If(data("SUBITEM"), New JArray)
            Dim sid As String = sb.S("ID")
            Select Case sb.S("SAVE_STATUS")
                Case "Deleted"
                    subs.RemoveAll(Function(r) r.S("ID") = sid AndAlso r.S("ITEM_ID") = id)
                    Continue For
                Case "Modified"
                Case Else : sid = ""
            End Select
            Dim row As JObject = subs.FirstOrDefault(Function(r) sid <> "" AndAlso r.S("ID") = sid AndAlso r.S("ITEM_ID") = id)
            If row Is Nothing Then row = Obj("ID", NextId("checksubitem", subs)) : subs.Add(row)
            row("ITEM_ID") = id
            For Each f In SubitemFields : row(f) = sb.S(f) : Next
        Next
        Store.Save("checkitem", items) : Store.Save("checksubitem", subs)
        Return "ok"
    End Function

    ''' <summary>Each car of the trip the app reported, with the company's items for its kind (B_CAR_TRUCK), their
    ''' sub-items and the trip's answers to each sub-item.</summary>
    Private Function CheckCarOfTrip(groupId As String, transId As String) As JArray
        Dim results = Store.Rows("checkcar_result").Where(Function(r) r.S("TRANS_ID") = transId).ToList()
        Dim list As New JArray
        For Each car In Store.Rows("checkcar_car").Where(Function(r) r.S("TRANS_ID") = transId)
            Dim c As JObject = car.DeepClone()
            Dim checkItems As New JArray
            For Each item In Items(groupId).Where(Function(i) i.S("B_CAR_TRUCK") = "" OrElse i.S("B_CAR_TRUCK") = car.S("B_CAR_TRUCK"))
                Dim subs As New JArray
                For Each sb In Subitems(item.S("ID"))
                    Dim so As JObject = sb.DeepClone()
                    so("CHECK_CAR") = New JArray(results.Where(Function(r) r.S("CHECK_SUBITEM_ID") = sb.S("ID")))
                    subs.Add(so)
                Next
                Dim io As JObject = item.DeepClone()
                io("CHECK_SUBITEM") = subs
                checkItems.Add(io)
            Next
            c("CHECK_ITEM") = checkItems
            list.Add(c)
        Next
        Return list
    End Function
End Module
