' Code-behind for the contract detail control that keeps region dropdowns filled for the rule
' grid, bulk-edits selected rule rows, manages attachment files, and imports rules from Excel.
' Focus changes in gvRule2 call RefreshDistrict or InitCity, so the district and city editors
' offer choices for the focused row's city or province. Attachments are stored twice: a file on
' the server at \Attachment\<ATTACHMENT_ID>.<POSTFIX> and a row in IFM_TRUCK_DRIVER_ATTACHMENT.
' Upload, replace and delete each change both and then reload the grid through getAtt. The
' handlers share ds, dsAtt and ID, and ID must hold the current contract before rows or
' attachments are added.
Imports TMS.GUI.Control
Imports TMS.Model
Imports TMS.GUI.LogixConnector
Imports Newtonsoft.Json
Imports QUANEREL.Common.CommonHelper

Partial Public Class ucContractDetail
    Inherits TMS.GUI.Control.CUserControl


    ''' <summary>
    ''' Walks down the first element's nested "districts" array until it reaches an array whose
    ''' first element has level "2". Only the first element of each level is checked, so mixed
    ''' levels in one array are not handled. An empty array at any depth is returned as is.
    ''' </summary>
    Public Function getCityOjbs(ByVal obj As Newtonsoft.Json.Linq.JArray) As Newtonsoft.Json.Linq.JArray

        If obj.Count = 0 Then

            Return obj
        End If


        If obj(0)("level").ToString() <> "2" Then
            obj = getCityOjbs(obj(0)("districts"))
        End If

        Return obj


    End Function

    ''' <summary>
    ''' Same descent as getCityOjbs but stops at level "3". For example, [{level:"2",
    ''' districts:[{level:"3",name:...},...]}] goes down once and returns the inner level-3 array.
    ''' </summary>
    Public Function getDistrictOjbs(ByVal obj As Newtonsoft.Json.Linq.JArray) As Newtonsoft.Json.Linq.JArray
        If obj.Count = 0 Then

            Return obj
        End If
        If obj(0)("level").ToString() <> "3" Then



            obj = getDistrictOjbs(obj(0)("districts"))
        End If
        Return obj


    End Function
    ''' <summary>
    ''' Queries the map region-search service for the given city and fills repDistrict with district
    ''' names. The request is synchronous, so the UI waits for the response.
    ''' </summary>
    Public Sub RefreshDistrict(ByVal city As String)

        Dim jss As New System.Web.Script.Serialization.JavaScriptSerializer


        Dim RequestUrl As New Uri(VendorUrl("https://api.map.baidu.com/api_region_search/v1/?keyword=" & city & "&sub_admin=1&ak=" & Me.baiduAK))
        Dim Request As System.Net.HttpWebRequest = Net.WebRequest.CreateDefault(RequestUrl)
        Request.Method = "GET"
        Dim Response As System.Net.HttpWebResponse = Request.GetResponse
        Dim ReceiveStream As System.IO.Stream = Response.GetResponseStream
        Dim StreamReader As System.IO.StreamReader = New System.IO.StreamReader(ReceiveStream)
        Dim responsetStr As String = StreamReader.ReadToEnd
        StreamReader.Close()
        Response.Close()

        ' A status other than "0" is treated as a failed query, and the old list items are left in
        ' place.
        Dim jsonobject As Newtonsoft.Json.Linq.JObject = JsonConvert.DeserializeObject(responsetStr)
        If jsonobject("status").ToString() <> "0" Then
            ShowAlertMsg("请求失败:" & jsonobject("status").ToString())

            Return
        End If

        Dim districts As Newtonsoft.Json.Linq.JArray = jsonobject("districts")

        ' The list is cleared before the empty-result check, so a city with no matches leaves only
        ' the blank entry.
        Me.repDistrict.Items.Clear()

        ' A blank first item lets the user choose an empty district.
        Me.repDistrict.Items.Add("")
        If districts.Count < 1 Then
            ShowAlertMsg("没有查询结果")

            Return
        Else
            ' The service can return a nested tree, and only the level-3 entries are shown.
            districts = getDistrictOjbs(districts)

            For Each d As Newtonsoft.Json.Linq.JObject In districts
                Me.repDistrict.Items.Add(d("name").ToString())
            Next

        End If


    End Sub
    ''' <summary>
    ''' Fills the dropdown for the focused region column from its parent value in the same row:
    ''' districts from the city, and cities from the province.
    ''' </summary>
    Private Sub gvRule2_FocusedColumnChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles gvRule2.FocusedColumnChanged


        Dim dr As DataRow = GetSelectDataRow(CType(grdRule2, DevExpress.XtraGrid.GridControl))
        If dr Is Nothing Then Return


        If gvRule2.FocusedColumn.FieldName = "DEL_DISTRICT" Then

            RefreshDistrict(dr("DEL_CITY").ToString())
        ElseIf gvRule2.FocusedColumn.FieldName = "POL_DISTRICT" Then

            RefreshDistrict(dr("POL_CITY").ToString())
        End If

        If gvRule2.FocusedColumn.FieldName = "DEL_CITY" Then

            InitCity(dr("DEL_PROVINCE").ToString())
        ElseIf gvRule2.FocusedColumn.FieldName = "POL_CITY" Then

            InitCity(dr("POL_PROVINCE").ToString())
        End If

    End Sub

    ''' <summary>
    ''' Repeats the column-focus logic for a new row, so the dropdown matches the newly focused
    ''' row's city or province.
    ''' </summary>
    Private Sub gvRule2_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvRule2.FocusedRowChanged

        Dim dr As DataRow = GetSelectDataRow(CType(grdRule2, DevExpress.XtraGrid.GridControl))
        If dr Is Nothing Then Return


        If gvRule2.FocusedColumn.FieldName = "DEL_DISTRICT" Then

            RefreshDistrict(dr("DEL_CITY").ToString())
        ElseIf gvRule2.FocusedColumn.FieldName = "POL_DISTRICT" Then

            RefreshDistrict(dr("POL_CITY").ToString())
        End If


        If gvRule2.FocusedColumn.FieldName = "DEL_CITY" Then

            InitCity(dr("DEL_PROVINCE").ToString())
        ElseIf gvRule2.FocusedColumn.FieldName = "POL_CITY" Then

            InitCity(dr("POL_PROVINCE").ToString())
        End If

    End Sub

    ''' <summary>
    ''' Sets POL_LEVEL to the fixed text literal on every rule row marked B_SEL = "1". Rows marked
    ''' deleted are skipped because reading their fields would throw.
    ''' </summary>
    Private Sub CButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        For Each dr As DataRow In ds.Tables("S_CONTRACT_RULE").Rows
            If dr.RowState <> DataRowState.Deleted AndAlso dr("B_SEL").ToString() = "1" Then
                dr("POL_LEVEL") = "手工匹配"
            End If
        Next
    End Sub

    ''' <summary>
    ''' Clears the POL level and all three POL region fields on the selected rule rows, so the
    ''' origin can be chosen again from scratch.
    ''' </summary>
    Private Sub CButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edt3.Click
        For Each dr As DataRow In ds.Tables("S_CONTRACT_RULE").Rows
            If dr.RowState <> DataRowState.Deleted AndAlso dr("B_SEL").ToString() = "1" Then
                dr("POL_LEVEL") = ""
                dr("POL_PROVINCE") = ""
                dr("POL_CITY") = ""
                dr("POL_DISTRICT") = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Same as the POL marker handler, but writes the fixed text to DEL_LEVEL.
    ''' </summary>
    Private Sub CButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        For Each dr As DataRow In ds.Tables("S_CONTRACT_RULE").Rows
            If dr.RowState <> DataRowState.Deleted AndAlso dr("B_SEL").ToString() = "1" Then
                dr("DEL_LEVEL") = "手工匹配"
            End If
        Next
    End Sub

    ''' <summary>
    ''' Clears the DEL level and region fields on the selected rule rows.
    ''' </summary>
    Private Sub CButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edt6.Click
        For Each dr As DataRow In ds.Tables("S_CONTRACT_RULE").Rows
            If dr.RowState <> DataRowState.Deleted AndAlso dr("B_SEL").ToString() = "1" Then
                dr("DEL_LEVEL") = ""
                dr("DEL_PROVINCE") = ""
                dr("DEL_CITY") = ""
                dr("DEL_DISTRICT") = ""
            End If
        Next
    End Sub


#Region "附件"


    ''' <summary>
    ''' Reloads the attachment grid for the current ID, ordered by seq_no. Single quotes in ID are
    ''' doubled before it goes into the SQL literal.
    ''' </summary>
    Private Sub getAtt()

        dsAtt = UIProxy.GetDataSet("IFM_TRUCK_DRIVER_ATTACHMENT", " AND ITEM_ID='" & Replace(ID, "'", "''") & "' order by seq_no ")
        CGridControl1.DataSource = dsAtt.Tables(0)



    End Sub

    ''' <summary>
    ''' Uploads each chosen file under a new primary key and inserts its metadata row. A failed
    ''' upload or insert marks the batch as failed but does not stop the loop. The grid is reloaded
    ''' only when every file succeeded.
    ''' </summary>
    Private Sub CButton12_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edtUpload.Click

        Dim re As Boolean = True
        Dim attID As String = ""
        Dim postFix As String = "'"

        Dim dlg As New OpenFileDialog
        dlg.Multiselect = True
        If dlg.ShowDialog() = DialogResult.OK Then


            For Each fname As String In dlg.FileNames


                Dim attName As String = System.IO.Path.GetFileName(fname)
                attID = UIProxy.GetPKID()

                ' NAME is stored without the extension, and POSTFIX holds the extension without
                ' its dot. For example, "a.b.pdf" gives NAME "a.b" and POSTFIX "pdf".
                Dim shortAttName As String = System.IO.Path.GetFileNameWithoutExtension(attName)
                postFix = System.IO.Path.GetExtension(attName).TrimStart("."c)

                ' The server file name is the generated ID plus the extension, so two attachments
                ' with the same original name never share a server path.
                If UIProxy.UploadFile(fname, "\Attachment\" & attID & "." & postFix) Then


                    If UIProxy.ExecuteNonQuerySQL("CommonBiz", "ExeSql", New Object() { _
                                                "insert into IFM_TRUCK_DRIVER_ATTACHMENT (ATTACHMENT_ID,ITEM_ID,NAME,POSTFIX) values(" _
                                                & "'" & Replace(attID, "'", "''") & "'" _
                                                & ",'" & Replace(ID, "'", "''") & "'" _
                                                  & ",'" & Replace(shortAttName, "'", "''") & "'" _
                                                & ",'" & Replace(postFix, "'", "''") & "'" _
                                                & ")"}) Then


                    Else
                        re = False

                    End If

                Else
                    re = False
                End If


            Next

            If re Then
                MessageBox.Show("上传完成", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
                getAtt()
            Else
                MessageBox.Show("上传失败", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        End If


    End Sub

    ''' <summary>
    ''' Replaces the file of the selected attachment but keeps its ATTACHMENT_ID, so only the
    ''' extension can change in the database.
    ''' </summary>
    Private Sub CButton8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edtExchange.Click
        Dim dr As DataRow
        dr = GetSelectDataRow(CType(CGridControl1, DevExpress.XtraGrid.GridControl))
        If dr Is Nothing Then Return


        Dim attID As String = dr("ATTACHMENT_ID")
        Dim oldPostFix As String = dr("POSTFIX").ToString()
        Dim dlg As New OpenFileDialog

        If dlg.ShowDialog() = DialogResult.OK Then

            Dim attName As String = System.IO.Path.GetFileName(dlg.FileName)

            ' Takes the text after the last dot. With no dot, LastIndexOf returns -1, so the whole
            ' file name becomes the postfix.
            Dim postFix As String = attName.Substring(attName.LastIndexOf(".") + 1)

            If UIProxy.UploadFile(dlg.FileName, "\Attachment\" & attID & "." & postFix) Then

                If UIProxy.ExecuteNonQuerySQL("CommonBiz", "ExeSql", New Object() { _
                    "update IFM_TRUCK_DRIVER_ATTACHMENT set postfix='" & Replace(postFix, "'", "''") & "'" _
                    & " where attachment_id='" & Replace(attID, "'", "''") & "'"}) Then

                    ' When the extension is unchanged, the upload went to the same server path,
                    ' and deleting the old path would remove the new file.
                    If Not String.Equals(oldPostFix, postFix, StringComparison.OrdinalIgnoreCase) Then
                        UIProxy.DeleteServerFile("\Attachment\" & attID & "." & oldPostFix)
                    End If

                    ' Removes any cached local copy so the double-click fallback cannot open stale
                    ' content.
                    Dim tempFile As String = Application.StartupPath & "\Temp\" & attID & "." & postFix
                    If IO.File.Exists(tempFile) Then
                        IO.File.Delete(tempFile)
                    End If

                    MessageBox.Show("替换完成", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    getAtt()

                Else
                    MessageBox.Show("替换失败", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)

                End If

            Else
                MessageBox.Show("替换失败", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        End If

    End Sub

    ''' <summary>
    ''' The file name is built before dr.Delete, because a row marked deleted can no longer be read.
    ''' The server file is removed only after the database delete succeeds.
    ''' </summary>
    Private Sub CButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edtDelete.Click

        Dim dr As DataRow
        dr = GetSelectDataRow(CType(CGridControl1, DevExpress.XtraGrid.GridControl))
        If dr Is Nothing Then Return

        If MessageBox.Show("确定要删除这个文件吗", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            Dim fileName As String = dr("ATTACHMENT_ID") & "." & dr("POSTFIX")
            If UIProxy.ExeSql("delete from IFM_TRUCK_DRIVER_ATTACHMENT where attachment_id='" & Replace(dr("ATTACHMENT_ID").ToString(), "'", "''") & "'") Then
                dr.Delete()
                ' AcceptChanges drops the deleted row from dsAtt, so it is not submitted again
                ' later.
                dsAtt.AcceptChanges()
                UIProxy.DeleteServerFile("\Attachment\" & fileName)

            End If
        End If


    End Sub

    ''' <summary>
    ''' Downloads the attachment into the Temp folder under the application path and opens it with
    ''' the associated program. If the download fails, it falls back to any cached copy already
    ''' there.
    ''' </summary>
    Private Sub CGridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CGridControl1.DoubleClick
        Dim dr As DataRow
        dr = GetSelectDataRow(CType(CGridControl1, DevExpress.XtraGrid.GridControl))
        If dr Is Nothing Then Return

        Dim fname As String = dr("ATTACHMENT_ID").ToString() & "." & dr("POSTFIX").ToString()

        If UIProxy.DownloadFile("\Attachment\" & fname, Application.StartupPath & "\Temp\" & fname) Then
            Process.Start(Application.StartupPath & "\Temp\" & fname)
        ElseIf IO.File.Exists(Application.StartupPath & "\Temp\" & fname) Then
            Process.Start(Application.StartupPath & "\Temp\" & fname)
        Else
            MessageBox.Show("文件读取失败", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

#End Region

#Region "从Excel导入"

    ''' <summary>
    ''' Imports rule rows from an Excel table. Each Excel column is matched to a gvNew column by its
    ''' caption, so captions renamed by RefreshName must match the sheet headers.
    ''' </summary>
    Private Sub CButton2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton2.Click
        Dim dt As DataTable = QUANEREL.Common.CommonHelper.GetExcelDataTable("1=1")
        If dt Is Nothing Then Return

        If dt.Rows.Count = 0 Then
            ShowAlertMsg("模板没有数据可以导入")
            Return
        End If

        If ds.Tables("S_CONTRACT_RULE").Rows.Count > 0 Then
            Select Case MessageBox.Show("表格内已有数据，是否需要重新导入表格内数据？选‘是’则表格数据将被覆盖，选'否'则追加导入，选'取消'则取消本次操作。", "", MessageBoxButtons.YesNoCancel)
                Case MsgBoxResult.Yes
                    ' Deleting backwards keeps indexes valid, because Delete removes Added rows
                    ' from the collection at once.
                    For i As Integer = ds.Tables("S_CONTRACT_RULE").Rows.Count - 1 To 0 Step -1
                        ds.Tables("S_CONTRACT_RULE").Rows(i).Delete()
                    Next
                Case MsgBoxResult.No

                Case MsgBoxResult.Cancel
                    Return
            End Select

        End If

        Dim dr As DataRow
        Dim importError As Boolean = False

        For Each drExcel As DataRow In dt.Rows
            dr = ds.Tables("S_CONTRACT_RULE").NewRow()
            dr("CONTRACT_ID") = Me.ID
            dr("RULE_ID") = UIProxy.GetPKID()

            ' A failed cell assignment, such as a type mismatch, only sets importError. The row is
            ' still added with the cells that did convert.
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvNew.Columns
                Try
                    If drExcel.Table.Columns.Contains(col.Caption) Then
                        dr(col.FieldName) = drExcel(col.Caption)

                    End If
                Catch ex As Exception
                    importError = True
                End Try

            Next

            ds.Tables("S_CONTRACT_RULE").Rows.Add(dr)

        Next

        If importError Then
            ShowAlertMsg("部分数据无法导入，请检查模板数据")
        Else
            ShowNormalMsg("导入完成")
        End If
        gvNew.BestFitColumns()

    End Sub

#End Region

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        RefreshName()
    End Sub

    ''' <summary>
    ''' Copies the custom names NAME1 to NAME5 of the first S_CONTRACT row into the captions of col1
    ''' to col5. An empty name keeps the current caption. This needs S_CONTRACT to have at least one
    ''' row.
    ''' </summary>
    Private Sub RefreshName()
        If ds.Tables("S_CONTRACT").Rows(0)("NAME1").ToString() <> "" Then
            col1.Caption = ds.Tables("S_CONTRACT").Rows(0)("NAME1").ToString()
        End If
        If ds.Tables("S_CONTRACT").Rows(0)("NAME2").ToString() <> "" Then
            col2.Caption = ds.Tables("S_CONTRACT").Rows(0)("NAME2").ToString()
        End If
        If ds.Tables("S_CONTRACT").Rows(0)("NAME3").ToString() <> "" Then
            col3.Caption = ds.Tables("S_CONTRACT").Rows(0)("NAME3").ToString()
        End If
        If ds.Tables("S_CONTRACT").Rows(0)("NAME4").ToString() <> "" Then
            col4.Caption = ds.Tables("S_CONTRACT").Rows(0)("NAME4").ToString()
        End If
        If ds.Tables("S_CONTRACT").Rows(0)("NAME5").ToString() <> "" Then
            col5.Caption = ds.Tables("S_CONTRACT").Rows(0)("NAME5").ToString()
        End If
    End Sub

    Private Sub CButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click

        ' A null or empty selection returns before the prompt.
        Dim drs() As DataRow = GetMultiSelectedDataRow(CType(grdNew, DevExpress.XtraGrid.GridControl))
        If drs Is Nothing Then Return

        If drs.Length = 0 Then Return

        If MessageBox.Show("确定要删除选中的这些行吗？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

            For i As Integer = drs.Length - 1 To 0 Step -1 '从上往下删除行时，会导致DataView的Index变化，所以要从下往上删
                drs(i).Delete()

            Next
        End If

    End Sub

    ''' <summary>
    ''' Adds a blank rule row that already carries the contract ID and a new RULE_ID, so the row can
    ''' be saved without further keys.
    ''' </summary>
    Private Sub CButton3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton3.Click

        Dim dr As DataRow = ds.Tables("S_CONTRACT_RULE").NewRow()
        dr("CONTRACT_ID") = Me.ID
        dr("RULE_ID") = UIProxy.GetPKID()
        ds.Tables("S_CONTRACT_RULE").Rows.Add(dr)

    End Sub

End Class
