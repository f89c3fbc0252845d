Imports TMS.GUI.Control
Imports TMS.Model
Imports TMS.GUI.LogixConnector
Imports Newtonsoft.Json
Imports QUANEREL.Common.CommonHelper

''' <summary>
''' The carrier contract's code, after ucContractDetail's (ucContractDetail.AttachmentsAndImport.vb): region lists of the address grid, manual match and
''' reset (edt3/CButton12 手工匹配, edt4/edt7 重新设置), attachments, the new price tab and its captions.
''' </summary>
Partial Public Class ucContractDetailAp
    Inherits TMS.GUI.Control.CUserControl

    ''' <summary>Follows the first element's "districts" down to level "2" (the cities).</summary>
    Public Function getCityOjbs(ByVal obj As Newtonsoft.Json.Linq.JArray) As Newtonsoft.Json.Linq.JArray
        ' An empty array is returned as is. This also ends the walk when a level has no children.
        If obj.Count = 0 Then Return obj
        ' Only the first element is followed, and its level is compared as text. For example, a
        ' result of [province (level 1) with districts [city A, city B (level 2)]] goes down one
        ' step and returns the array holding A and B.
        If obj(0)("level").ToString() <> "2" Then obj = getCityOjbs(obj(0)("districts"))
        Return obj
    End Function

    ''' <summary>Follows the first element's "districts" down to level "3" (the districts).</summary>
    Public Function getDistrictOjbs(ByVal obj As Newtonsoft.Json.Linq.JArray) As Newtonsoft.Json.Linq.JArray
        ' This is the same walk as getCityOjbs but stops at level 3. A city result [city (level 2)
        ' with districts [d1, d2]] returns [d1, d2]. A province result goes down two steps, and
        ' only through its first city.
        If obj.Count = 0 Then Return obj
        If obj(0)("level").ToString() <> "3" Then obj = getDistrictOjbs(obj(0)("districts"))
        Return obj
    End Function

    ''' <summary>Fills the district dropdown shared by both district columns from the region search for the city.</summary>
    Public Sub RefreshDistrict(ByVal city As String)
        ' The keyword is the city name, and VendorUrl wraps the built address before the request
        ' is made. The request is synchronous, so the grid waits until the whole response has been
        ' read.
        Dim Request As System.Net.HttpWebRequest = Net.WebRequest.CreateDefault(New Uri(VendorUrl("https://api.map.baidu.com/api_region_search/v1/?keyword=" & city & "&sub_admin=1&ak=" & Me.baiduAK)))
        Request.Method = "GET"
        Dim responsetStr As String
        ' The Using block disposes both the response and the reader, even when reading throws.
        Using Response As System.Net.HttpWebResponse = Request.GetResponse, StreamReader As New System.IO.StreamReader(Response.GetResponseStream)
            responsetStr = StreamReader.ReadToEnd
        End Using
        Dim jsonobject As Newtonsoft.Json.Linq.JObject = JsonConvert.DeserializeObject(responsetStr)
        ' Any status other than "0" ends the method before the clear below, so the dropdown keeps
        ' its previous items.
        If jsonobject("status").ToString() <> "0" Then
            ShowAlertMsg("请求失败:" & jsonobject("status").ToString())
            Return
        End If
        Dim districts As Newtonsoft.Json.Linq.JArray = jsonobject("districts")
        ' The clear comes before the empty-result check, so a city with no results leaves only the
        ' blank item and not the previous city's districts.
        Me.repDistrict.Items.Clear()
        Me.repDistrict.Items.Add("")
        If districts.Count < 1 Then
            ShowAlertMsg("没有查询结果")
            Return
        End If
        ' Both city-level and province-level results fill the list, because getDistrictOjbs walks
        ' down until it reaches level 3.
        For Each d As Newtonsoft.Json.Linq.JObject In getDistrictOjbs(districts)
            Me.repDistrict.Items.Add(d("name").ToString())
        Next
    End Sub

    ''' <summary>The city and district lists follow the focused row's province and city.</summary>
    Private Sub gvRule2_FocusedColumnChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles gvRule2.FocusedColumnChanged
        ' Moving to another column in the same row must reload too, because the city and district
        ' columns draw on different parent values.
        RefreshRegionLists()
    End Sub

    Private Sub gvRule2_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvRule2.FocusedRowChanged
        ' A row change reloads because each row can hold a different province or city.
        RefreshRegionLists()
    End Sub

    Private Sub RefreshRegionLists()
        ' Nothing is done when no row or no column has focus.
        Dim dr As DataRow = GetSelectDataRow(CType(grdRule2, DevExpress.XtraGrid.GridControl))
        If dr Is Nothing OrElse gvRule2.FocusedColumn Is Nothing Then Return
        ' Only the four region columns trigger a request; any other column leaves the dropdowns
        ' untouched. Because repDistrict serves both district columns, it is refilled each time
        ' focus enters either of them, from that side's city.
        Select Case gvRule2.FocusedColumn.FieldName
            Case "DEL_DISTRICT" : RefreshDistrict(dr("DEL_CITY").ToString())
            Case "POL_DISTRICT" : RefreshDistrict(dr("POL_CITY").ToString())
            Case "DEL_CITY" : InitCity(dr("DEL_PROVINCE").ToString())
            Case "POL_CITY" : InitCity(dr("POL_PROVINCE").ToString())
        End Select
    End Sub

    Private Sub CButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edt3.Click
        ' Deleted rows are skipped before B_SEL is read, because reading a field of a deleted row
        ' throws. Only POL_LEVEL is written, so DataChanged, which reacts to the district columns,
        ' does not recompute it.
        For Each dr As DataRow In ds.Tables("S_CONTRACT_RULE").Rows
            If dr.RowState <> DataRowState.Deleted AndAlso dr("B_SEL").ToString() = "1" Then dr("POL_LEVEL") = "手工匹配"
        Next
    End Sub

    Private Sub CButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edt4.Click
        For Each dr As DataRow In ds.Tables("S_CONTRACT_RULE").Rows
            ' POL_DISTRICT is written last. DataChanged then finds all three parts blank and
            ' writes an empty POL_LEVEL, which agrees with the explicit reset above.
            If dr.RowState <> DataRowState.Deleted AndAlso dr("B_SEL").ToString() = "1" Then
                dr("POL_LEVEL") = ""
                dr("POL_PROVINCE") = ""
                dr("POL_CITY") = ""
                dr("POL_DISTRICT") = ""
            End If
        Next
    End Sub

    Private Sub CButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton12.Click
        For Each dr As DataRow In ds.Tables("S_CONTRACT_RULE").Rows
            ' This is the delivery-side counterpart of edt3. It marks DEL_LEVEL on selected rows
            ' and leaves their region fields as they are.
            If dr.RowState <> DataRowState.Deleted AndAlso dr("B_SEL").ToString() = "1" Then dr("DEL_LEVEL") = "手工匹配"
        Next
    End Sub

    Private Sub CButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edt7.Click
        For Each dr As DataRow In ds.Tables("S_CONTRACT_RULE").Rows
            ' This is the same reset as edt4, for the delivery side. The blank DEL_DISTRICT write
            ' makes DataChanged leave DEL_LEVEL empty.
            If dr.RowState <> DataRowState.Deleted AndAlso dr("B_SEL").ToString() = "1" Then
                dr("DEL_LEVEL") = ""
                dr("DEL_PROVINCE") = ""
                dr("DEL_CITY") = ""
                dr("DEL_DISTRICT") = ""
            End If
        Next
    End Sub

