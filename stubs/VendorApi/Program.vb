' Stand-in for the vendor's web API site (https://…/tms/server/client/*.php, the driver app's and mini-program's server,
' and the map service's region search): a plain HttpListener service on 127.0.0.1 doing the work on its own JSON store.
' Start: VendorApi.exe [port] [--test]. Port from the first argument, else appSettings VendorApiPort, else 8765.
' Routing ignores the host: it matches the last part of the path (checkcar.php, api.php, …) and fun=.
' Feature switches (checkcar.php and SendGPSTrack/GPSTrackAct.php fun=getPrivilege) are the vendor's purchase check and
' stay in force: they answer "0" (not enabled). Only a service started with --test knows
' fun=setPrivilege&groupId=..&value=1 (same two paths), for a test's own call to turn one on; the switch is kept in
' memory only, never stored, so no start, setting or file passes it.
Imports System.Net
Imports System.Collections.Specialized
Imports System.Text
Imports System.Text.RegularExpressions

Module Program
    Public TestMode As Boolean

    Sub Main(args As String())
        TestMode = args.Contains("--test")
        Dim port As String = args.FirstOrDefault(Function(a) Not a.StartsWith("--"))
        If port Is Nothing Then port = System.Configuration.ConfigurationManager.AppSettings("VendorApiPort")
        If String.IsNullOrEmpty(port) Then port = "8765"
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Console.WriteLine("VendorApi on http://127.0.0.1:" & port & "/, store " & Store.Folder & If(TestMode, " (test mode)", ""))
        Do
            Dim ctx = listener.GetContext()
            Try
                Serve(ctx)
            Catch ex As Exception ' a client that went away does not stop the service
                Console.WriteLine(ctx.Request.RawUrl & " -> " & ex.Message)
            End Try
        Loop
    End Sub

    Private Sub Serve(ctx As HttpListenerContext)
        Dim status As Integer = 200, bytes As Byte(), contentType As String = "text/plain; charset=utf-8"
        Try
            Dim rq As New Req(ctx.Request)
            Dim res As Object = Route(rq)
            If res Is Nothing Then
                status = 404 : bytes = Encoding.UTF8.GetBytes("not found")
            ElseIf TypeOf res Is Byte() Then
                bytes = res : contentType = Web.MimeMapping.GetMimeMapping(rq.Path)
            ElseIf TypeOf res Is JToken Then
                bytes = Encoding.UTF8.GetBytes(CType(res, JToken).ToString(Formatting.None)) : contentType = "application/json; charset=utf-8"
            Else
                bytes = Encoding.UTF8.GetBytes(res.ToString())
                If res.ToString().StartsWith("<!DOCTYPE") Then contentType = "text/html; charset=utf-8"
            End If
            Console.WriteLine(ctx.Request.HttpMethod & " " & ctx.Request.RawUrl & " -> " & status)
        Catch ex As Exception
            status = 500 : bytes = Encoding.UTF8.GetBytes(ex.Message)
            Console.WriteLine(ctx.Request.RawUrl & " -> " & ex.ToString())
        End Try
        ctx.Response.StatusCode = status
        ' The program's code never closes its responses; a closed connection frees the client's slot (2 per host).
        ctx.Response.KeepAlive = False
        ctx.Response.ContentType = contentType
        ctx.Response.ContentLength64 = bytes.Length
        ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
        ctx.Response.Close()
    End Sub

    Private Function Route(rq As Req) As Object
        If rq.Path.StartsWith("/files/", StringComparison.OrdinalIgnoreCase) Then Return Store.ReadFile(rq.Path.Substring(7))
        If rq.Path.ToLower().Contains("/api_region_search/") Then Return RegionSearch.Handle(rq)
        Select Case rq.Path.Substring(rq.Path.LastIndexOf("/"c) + 1).ToLower()
            Case "checkcar.php" : Return CheckCar.Handle(rq)
            Case "api.php", "api4.php", "api7.php" : Return Api.Handle(rq)
            Case "baodao.php" : Return Baodao.Handle(rq)
            Case "gps.php", "gpstrackact.php", "gpstrack.php" : Return Gps.Handle(rq)
        End Select
        Return Nothing
    End Function

    ''' <summary>The feature switches (see the top of this file): "1" only after a --test service's setPrivilege.</summary>
    Private ReadOnly switches As New Dictionary(Of String, String)

    Public Function GetPrivilege(kind As String, groupId As String) As String
        Dim v As String = Nothing
        Return If(switches.TryGetValue(kind & "|" & groupId, v), v, "0")
    End Function

    Public Function SetPrivilege(kind As String, rq As Req) As Object
        If Not TestMode Then Return Nothing
        switches(kind & "|" & rq("groupId")) = rq("value")
        Return "ok"
    End Function
End Module

''' <summary>One request: path, fun, query and body; Item reads a value from the query, else from a form body.</summary>
Public Class Req
    Public ReadOnly Path As String, Body As String
    Private ReadOnly query As NameValueCollection
    Private formValues As Dictionary(Of String, String)

    Public Sub New(r As HttpListenerRequest)
        Path = r.Url.AbsolutePath
        query = Web.HttpUtility.ParseQueryString(r.Url.Query, Encoding.UTF8)
        Using sr As New IO.StreamReader(r.InputStream, Encoding.UTF8)
            Body = sr.ReadToEnd()
        End Using
    End Sub

    Public ReadOnly Property Fun As String
        Get
            Return Me("fun")
        End Get
    End Property

    Default Public ReadOnly Property Item(key As String) As String
        Get
            Dim v As String = query(key)
            If v Is Nothing Then Form.TryGetValue(key, v)
            Return If(v, "")
        End Get
    End Property

    ''' <summary>A form body read as PHP does, except that "&amp;" only splits fields when a "NAME=" follows, so raw
    ''' XML entities in an unescaped value (frmGridSetting's plan upload) stay in that value.</summary>
    Public ReadOnly Property Form As Dictionary(Of String, String)
        Get
            If formValues Is Nothing Then
                formValues = New Dictionary(Of String, String)
                If Not Body.TrimStart().StartsWith("{") AndAlso Not Body.TrimStart().StartsWith("[") Then
                    For Each part In Regex.Split(Body, "&(?=[A-Za-z_][A-Za-z0-9_]*=)")
                        Dim i As Integer = part.IndexOf("="c)
                        If i > 0 Then formValues(part.Substring(0, i)) = Web.HttpUtility.UrlDecode(part.Substring(i + 1), Encoding.UTF8)
                    Next
                End If
            End If
            Return formValues
        End Get
    End Property

    ''' <summary>The body as JSON (a serialized DataSet, DataTable or JArray), strings kept as sent.</summary>
    Public Function Json() As JToken
        Return Store.Parse(Body)
    End Function
End Class
