' A modal form for editing one check item and its list of sub-items. Load builds an ITEM table
' holding a single row and an empty SUBITEM table. When itemId is set, it fills both from a GET
' request that returns JSON with "item" and "subitem". Picking a customer reloads the brand
' choices, and the Add and Delete buttons change SUBITEM rows in the grid. Save checks the fields
' and POSTs JSON: the whole DataSet for a new item, or the item plus only the changed sub-items,
' each tagged with its row state, for an edit. It closes with OK only when the reply is "ok".
Imports System.Windows.Forms
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports TMS.GUI.Control

Imports TMS.GUI.LogixConnector
Imports System.Text
Imports DevExpress.XtraGrid.Columns

Imports System.Data
Imports System.Net
Imports System.IO
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class frmCheckCarSet

    ''' <summary>
    ''' The caller sets this before the form loads. Empty means a new item; any other value makes
    ''' Load fetch that item and makes Save send the "edit" payload.
    ''' </summary>
    Public itemId As String = ""

    ''' <summary>
    ''' Used only as GROUP_ID of the blank item row; when an item is loaded, the server's value
    ''' overwrites it.
    ''' </summary>
    Dim groupId As String = GetGmConfig(GmConfig.CREATE_GROUP_ID)

    Dim ds As New DataSet
    ''' <summary>
    ''' While true, edtCustomer_SelectedValueChanged keeps the current brand text instead of
    ''' blanking it; it turns false only at the end of Load.
    ''' </summary>
    Dim justLoad As Boolean = True

    Private Sub frmCheckCarSet_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

        initCustomer()

        ' Columns are added by name only, so each one is typed String.
        Dim itemTable As New DataTable("ITEM")
        itemTable.Columns.Add("ID")
        itemTable.Columns.Add("GROUP_ID")
        itemTable.Columns.Add("CHECK_ITEM")
        itemTable.Columns.Add("B_CAR_TRUCK")
        itemTable.Columns.Add("SEQ_NO")
        itemTable.Columns.Add("CUSTOMER")
        itemTable.Columns.Add("BRAND")

        ' The form always works on exactly one ITEM row; the load and save code both use Rows(0).
        Dim itemRow As DataRow = itemTable.NewRow
        itemRow("GROUP_ID") = groupId
        itemTable.Rows.Add(itemRow)

        Dim subitemTable As New DataTable("SUBITEM")
        subitemTable.Columns.Add("ID")
        subitemTable.Columns.Add("ITEM_ID")
        subitemTable.Columns.Add("CHECK_SUBITEM")
        subitemTable.Columns.Add("SEQ_NO")
        subitemTable.Columns.Add("CHECK_TYPE")
        subitemTable.Columns.Add("MIN_RECORD")

        ds.Tables.Add(itemTable)
        ds.Tables.Add(subitemTable)

        If itemId <> "" Then

            ' The reply must be a JSON object whose "item" is an object and whose "subitem" is an
            ' array of objects with the same column names as the tables above.
            Dim uriString As String = VendorUrl("https://tms.example/tms/server/client/checkcar.php?fun=getItemDetail&itemId=" + itemId)
            Dim uri As New Uri(uriString)

            Dim request As HttpWebRequest = WebRequest.CreateDefault(uri)
            request.Method = "GET"
            Dim content As String
            Using response As HttpWebResponse = request.GetResponse()
                Dim s As Stream = response.GetResponseStream()
                Using sr As New StreamReader(s)
                    content = sr.ReadToEnd()
                End Using
            End Using

            Dim contentObj As JObject = JsonConvert.DeserializeObject(content)

            Dim itemObj As JObject = contentObj.GetValue("item")
            ds.Tables("ITEM").Rows(0)("ID") = itemObj("ID")
            ds.Tables("ITEM").Rows(0)("GROUP_ID") = itemObj("GROUP_ID")
            ds.Tables("ITEM").Rows(0)("CHECK_ITEM") = itemObj("CHECK_ITEM")
            ds.Tables("ITEM").Rows(0)("B_CAR_TRUCK") = itemObj("B_CAR_TRUCK")
            ds.Tables("ITEM").Rows(0)("SEQ_NO") = itemObj("SEQ_NO")
            ds.Tables("ITEM").Rows(0)("CUSTOMER") = itemObj("CUSTOMER")
            ds.Tables("ITEM").Rows(0)("BRAND") = itemObj("BRAND")

            Dim subitemObj As JArray = contentObj.GetValue("subitem")
            For Each subitem As JObject In subitemObj

                Dim subitemRow As DataRow = ds.Tables("SUBITEM").NewRow
                subitemRow("ID") = subitem("ID")
                subitemRow("ITEM_ID") = subitem("ITEM_ID")
                subitemRow("CHECK_SUBITEM") = subitem("CHECK_SUBITEM")
                subitemRow("SEQ_NO") = subitem("SEQ_NO")
                subitemRow("CHECK_TYPE") = subitem("CHECK_TYPE")
                subitemRow("MIN_RECORD") = subitem("MIN_RECORD")

                ds.Tables("SUBITEM").Rows.Add(subitemRow)

            Next
        End If

        ' Marks every loaded row Unchanged, so that GetChanges on save returns only rows the user
        ' added, edited or deleted after this point.
        ds.AcceptChanges()

        BindFields(Me, ds)

        grdList.DataSource = ds.Tables("SUBITEM")

        justLoad = False

    End Sub

    Private Sub initCustomer()

        ' nvl(customer,0)=1 keeps only accounts flagged as customers; rows whose flag is null
        ' count as 0 and are left out.
        Dim sql As String = "select accounts_sname from s_accounts where nvl(customer,0)=1 order by accounts_sname"
        Dim ds As DataSet = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", sql)

        ' The leading blank entry lets the user choose no customer, which leaves the brand list
        ' with only its blank entry.
        edtCustomer.Properties.Items.Add("")
        For Each dr As DataRow In ds.Tables(0).Rows

            edtCustomer.Properties.Items.Add(dr("ACCOUNTS_SNAME").ToString)

        Next

    End Sub

    Private Sub edtCustomer_SelectedValueChanged(sender As System.Object, e As System.EventArgs) Handles edtCustomer.SelectedValueChanged

        ' The brand list is rebuilt from scratch on every customer change, so brands of a
        ' previously chosen customer never linger.
        edtBrand.Properties.Items.Clear()

        If Not justLoad Then
            edtBrand.Text = ""
        End If

        edtBrand.Properties.Items.Add("")

        Dim customer As String = edtCustomer.Text
        If customer <> "" Then

            ' Single quotes in the name are doubled so the name stays inside one SQL string
            ' literal.
            Dim strSql = "select distinct brand from s_accounts_brand where accounts_id=" & _
                         "(select accounts_id from s_accounts where accounts_sname='" & customer.Replace("'", "''") & "') order by brand"

            Dim brandDs As DataSet = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", strSql)
            For Each dr As DataRow In brandDs.Tables(0).Rows

                edtBrand.Properties.Items.Add(dr("BRAND").ToString)

            Next

        End If

    End Sub

    Private Sub btnAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnAdd.Click

        ' The new row starts with every column null and RowState Added, so Save rejects it until
        ' it is filled and, in edit mode, sends it as "Added".
        Dim subitemRow As DataRow = ds.Tables("SUBITEM").NewRow
        ds.Tables("SUBITEM").Rows.Add(subitemRow)

    End Sub

    Private Sub btnDel_Click(sender As System.Object, e As System.EventArgs) Handles btnDel.Click

        Dim selectRow As DataRow = GetSelectDataRow(grdList)
        If selectRow Is Nothing Then
            Return
        End If

        ' On a row loaded from the server this only marks it Deleted, so edit mode can still send
        ' its ID. On a row added since load it removes the row outright, so nothing is sent for
        ' it.
        selectRow.Delete()

    End Sub

    Private Sub CSaveButton1_Click(sender As System.Object, e As System.EventArgs) Handles CSaveButton1.Click

        If edtCheckItem.Text = "" Then
            MessageBox.Show("点检项目未填")
            Return
        End If

        If edtBCarTruck.Text = "" Then
            MessageBox.Show("轿运车/商品车未选")
            Return
        End If

        If edtSeqNo.Text = "" Then
            MessageBox.Show("排序号未填")
            Return
        End If

        For i As Integer = 0 To ds.Tables("SUBITEM").Rows.Count - 1

            ' Deleted rows are skipped, because reading the current values of a deleted row
            ' throws.
            If ds.Tables("SUBITEM").Rows(i).RowState <> DataRowState.Deleted Then

                If ds.Tables("SUBITEM").Rows(i)("SEQ_NO").ToString = "" Then
                    MessageBox.Show("具体事项有排序号未填")
                    Return
                End If

                If ds.Tables("SUBITEM").Rows(i)("CHECK_SUBITEM").ToString = "" Then
                    MessageBox.Show("有具体事项未填")
                    Return
                End If

                If ds.Tables("SUBITEM").Rows(i)("CHECK_TYPE").ToString = "" Then
                    MessageBox.Show("有上传类型未选")
                    Return
                End If

                ' MIN_RECORD is required only when the check type contains 视频; other types may
                ' leave it blank.
                If ds.Tables("SUBITEM").Rows(i)("CHECK_TYPE").ToString.Contains("视频") AndAlso _
                    ds.Tables("SUBITEM").Rows(i)("MIN_RECORD").ToString = "" Then

                    MessageBox.Show("上传类型" + ds.Tables("SUBITEM").Rows(i)("CHECK_TYPE").ToString + "，录制视频最少秒数未填")
                    Return

                End If

            End If

        Next

        Dim type As String = ""
        Dim saveData As New DataSet
        ' For a new item the full copy is sent, including sub-item rows whose ID is still empty.
        If itemId = "" Then

            type = "new"
            saveData = ds.Copy

        Else

            type = "edit"

            ' GetChanges returns Nothing when no sub-item changed; the ITEM table is still sent
            ' below.
            Dim changes As DataTable = ds.Tables("SUBITEM").GetChanges
            Dim saveSubitem As DataTable = ds.Tables("SUBITEM").Clone
            ' SAVE_STATUS carries the RowState name, so it is one of "Added", "Modified" or
            ' "Deleted".
            saveSubitem.Columns.Add("SAVE_STATUS")
            If Not changes Is Nothing Then
                For Each dr As DataRow In changes.Rows
                    Dim newDr As DataRow = saveSubitem.NewRow
                    newDr("SAVE_STATUS") = dr.RowState.ToString
                    If dr.RowState = DataRowState.Deleted Then
                        ' A deleted row has only its Original version, so only its ID is sent.
                        newDr("ID") = dr("ID", DataRowVersion.Original).ToString
                    Else
                        newDr("ID") = dr("ID").ToString
                        newDr("ITEM_ID") = dr("ITEM_ID").ToString
                        newDr("CHECK_SUBITEM") = dr("CHECK_SUBITEM").ToString
                        newDr("SEQ_NO") = dr("SEQ_NO").ToString
                        newDr("CHECK_TYPE") = dr("CHECK_TYPE").ToString
                        newDr("MIN_RECORD") = dr("MIN_RECORD").ToString
                    End If
                    saveSubitem.Rows.Add(newDr)
                Next
            End If
            saveSubitem.AcceptChanges()

            ' The item row is copied whole every time, so edits to item fields are sent even when
            ' no sub-item changed.
            saveData.Tables.Add(ds.Tables("ITEM").Copy)
            saveData.Tables.Add(saveSubitem)

        End If

        Dim jSetting As New JsonSerializerSettings
        jSetting.StringEscapeHandling = StringEscapeHandling.EscapeNonAscii
        Dim itemSerialize As String = JsonConvert.SerializeObject(saveData, jSetting)

        Dim uriString As String = VendorUrl("https://tms.example/tms/server/client/checkcar.php?fun=saveItem&type=" + type)
        Dim request As HttpWebRequest = WebRequest.Create(uriString)
        Dim postData As String = itemSerialize
        Dim byteData As Byte() = Encoding.UTF8.GetBytes(postData)

        request.Method = "POST"
        request.ContentType = "application/x-www-form-urlencoded"
        ' This is the byte count of the UTF-8 body, not the character count of the JSON string.
        request.ContentLength = byteData.Length
        Dim responseData As String
        Using reqStream As Stream = request.GetRequestStream()
            reqStream.Write(byteData, 0, byteData.Length)
        End Using

        Using response As HttpWebResponse = request.GetResponse()
            Using sr As New StreamReader(response.GetResponseStream())
                responseData = sr.ReadToEnd()
            End Using
        End Using

        ' Only the exact reply "ok" counts as success; any other text, even "ok" with trailing
        ' whitespace, shows the failure message and keeps the form open.
        If responseData = "ok" Then
            DialogResult = Windows.Forms.DialogResult.OK
        Else
            MessageBox.Show("保存失败")
        End If

    End Sub

    Private Sub CCloseButton1_Click(sender As System.Object, e As System.EventArgs) Handles CCloseButton1.Click
        ' Closing with Cancel sends nothing, and any unsaved edits in the DataSet are discarded
        ' with the form.
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

End Class