#Region "附件"

    Private Sub getAtt()
        ' Attachments are found by ITEM_ID, which holds the contract's ID, and are listed in
        ' seq_no order. dsAtt is the dataset that CSaveButton1_Click saves together with the
        ' contract.
        dsAtt = UIProxy.GetDataSet("IFM_TRUCK_DRIVER_ATTACHMENT", " AND ITEM_ID=@p0 order by seq_no ", ID)
        CGridControl1.DataSource = dsAtt.Tables(0)
    End Sub

    Private Sub CButton12_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edtUpload.Click
        ' re stays True only if every chosen file both uploads and gets its row. One failure turns
        ' the final message into a failure, but the files already done stay on the server and in
        ' the table.
        Dim re As Boolean = True
        Dim dlg As New OpenFileDialog
        dlg.Multiselect = True
        If dlg.ShowDialog() <> DialogResult.OK Then Return
        For Each fname As String In dlg.FileNames
            Dim attName As String = System.IO.Path.GetFileName(fname)
            ' Each file gets its own new key, so two files with the same name never share a server
            ' path.
            Dim attID As String = UIProxy.GetPKID()
            ' "a.b.pdf" is stored as NAME "a.b" and POSTFIX "pdf"; the server file is the key plus the extension.
            Dim shortAttName As String = System.IO.Path.GetFileNameWithoutExtension(attName)
            Dim postFix As String = System.IO.Path.GetExtension(attName).TrimStart("."c)
            ' AndAlso skips the row insert when the upload failed. The insert goes straight to the
            ' database rather than through dsAtt, which is why getAtt reloads the grid afterwards.
            ' A file with no extension gets an empty POSTFIX and a server name ending in a dot.
            If Not (UIProxy.UploadFile(fname, "\Attachment\" & attID & "." & postFix) AndAlso
                    UIProxy.ExeSql("insert into IFM_TRUCK_DRIVER_ATTACHMENT (ATTACHMENT_ID,ITEM_ID,NAME,POSTFIX) values(@p0,@p1,@p2,@p3)",
                                   attID, ID, shortAttName, postFix)) Then re = False
        Next
        If re Then
            MessageBox.Show("上传完成", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
            getAtt()
        Else
            MessageBox.Show("上传失败", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub CButton8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edtExchange.Click
        ' The file to replace is the focused attachment row; with no focused row nothing happens.
        Dim dr As DataRow = GetSelectDataRow(CType(CGridControl1, DevExpress.XtraGrid.GridControl))
        If dr Is Nothing Then Return
        Dim attID As String = dr("ATTACHMENT_ID").ToString()
        Dim oldPostFix As String = dr("POSTFIX").ToString()
        Dim dlg As New OpenFileDialog
        If dlg.ShowDialog() <> DialogResult.OK Then Return
        Dim attName As String = System.IO.Path.GetFileName(dlg.FileName)
        ' The extension is the text after the last dot: "report.v2.xlsx" gives "xlsx". A name with
        ' no dot gives the whole name, because LastIndexOf returns -1.
        Dim postFix As String = attName.Substring(attName.LastIndexOf(".") + 1)
        ' The replacement keeps the ATTACHMENT_ID; only the stored extension changes.
        If UIProxy.UploadFile(dlg.FileName, "\Attachment\" & attID & "." & postFix) AndAlso
           UIProxy.ExeSql("update IFM_TRUCK_DRIVER_ATTACHMENT set postfix=@p0 where attachment_id=@p1", postFix, attID) Then
            ' With the same extension the upload has just written the same server path, so only a
            ' changed extension leaves an old file to remove. The comparison ignores case, so
            ' "PDF" and "pdf" count as the same.
            If Not String.Equals(oldPostFix, postFix, StringComparison.OrdinalIgnoreCase) Then UIProxy.DeleteServerFile("\Attachment\" & attID & "." & oldPostFix)
            ' Drop the cached local copy, which a failed download on double-click would otherwise open.
            Dim tempFile As String = Application.StartupPath & "\Temp\" & attID & "." & postFix
            If IO.File.Exists(tempFile) Then IO.File.Delete(tempFile)
            MessageBox.Show("替换完成", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
            getAtt()
        Else
            MessageBox.Show("替换失败", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub CButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edtDelete.Click
        Dim dr As DataRow = GetSelectDataRow(CType(CGridControl1, DevExpress.XtraGrid.GridControl))
        If dr Is Nothing Then Return
        If MessageBox.Show("确定要删除这个文件吗", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            ' The file name is read before dr.Delete, because a deleted row's fields can no longer
            ' be read.
            Dim fileName As String = dr("ATTACHMENT_ID") & "." & dr("POSTFIX")
            ' The database row is removed first. The server file is deleted only when that delete
            ' succeeded.
            If UIProxy.ExeSql("delete from IFM_TRUCK_DRIVER_ATTACHMENT where attachment_id=@p0", dr("ATTACHMENT_ID")) Then
                dr.Delete()
                ' AcceptChanges drops the deleted row from dsAtt, so the later
                ' SaveAndAccept(dsAtt) does not try to delete it again.
                dsAtt.AcceptChanges()
                UIProxy.DeleteServerFile("\Attachment\" & fileName)
            End If
        End If
    End Sub

    Private Sub CGridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CGridControl1.DoubleClick
        Dim dr As DataRow = GetSelectDataRow(CType(CGridControl1, DevExpress.XtraGrid.GridControl))
        If dr Is Nothing Then Return
        ' The server copy and the local copy both use the key-plus-extension name that upload and
        ' replace write.
        Dim fname As String = dr("ATTACHMENT_ID").ToString() & "." & dr("POSTFIX").ToString()
        ' A fresh download first; a copy left in Temp only when the download fails.
        If UIProxy.DownloadFile("\Attachment\" & fname, Application.StartupPath & "\Temp\" & fname) Then
            ' Process.Start opens the file with the program the shell associates with its
            ' extension.
            Process.Start(Application.StartupPath & "\Temp\" & fname)
        ElseIf IO.File.Exists(Application.StartupPath & "\Temp\" & fname) Then
            Process.Start(Application.StartupPath & "\Temp\" & fname)
        Else
            MessageBox.Show("文件读取失败", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

#End Region

#Region "从Excel导入"

    Private Sub CButton2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton2.Click
        ' A Nothing result ends the import without any message.
        Dim dt As DataTable = QUANEREL.Common.CommonHelper.GetExcelDataTable("1=1")
        If dt Is Nothing Then Return
        If dt.Rows.Count = 0 Then
            ShowAlertMsg("模板没有数据可以导入")
            Return
        End If
        If ds.Tables("S_CONTRACT_RULE").Rows.Count > 0 Then
            ' MessageBox returns a DialogResult. Comparing it with MsgBoxResult works because Yes
            ' and Cancel have the same values in both enums. Choosing No falls through and
            ' appends.
            Select Case MessageBox.Show("表格内已有数据，是否需要重新导入表格内数据？选‘是’则表格数据将被覆盖，选'否'则追加导入，选'取消'则取消本次操作。", "", MessageBoxButtons.YesNoCancel)
                Case MsgBoxResult.Yes
                    ' The loop runs from the end because Delete on an Added row removes it from
                    ' Rows, which would shift the later indexes in a forward loop. Loaded rows
                    ' stay as Deleted until the save.
                    For i As Integer = ds.Tables("S_CONTRACT_RULE").Rows.Count - 1 To 0 Step -1
                        ds.Tables("S_CONTRACT_RULE").Rows(i).Delete()
                    Next
                Case MsgBoxResult.Cancel
                    Return
            End Select
        End If
        Dim importError As Boolean = False
        For Each drExcel As DataRow In dt.Rows
            ' Each Excel row becomes a new rule row of this contract with a fresh RULE_ID.
            Dim dr As DataRow = ds.Tables("S_CONTRACT_RULE").NewRow()
            dr("CONTRACT_ID") = Me.ID
            dr("RULE_ID") = UIProxy.GetPKID()
            ' Only gvNew's columns are filled, so any Excel header without a matching caption is
            ' ignored.
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvNew.Columns
                Try
                    ' Excel headers are matched to the captions, which RefreshName takes from NAME1..5.
                    If drExcel.Table.Columns.Contains(col.Caption) Then dr(col.FieldName) = drExcel(col.Caption)
                Catch ex As Exception
                    ' A cell that cannot be stored, such as text in a numeric column, sets the
                    ' flag. The row is still added with its other cells.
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

    ''' <summary>The car-type columns take their captions from NAME1..5; a blank name keeps the caption.</summary>
    Private Sub RefreshName()
        ' Only the first S_CONTRACT row is read; it is the single contract row that NewData or
        ' EditData loads.
        Dim r As DataRow = ds.Tables("S_CONTRACT").Rows(0)
        Dim cols() As DevExpress.XtraGrid.Columns.GridColumn = {col1, col2, col3, col4, col5}
        For i As Integer = 0 To 4
            ' For example, NAME2 = "Sedan" sets col2's caption to "Sedan". If NAME2 is later
            ' cleared, the caption stays "Sedan" because blanks are skipped, and the import
            ' matches headers against that caption.
            If r("NAME" & (i + 1)).ToString() <> "" Then cols(i).Caption = r("NAME" & (i + 1)).ToString()
        Next
    End Sub

    Private Sub CButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        ' The rows come from the new-price grid's selection. grdRule and grdRule2 show the same
        ' table, so the rows disappear there too.
        Dim drs() As DataRow = GetMultiSelectedDataRow(CType(grdNew, DevExpress.XtraGrid.GridControl))
        If drs Is Nothing OrElse drs.Length = 0 Then Return
        If MessageBox.Show("确定要删除选中的这些行吗？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            For i As Integer = drs.Length - 1 To 0 Step -1 '从下往上删
                drs(i).Delete()
            Next
        End If
    End Sub

    Private Sub CButton3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton3.Click
        ' This adds a blank rule row for this contract, which appears in all three grids bound to
        ' S_CONTRACT_RULE.
        Dim dr As DataRow = ds.Tables("S_CONTRACT_RULE").NewRow()
        dr("CONTRACT_ID") = Me.ID
        dr("RULE_ID") = UIProxy.GetPKID()
        ds.Tables("S_CONTRACT_RULE").Rows.Add(dr)
    End Sub

End Class
