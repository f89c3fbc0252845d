Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.IO

''' <summary>
''' Lists the check items for the configured group from the server in a grid. It lets the user add,
''' edit or delete items, and reloads the grid after each successful change.
''' </summary>
Public Class ucCheckCarSet
    ''' <summary>
    ''' searchData rebuilds this table from scratch on every load and binds it to grdList, so rows
    ''' picked from the grid are rows of this table.
    ''' </summary>
    Public dt As DataTable

    ''' <summary>
    ''' Read once when the control is constructed; every query here is scoped to this group, while
    ''' deletion is addressed by item ID alone.
    ''' </summary>
    Private groupId As String = CommonHelper.GetGmConfig(GmConfig.CREATE_GROUP_ID)

    Private Sub ucCheckCarSet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' With no configured group the handler stops before any request, so neither Panel1 nor
        ' lblNotice is made visible here.
        If groupId = "" Then Return

        Dim uri As New Uri(VendorUrl("https://tms-server.example/tms/server/client/checkcar.php?fun=getPrivilege&groupId=" + groupId))

        Dim request As System.Net.HttpWebRequest = DirectCast(System.Net.WebRequest.CreateDefault(uri), System.Net.HttpWebRequest)
        request.Method = "GET"
        Dim response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
        Dim stream As System.IO.Stream = response.GetResponseStream()
        Dim reader As System.IO.StreamReader = New StreamReader(stream)
        Dim html As String = reader.ReadToEnd()

        ' The privilege reply is plain text, and only the exact body "1" shows the panel and
        ' triggers the first load; any other body, even "1" with surrounding whitespace, shows the
        ' notice instead.
        If html = "1" Then
            Panel1.Visible = True
            searchData()
        Else
            lblNotice.Visible = True
        End If
    End Sub

    Private Sub CSearchButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSearchButton7.Click
        searchData()
    End Sub

    ''' <summary>
    ''' Fetches the item list as JSON and copies it into a fresh DataTable bound to the grid.
    ''' </summary>
    Private Sub searchData()
        Dim uri As New Uri(VendorUrl("https://tms-server.example/tms/server/client/checkcar.php?fun=getItem&groupId=" + groupId))

        Dim request As System.Net.HttpWebRequest = DirectCast(System.Net.WebRequest.CreateDefault(uri), System.Net.HttpWebRequest)
        request.Method = "GET"
        Dim response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
        Dim stream As System.IO.Stream = response.GetResponseStream()
        Dim reader As System.IO.StreamReader = New StreamReader(stream)
        Dim html As String = reader.ReadToEnd()
        reader.Close()
        response.Close()

        ' Expects a JSON object whose "list" property is an array of objects. Each element's seven
        ' named fields are copied into same-named columns, which hold strings because Columns.Add
        ' is given no type.
        Dim obj As JObject = DirectCast(JsonConvert.DeserializeObject(html), JObject)
        Dim items As JArray = obj.GetValue("list")

        dt = New DataTable("list")
        dt.Columns.Add("ID")
        dt.Columns.Add("GROUP_ID")
        dt.Columns.Add("CHECK_ITEM")
        dt.Columns.Add("B_CAR_TRUCK")
        dt.Columns.Add("SEQ_NO")
        dt.Columns.Add("CUSTOMER")
        dt.Columns.Add("BRAND")
        For Each item As JObject In items
            Dim dr As DataRow = dt.NewRow()
            dr("ID") = item("ID")
            dr("GROUP_ID") = item("GROUP_ID")
            dr("CHECK_ITEM") = item("CHECK_ITEM")
            dr("B_CAR_TRUCK") = item("B_CAR_TRUCK")
            dr("SEQ_NO") = item("SEQ_NO")
            dr("CUSTOMER") = item("CUSTOMER")
            dr("BRAND") = item("BRAND")
            dt.Rows.Add(dr)
        Next

        ' Accepting changes makes the freshly loaded rows the unchanged baseline, so none of them
        ' remain in the Added state.
        dt.AcceptChanges()
        grdList.DataSource = dt
    End Sub

    ''' <summary>
    ''' The dialog performs the save; this control only reloads the grid and shows a confirmation
    ''' when it returns OK.
    ''' </summary>
    Private Sub CAddButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAddButton1.Click
        Dim frm As New frmCheckCarSet
        If frm.ShowDialog() = DialogResult.OK Then
            searchData()
            Me.ShowNormalMsg("保存成功")
        End If
        frm.Dispose()
    End Sub

    Private Sub grdList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdList.DoubleClick
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(grdList)
        If dr Is Nothing Then Return

        Dim frm As New frmCheckCarSet
        ' The selected row's ID is passed to the dialog here, whereas the add handler leaves
        ' itemId unset.
        frm.itemId = dr("ID").ToString()
        If frm.ShowDialog() = DialogResult.OK Then
            searchData()
            Me.ShowNormalMsg("保存成功")
        End If
        frm.Dispose()
    End Sub

    Private Sub CDeleteButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CDeleteButton1.Click
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(grdList)
        If dr Is Nothing Then Return

        ' Nothing is sent unless the user confirms with OK.
        If MessageBox.Show("确定删除吗?", "提示", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = DialogResult.OK Then
            Dim uri As New Uri(VendorUrl("https://tms-server.example/tms/server/client/checkcar.php?fun=delItem&itemId=" + dr("ID").ToString()))

            Dim request As System.Net.HttpWebRequest = DirectCast(System.Net.WebRequest.CreateDefault(uri), System.Net.HttpWebRequest)
            request.Method = "GET"
            Dim response As System.Net.HttpWebResponse = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
            Dim stream As System.IO.Stream = response.GetResponseStream()
            Dim reader As System.IO.StreamReader = New StreamReader(stream)
            Dim html As String = reader.ReadToEnd()
            reader.Close()
            response.Close()
            ' Only the exact reply "ok" counts as success; any other body is reported as a failure
            ' and the grid is not reloaded.
            If html = "ok" Then
                searchData()
                Me.ShowNormalMsg("删除成功")
            Else
                Me.ShowAlertMsg("删除失败")
            End If
        End If
    End Sub

End Class
