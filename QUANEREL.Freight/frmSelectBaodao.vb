' A dialog that lists an office's queue of drivers and trucks, lets the user move one entry to
' another sequence number, and returns the chosen row. On load, offices are fetched from the
' server into edtOffice and the local table's columns are defined. Refresh fills that table for
' the selected office and binds it to grdList. Reordering fills EDIT_ID for the affected rows,
' posts the whole table as JSON, then reloads from the server.
Imports TMS.GUI.Control
Imports QUANEREL.Common
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json
Imports System.Text
Imports System.Net
Imports System.IO

Public Class frmSelectBaodao

    ''' <summary>
    ''' Local copy of the queue bound to grdList; its columns are added once in the Load handler,
    ''' and LoadData only clears and refills its rows.
    ''' </summary>
    Dim dt As New DataTable
    Dim MyGroupID As String = CommonHelper.GetGmConfig(GmConfig.MyGroupId)
    ''' <summary>
    ''' Set to the grid's selected row when CButton1 closes the dialog with OK; stays Nothing if
    ''' that button is never used.
    ''' </summary>
    Public drDriver As DataRow

    Private Sub frmSelectBaodao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        getOffice()


        ' EDIT_ID is never filled from the server; only CButton2_Click sets it, and only for rows
        ' in the moved range, so the other rows stay DBNull.
        dt.Columns.Add("ID", GetType(Int32))
        dt.Columns.Add("EDIT_ID", GetType(Int32))
        dt.Columns.Add("SEQ_NO", GetType(Int32))
        dt.Columns.Add("DRIVER_ID", GetType(Int32))
        dt.Columns.Add("DRIVER_NAME")
        dt.Columns.Add("TRUCK_NO")
    End Sub


    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        LoadData()
    End Sub

    Private Sub getOffice()
        ' Without a group id the office list stays empty, so LoadData can never get past its
        ' office check.
        If MyGroupID = "" Then
            Exit Sub
        End If

        Dim uri As New Uri(VendorUrl("https://www.tms-server.example/tms/server/client/baodao.php?fun=getOfficeList&groupId=" + MyGroupID))
        Dim request As HttpWebRequest = WebRequest.CreateDefault(uri)
        request.Method = "GET"
        Dim response As HttpWebResponse = request.GetResponse
        Dim reader As StreamReader
        Dim responseStream As Stream
        Dim respHTML As String

        responseStream = response.GetResponseStream()
        reader = New StreamReader(responseStream)
        respHTML = reader.ReadToEnd()
        reader.Close()
        response.Close()

        ' The reply must be a JSON object whose "list" array holds objects with ID and
        ' OFFICE_NAME; the ID text becomes the item value that LoadData sends as officeId.
        Dim jsonObj As JObject = JsonConvert.DeserializeObject(respHTML)
        Dim datas As JArray = jsonObj.GetValue("list")
        For Each o As JObject In datas
            Dim ComboBoxItem As New Global.DevExpress.XtraEditors.Controls.ImageComboBoxItem
            ComboBoxItem.Value = o("ID").ToString
            ComboBoxItem.Description = o("OFFICE_NAME").ToString

            Me.edtOffice.Properties.Items.Add(ComboBoxItem)
        Next

    End Sub

    Private Sub LoadData()
        If Me.edtOffice.EditValue Is Nothing Then
            MessageBox.Show("选择办事处", "提示", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            Return
        End If

        ' Clear drops the rows but keeps the columns, so a refresh never duplicates them.
        dt.Clear()

        Dim nowOffice As String = Me.edtOffice.EditValue.ToString

        Dim uri As New Uri(VendorUrl("https://www.tms-server.example/tms/server/client/baodao.php?fun=getBaodaoTMS&officeId=" + nowOffice))
        Dim request As HttpWebRequest = WebRequest.CreateDefault(uri)
        request.Method = "GET"
        Dim response As HttpWebResponse = request.GetResponse
        Dim reader As StreamReader
        Dim responseStream As Stream
        Dim respHTML As String

        responseStream = response.GetResponseStream()
        reader = New StreamReader(responseStream)
        respHTML = reader.ReadToEnd()
        reader.Close()
        response.Close()

        Dim jsonObj As JObject = JsonConvert.DeserializeObject(respHTML)
        Dim datas As JArray = jsonObj.GetValue("list")
        For Each o As JObject In datas
            Dim dr As DataRow = dt.NewRow
            ' Val turns a missing or non-numeric value into 0 instead of raising an error.
            dr("ID") = Val(o("ID").ToString)
            dr("SEQ_NO") = Val(o("SEQ_NO").ToString)
            dr("DRIVER_ID") = Val(o("DRIVER_ID").ToString)
            dr("DRIVER_NAME") = o("DRIVER_NAME").ToString
            dr("TRUCK_NO") = o("TRUCK_NO").ToString
            dt.Rows.Add(dr)
        Next
        ' Marks the freshly loaded rows as unchanged.
        dt.AcceptChanges()

        Me.grdList.DataSource = dt

        Dim AllAD As DataRow = CommonHelper.GetSelectDataRow(Me.grdList)
        If AllAD Is Nothing Then
            Return
        End If
        ' Puts the current row's sequence number in the editor so the user can overwrite it with a
        ' target number.
        Me.CTextEdit10.Text = AllAD("SEQ_NO").ToString
    End Sub

    Private Sub grdList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdList.Click
        Dim AllAD As DataRow = CommonHelper.GetSelectDataRow(Me.grdList)
        If AllAD Is Nothing Then
            Return
        End If
        Me.CTextEdit10.Text = AllAD("SEQ_NO").ToString
    End Sub

    Private Sub CButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton2.Click
        Dim AllAD As DataRow = CommonHelper.GetSelectDataRow(Me.grdList)
        If AllAD Is Nothing Then
            Return
        End If
        Dim oldNo As String = AllAD("SEQ_NO").ToString
        Dim newNo As String = Me.CTextEdit10.Text
        ' Nothing happens when the target is empty or equal to the current number.
        If newNo = "" Then
            Return
        End If
        If oldNo = newNo Then
            Return
        End If

        Dim havingNo As Boolean = False
        Dim oldID As String = ""
        Dim newID As String = ""
        Dim itemDr As DataRow
        For Each itemDr In dt.Rows
            If itemDr("SEQ_NO").ToString = oldNo Then
                oldID = itemDr("ID").ToString
            End If
            If itemDr("SEQ_NO").ToString = newNo Then
                newID = itemDr("ID").ToString
                havingNo = True
            End If
        Next

        ' The target must equal an existing row's SEQ_NO; otherwise the method exits without a
        ' message.
        If havingNo = False Then
            Exit Sub
        End If
        If MessageBox.Show("确定调整吗?", "提示", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Dim nowType As String = ""
        ' Val makes this a numeric comparison. The EDIT_ID steps below use the neighbouring row by
        ' position, so dt must already be ordered by SEQ_NO. Example, moving 2 to 4: row 2 gets
        ' row 4's ID, row 3 gets row 2's ID, and row 4 gets 0.
        If Val(newNo) > Val(oldNo) Then
            For i As Integer = 0 To dt.Rows.Count - 1
                ' The Int32 cell is compared with the string through late binding, which converts
                ' the string to a number. Rows outside oldNo..newNo are left alone.
                If dt.Rows(i)("SEQ_NO") >= oldNo AndAlso dt.Rows(i)("SEQ_NO") <= newNo Then
                    If dt.Rows(i)("SEQ_NO") = newNo Then
                        dt.Rows(i)("EDIT_ID") = 0
                    Else
                        If dt.Rows(i)("SEQ_NO") = oldNo Then
                            dt.Rows(i)("EDIT_ID") = newID
                        Else
                            dt.Rows(i)("EDIT_ID") = dt.Rows(i - 1)("ID").ToString
                        End If
                    End If
                End If
            Next

            nowType = "down"
        Else
            ' Moving to a smaller number works the same way in mirror image. Example, moving 4 to
            ' 2: row 4 gets row 2's ID, row 3 gets row 4's ID, and row 2 gets 0.
            For i As Integer = 0 To dt.Rows.Count - 1
                If dt.Rows(i)("SEQ_NO") <= oldNo AndAlso dt.Rows(i)("SEQ_NO") >= newNo Then
                    If dt.Rows(i)("SEQ_NO") = newNo Then
                        dt.Rows(i)("EDIT_ID") = 0
                    Else
                        If dt.Rows(i)("SEQ_NO") = oldNo Then
                            dt.Rows(i)("EDIT_ID") = newID
                        Else
                            dt.Rows(i)("EDIT_ID") = dt.Rows(i + 1)("ID").ToString
                        End If
                    End If
                End If
            Next

            nowType = "up"
        End If


        Dim settings = New JsonSerializerSettings
        settings.StringEscapeHandling = StringEscapeHandling.EscapeNonAscii
        Dim returnstring As String = JsonConvert.SerializeObject(dt, settings)

        ' The direction and both IDs go in the query string; the full table, EDIT_ID included,
        ' goes in the body as raw JSON, even though the header says form-encoded.
        Dim uri As String = VendorUrl("https://www.tms-server.example/tms/server/client/baodao.php?fun=editSeq&type=" & nowType & "&oldId=" & oldID & "&newId=" & newID)
        Dim req As HttpWebRequest = CType(WebRequest.Create(uri), HttpWebRequest)
        Dim postData As String = returnstring
        Dim byteArray As Byte() = Encoding.UTF8.GetBytes(postData)
        req.Method = "POST"
        req.ContentType = "application/x-www-form-urlencoded"
        req.ContentLength = byteArray.Length
        Dim dataStream As Stream = req.GetRequestStream()
        dataStream.Write(byteArray, 0, byteArray.Length)
        Dim response As HttpWebResponse = CType(req.GetResponse(), HttpWebResponse)
        Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
        ' The server's reply is read but not checked.
        Dim responseFromServer As String = reader.ReadToEnd()
        dataStream.Close()
        reader.Close()
        response.Close()


        ' Reloading replaces the local numbers with the server's result and clears every EDIT_ID.
        LoadData()

    End Sub

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        ' May store Nothing if no row is selected; the dialog still returns OK.
        drDriver = CommonHelper.GetSelectDataRow(Me.grdList)

        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
