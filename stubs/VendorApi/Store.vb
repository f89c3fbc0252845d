' Stand-in for the vendor server's database: one JSON file per collection (an array of row objects, values kept as
' strings as the vendor's PHP sent them) under <working folder>/vendorapi, plus the uploaded files in vendorapi/files.
' Collections the driver app, the GPS provider or the vendor fill (driver, checkcar_car, checkcar_result, appcharge,
' baodao_office, baodao, gps, region, carweight, searchtype, chargetype rows with CGID "") are read from these files as they are.
' A collection with no file yet is read from the seed the service ships (seed/<name>.json beside VendorApi.exe): searchtype,
' the vendor's list of the program's built-in search panels.
Imports System.Runtime.CompilerServices

Public Module Store
    Public ReadOnly Folder As String = IO.Path.GetFullPath("vendorapi")

    Public Function Parse(text As String) As JToken
        Return JsonConvert.DeserializeObject(Of JToken)(text, New JsonSerializerSettings With {.DateParseHandling = DateParseHandling.None})
    End Function

    ''' <summary>The rows of a collection, read from its file, else from its seed (none when there is neither).</summary>
    Public Function Rows(name As String) As List(Of JObject)
        Dim file As String = IO.Path.Combine(Folder, name & ".json")
        If Not IO.File.Exists(file) Then file = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "seed", name & ".json")
        If Not IO.File.Exists(file) Then Return New List(Of JObject)
        Return Parse(IO.File.ReadAllText(file)).Cast(Of JObject).ToList()
    End Function

    Public Sub Save(name As String, list As List(Of JObject))
        IO.Directory.CreateDirectory(Folder)
        IO.File.WriteAllText(IO.Path.Combine(Folder, name & ".json"), New JArray(list).ToString(Formatting.Indented))
    End Sub

    ''' <summary>The next ID of a collection: never given before (the last one is kept in ids.json), above any in the rows.</summary>
    Public Function NextId(name As String, list As List(Of JObject)) As String
        Dim file As String = IO.Path.Combine(Folder, "ids.json")
        Dim ids As JObject = If(IO.File.Exists(file), Parse(IO.File.ReadAllText(file)), New JObject)
        Dim id As Long = Math.Max(CLng(Val(ids.Value(Of String)(name))), If(list.Count = 0, 0, list.Max(Function(r) CLng(Val(r.S("ID")))))) + 1
        ids(name) = CStr(id)
        IO.Directory.CreateDirectory(Folder)
        IO.File.WriteAllText(file, ids.ToString(Formatting.Indented))
        Return CStr(id)
    End Function

    ''' <summary>A file of vendorapi/files (photos the app uploaded), or Nothing.</summary>
    Public Function ReadFile(name As String) As Byte()
        Dim file As String = IO.Path.Combine(Folder, "files", IO.Path.GetFileName(Uri.UnescapeDataString(name)))
        Return If(IO.File.Exists(file), IO.File.ReadAllBytes(file), Nothing)
    End Function

    ''' <summary>A field as text ("" when missing or null).</summary>
    <Extension>
    Public Function S(o As JObject, key As String) As String
        Dim t As JToken = o(key)
        Return If(t Is Nothing OrElse t.Type = JTokenType.Null, "", t.ToString())
    End Function

    ''' <summary>A row sent by the program (a serialized DataRow) as stored: every value as text, nulls kept.</summary>
    Public Function Flat(o As JObject) As JObject
        Dim r As New JObject
        For Each p As JProperty In o.Properties()
            r(p.Name) = If(p.Value.Type = JTokenType.Null OrElse TypeOf p.Value IsNot JValue, p.Value, New JValue(CType(p.Value, JValue).ToString(Globalization.CultureInfo.InvariantCulture)))
        Next
        Return r
    End Function

    Public Function Obj(ParamArray pairs As Object()) As JObject
        Dim o As New JObject
        For i As Integer = 0 To pairs.Length - 1 Step 2
            o(CStr(pairs(i))) = If(TypeOf pairs(i + 1) Is JToken, CType(pairs(i + 1), JToken), New JValue(pairs(i + 1)))
        Next
        Return o
    End Function
End Module
