' Fetches vehicle inspection results over HTTP for the ids in transId, groupId and appWaixieId,
' then fills Panel1 with labels and pictures. The caller sets these ids before the form is shown,
' because Load reads them. Layout uses a running cursor (sx, sy). Each car with check items gets a
' coloured header label, then each item and sub-item gets a label, and the car's answers follow.
' Picture answers are laid out four to a row. Double-clicking a picture opens the full file
' address stored in its Tag.
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json
Imports System.Net
Imports System.IO


Public Class frmCheckCar

    ''' <summary>
    ''' Joined into the request query exactly as given. With the default empty value, an empty
    ''' parameter is sent.
    ''' </summary>
    Public transId As String = ""
    Public appWaixieId As String = ""
    Public groupId As String = ""
    Public ds As DataSet
    ''' <summary>
    ''' 窗体加载事件
    ''' </summary>
    Private Sub frmCheckCar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An error at any step stops building the rest and its message is shown; controls already
        ' added stay on the panel.
        Try


            ' The finished address is passed through VendorUrl before the Uri is built.
            Dim puri As New Uri(VendorUrl("https://checkcar.example/tms/server/client/checkcar.php?fun=getCheckCarTMS&groupId=" & groupId & "&transId=" & transId & "&appWaixieId=" & appWaixieId))
            Dim pReq As HttpWebRequest
            pReq = CType(HttpWebRequest.Create(puri), HttpWebRequest)
            pReq.Method = "GET"
            ' GetResponse throws a WebException on an error status. The Catch below turns that
            ' into a message box, and nothing is drawn.
            Dim pResp As HttpWebResponse = CType(pReq.GetResponse(), HttpWebResponse)
            Dim ReceviceStream As Stream = pResp.GetResponseStream()
            Dim sr As New StreamReader(ReceviceStream)
            Dim str As String = sr.ReadToEnd()
            ' Closing the reader also closes the response stream it wraps.
            sr.Close()
            pResp.Close()

            '根据在线返回的json数据  反序列化成列表结构
            Dim ja As JArray = JsonConvert.DeserializeObject(str)
            ' Pictures are 200x200. Row and column steps of 220 leave a 20 pixel gap between them.
            Dim w As Integer = 200
            Dim h As Integer = 200
            ' Cursor for the next control. sx goes back to 20 at each new row, and each text line
            ' moves sy down by 20.
            Dim sx As Integer = 20
            Dim sy As Integer = 10

            ' Each array element is cast to JObject, so a non-object element throws and ends the
            ' build.
            For Each item As JObject In ja
                ' A car with an empty CHECK_ITEM list gets no header at all.
                If item("CHECK_ITEM").Count > 0 Then
                    Dim lable1 As New Windows.Forms.Label
                    lable1.AutoSize = True
                    lable1.Text = item("CAR_NO").ToString + "（" + item("B_CAR_TRUCK").ToString + "）"
                    ' Only the string "1" counts as done, shown green with its date. Any other
                    ' value is shown red.
                    If item("CHECK_CAR_STATUS").ToString = "1" Then
                        lable1.Text += "（点检完成 " + item("CHECK_CAR_DATE").ToString + "）"
                        lable1.ForeColor = Color.Green
                    Else
                        lable1.Text += "（点检未完成）"
                        lable1.ForeColor = Color.Red
                    End If

                    lable1.Location = New Point(sx, sy)
                    Panel1.Controls.Add(lable1)
                    sy = sy + 20
                    For Each item2 As JObject In item("CHECK_ITEM")
                        Dim lable12 As New Windows.Forms.Label
                        lable12.AutoSize = True
                        lable12.Text = item2("CHECK_ITEM").ToString
                        lable12.ForeColor = Color.Blue
                        lable12.Location = New Point(sx, sy)
                        Panel1.Controls.Add(lable12)
                        sy = sy + 20
                        For Each item3 As JObject In item2("CHECK_SUBITEM")
                            Dim lable123 As New Windows.Forms.Label
                            lable123.AutoSize = True
                            lable123.Text = item3("CHECK_SUBITEM").ToString
                            lable123.Location = New Point(sx, sy)
                            Panel1.Controls.Add(lable123)
                            sy = sy + 20
                            Dim idx As Integer = 0
                            ' Uses the same filter as the loop below, so the last matching answer
                            ' can be recognised by idx + 1 = matched.
                            Dim matched As Integer = item3("CHECK_CAR").Count(Function(c) item("CAR_NO").ToString = c("CAR_NO").ToString AndAlso item3("ID").ToString = c("CHECK_SUBITEM_ID").ToString)
                            For Each item4 As JObject In item3("CHECK_CAR")
                                If item("CAR_NO").ToString = item4("CAR_NO").ToString AndAlso item3("ID").ToString = item4("CHECK_SUBITEM_ID").ToString Then
                                    ' Answer 0 sits at the current cursor. Later answers move
                                    ' right by 220, and every fourth one wraps. For example,
                                    ' answers 0 to 3 go at x = 20, 240, 460 and 680, and answer 4
                                    ' goes at x = 20, 220 lower.
                                    If idx = 0 Then
                                    Else
                                        If idx Mod 4 = 0 Then
                                            sx = 20
                                            sy = sy + 220
                                        Else
                                            sx = sx + 220
                                        End If
                                    End If
                                    ' Only "text" becomes a label. Every other B_TYPE becomes a
                                    ' picture.
                                    If item4("B_TYPE").ToString = "text" Then
                                        Dim lable1234 As New Windows.Forms.Label
                                        lable1234.AutoSize = True
                                        lable1234.Text = item4("TEXT_CONTENT").ToString
                                        lable1234.ForeColor = Color.Blue
                                        lable1234.Location = New Point(sx, sy)
                                        Panel1.Controls.Add(lable1234)
                                        sy = sy + 20
                                    Else

                                        Dim pc As New DevExpress.XtraEditors.PictureEdit
                                        pc.Size = New System.Drawing.Size(w, h)
                                        pc.Location = New System.Drawing.Point(sx, sy)
                                        pc.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
                                        Dim picUrl As String = ""

                                        ' The full file address goes into Tag for the double-click
                                        ' handler. Only a thumbnail is drawn in the box.
                                        Dim imageFileUrl As String = VendorUrl(item4("FILE_URL").ToString)

                                        If item4("B_TYPE").ToString = "image" Then
                                            picUrl = item4("FILE_URL").ToString & "?imageMogr2/thumbnail/100x"
                                        ElseIf item4("B_TYPE").ToString = "video" Then
                                            picUrl = item4("FILE_THUMB_URL").ToString & "?imageMogr2/thumbnail/100x"
                                        End If


                                        ' The thumbnail is downloaded synchronously while the form
                                        ' loads. A failed download throws and stops the remaining
                                        ' layout.
                                        pc.Image = New Bitmap(New Net.WebClient().OpenRead(VendorUrl(picUrl)))
                                        pc.Tag = imageFileUrl
                                        AddHandler pc.DoubleClick, AddressOf picClick
                                        Panel1.Controls.Add(pc)
                                    End If
                                    ' After this car's last answer to the sub-item, the next
                                    ' label starts at the left below its row; a lone text
                                    ' answer at the left already has the next line below it.
                                    If idx + 1 = matched AndAlso (item4("B_TYPE").ToString <> "text" OrElse sx <> 20) Then
                                        ' With two picture answers at y, they sit at x = 20 and
                                        ' 240. Then idx + 1 = 2 = matched, so the next label
                                        ' starts at (20, y + 220).
                                        sx = 20
                                        sy = sy + 220
                                    End If
                                    ' Counts only this car's answers to this sub-item, so other
                                    ' entries in CHECK_CAR never shift the grid.
                                    idx = idx + 1
                                End If

                            Next
                        Next

                    Next

                End If

            Next
        Catch ex As Exception
            ' Controls built before the error stay on the panel.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the Tag address with the system's default handler. This happens only when the address
    ''' parses as an absolute http or https URI; anything else is ignored.
    ''' </summary>
    Private Sub picClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim pc As DevExpress.XtraEditors.PictureEdit = sender
        Dim fileUrl As String = Convert.ToString(pc.Tag)
        Dim fileUri As Uri = Nothing
        If Uri.TryCreate(fileUrl, UriKind.Absolute, fileUri) AndAlso (fileUri.Scheme = Uri.UriSchemeHttp OrElse fileUri.Scheme = Uri.UriSchemeHttps) Then
            System.Diagnostics.Process.Start(fileUrl)
        End If

    End Sub


    
    ''' <summary>
    ''' On a form shown with ShowDialog, setting DialogResult closes it, and the caller receives
    ''' Cancel.
    ''' </summary>
    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCloseButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

End Class
