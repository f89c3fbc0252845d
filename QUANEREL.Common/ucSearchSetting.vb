' Lets a user maintain search-field definitions for a chosen business category, plus the item
' lists of custom dropdown fields, and then save them through UIProxy. Loading the control fills
' the category combo from a JSON web service and three server tables. Choosing a category loads
' both search tables into one shared DataSet. It then shows that category's fields in grdData and
' the focused field's items in grdDrop. The add, preset and delete handlers only change rows in
' that DataSet, so nothing reaches the server until the save button calls UpdateDataSet, and they
' rely on LoadData and ShowDrop having already set ds, dv and dv2.
Imports TMS.GUI.LogixConnector
Imports System.IO
Imports System.Net
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class ucSearchSetting
    ''' <summary>
    ''' Holds both GRID_SEARCH and GRID_SEARCH_DROP. Every grid and add/delete handler edits these
    ''' tables, and LoadData replaces the whole set, which discards any changes not yet saved.
    ''' </summary>
    Private ds As DataSet
    ''' <summary>
    ''' Default view of GRID_SEARCH filtered to the chosen category. Its visible row count sets
    ''' SEARCH_SEQ for each new field.
    ''' </summary>
    Private dv As DataView
    ''' <summary>
    ''' Default view of GRID_SEARCH_DROP filtered to the focused field's INTER_ID. ShowDrop sets it
    ''' and CAddButton2 reads it when adding items.
    ''' </summary>
    Private dv2 As DataView

    ''' <summary>
    ''' Rebuilds the category list on demand without touching either grid.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Me.InitControl()
    End Sub
    Private Sub ucSearchSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.InitControl()
    End Sub
    ''' <summary>
    ''' Only rebuilds the category list; it does not reload grid data.
    ''' </summary>
    Public Sub InitControl()
        Me.RefreshCodeType()
    End Sub
    ''' <summary>
    ''' Fills the category combo from four sources in order: the web service list, then REP_NAME,
    ''' MODUAL_NAME and EXPENSE_TYPE rows. Items are cleared once at the start, so repeated calls do
    ''' not pile up entries, but a name found in two sources appears twice.
    ''' </summary>
    Private Sub RefreshCodeType()

        Dim Uri As Uri = New Uri(VendorUrl("https://www.tms-server.example/tms/server/client/api.php?fun=GetSearchTypeList"))
        Dim myReq As HttpWebRequest = CType(HttpWebRequest.CreateDefault(Uri), HttpWebRequest)
        myReq.Method = "GET"
        Dim Result As String
        ' The Using blocks dispose the reader and the response even when reading throws. A failed
        ' request raises a WebException out of this method.
        Using HttpWResp As HttpWebResponse = CType(myReq.GetResponse(), HttpWebResponse)
            Dim myStream As Stream = HttpWResp.GetResponseStream()
            Using sr As StreamReader = New StreamReader(myStream)
                Result = sr.ReadToEnd()
            End Using
        End Using

        ' The response must be a JSON object whose list property is an array of objects. Otherwise
        ' DirectCast or the loop's cast throws InvalidCastException.
        Dim myObj As JObject = DirectCast(JsonConvert.DeserializeObject(Result), JObject)
        Dim OrderIds As JArray = DirectCast(myObj.GetValue("list"), JArray)

        Me.edtType.Properties.Items.Clear()
        For Each jaDetail As JObject In OrderIds
            Me.edtType.Properties.Items.Add(jaDetail.Item("SEARCH_BIZ_CODE").ToString)
        Next

        Dim dsDropCode As DataSet = UIProxy.GetDataSet("S_STATIC_SET", " AND 1=1 ")
        ' A Nothing result skips that source instead of failing the whole list; the same check
        ' guards the two sources below.
        If dsDropCode IsNot Nothing Then
            For Each dr As DataRow In dsDropCode.Tables(0).Rows
                Me.edtType.Properties.Items.Add(dr("REP_NAME").ToString)
            Next
        End If

        Dim dsModual As DataSet = UIProxy.GetDataSet("S_MODUAL_SET", " AND 1=1 ")
        If dsModual IsNot Nothing Then
            For Each dr As DataRow In dsModual.Tables(0).Rows
                Me.edtType.Properties.Items.Add(dr("MODUAL_NAME").ToString)
            Next
        End If

        Dim dsExpense As DataSet = UIProxy.GetDataSet("GRID_EXPENSE", " AND 1=1 ")
        If dsExpense IsNot Nothing Then
            ' Each expense type yields two entries, the plain name and the name with the -添加明细
            ' suffix, so a type X gives both X and X-添加明细.
            For Each dr As DataRow In dsExpense.Tables(0).Rows
                Me.edtType.Properties.Items.Add(dr("EXPENSE_TYPE").ToString)
                Me.edtType.Properties.Items.Add(dr("EXPENSE_TYPE").ToString + "-添加明细")
            Next
        End If


        ' Sorting is switched on after every item is added, so the final order is sorted rather
        ' than grouped by source.
        Me.edtType.Properties.Sorted = True

    End Sub
    ''' <summary>
    ''' Selecting a category reloads at once, so unsaved edits made under the previous category are
    ''' discarded.
    ''' </summary>
    Private Sub edtType_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles edtType.SelectedValueChanged
        Me.LoadData()
    End Sub
    ''' <summary>
    ''' Refetches both tables on every call and merges the drop table into the same DataSet, so
    ''' later lookups by table name find it there. It then binds the filtered field view and
    ''' refreshes the item grid.
    ''' </summary>
    Public Sub LoadData()
        If Me.edtType.Text = "" Then
            Me.ShowAlertMsg("请先选择板块")
            Exit Sub
        End If

        ds = UIProxy.GetDataSet("GRID_SEARCH", " AND 1=1 ")
        ds.Merge(UIProxy.GetDataSet("GRID_SEARCH_DROP", " AND 1=1 ").Tables(0))

        dv = ds.Tables("GRID_SEARCH").DefaultView
        ' Single quotes are doubled for the filter expression, so a category A'B becomes
        ' SEARCH_BIZ_CODE='A''B' rather than breaking the expression.
        dv.RowFilter = "SEARCH_BIZ_CODE='" & Replace(Me.edtType.Text, "'", "''") & "'"
        Me.grdData.DataSource = dv

        ' Called explicitly so grdDrop follows the newly bound rows instead of depending on a
        ' focus event.
        Me.ShowDrop()
    End Sub

    Private Sub CSearchButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSearchButton1.Click
        Me.LoadData()
    End Sub

    ''' <summary>
    ''' Keeps the item grid in step with whichever field row has focus.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        Me.ShowDrop()
    End Sub
    ''' <summary>
    ''' With no focused field row, grdDrop is cleared. Otherwise it shows only item rows whose
    ''' SEARCH_ID equals that field's INTER_ID, and that value goes into the filter without quotes.
    ''' </summary>
    Public Sub ShowDrop()
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(Me.grdData)
        If dr Is Nothing Then
            Me.grdDrop.DataSource = Nothing
        Else
            dv2 = ds.Tables("GRID_SEARCH_DROP").DefaultView
            dv2.RowFilter = "SEARCH_ID=" & dr("INTER_ID").ToString
            Me.grdDrop.DataSource = dv2
        End If
    End Sub

    ''' <summary>
    ''' Adds a blank text-type field for the current category. SEARCH_TITLE and DROP_CODE are left
    ''' unset, and ds and dv must already be loaded.
    ''' </summary>
    Private Sub CAddButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAddButton1.Click
        If Me.edtType.Text = "" Then
            Me.ShowAlertMsg("请先选择板块")
            Exit Sub
        End If
        Dim dr As DataRow = ds.Tables("GRID_SEARCH").NewRow
        dr("INTER_ID") = UIProxy.GetPKID
        dr("SEARCH_BIZ_CODE") = Me.edtType.Text
        dr("SEARCH_TYPE") = "文本"
        ' dv hides deleted rows and other categories, so with three visible fields the new row
        ' gets SEARCH_SEQ 4. The new row matches the filter, so it appears in grdData at once.
        dr("SEARCH_SEQ") = dv.ToTable.Rows.Count + 1
        ds.Tables("GRID_SEARCH").Rows.Add(dr)

    End Sub

    Private Sub CDeleteButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CDeleteButton1.Click
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(Me.grdData)
        If dr Is Nothing Then
            Exit Sub
        End If

        ' Delete marks a saved row for removal at the next save, while a row added since the last
        ' save is dropped from the table outright.
        If MessageBox.Show("真的要删除" & dr("SEARCH_TITLE").ToString & "吗?", "提示", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            dr.Delete()
        End If
    End Sub

    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        ' AcceptChanges runs only after a successful update, so saved rows are not sent again. On
        ' failure the pending changes stay in ds for another attempt.
        If UIProxy.UpdateDataSet(ds) = True Then
            ds.AcceptChanges()
            Me.ShowNormalMsg("save successfully")
        End If
    End Sub

    Private Sub CAddButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAddButton2.Click
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(Me.grdData)
        If dr Is Nothing Then
            Exit Sub
        End If
        ' Items can only be added under a field whose SEARCH_TYPE is 自定义下拉框; for any other type
        ' the click does nothing.
        If dr("SEARCH_TYPE").ToString <> "自定义下拉框" Then Exit Sub

        Dim drnew As DataRow = ds.Tables("GRID_SEARCH_DROP").NewRow
        drnew("INTER_ID") = UIProxy.GetPKID
        drnew("SEARCH_ID") = dr("INTER_ID").ToString
        ' ShowDrop has already filtered dv2 to this field, so two existing items give ITEM_SEQ 3.
        ' The new row carries the same SEARCH_ID, so it shows in grdDrop.
        drnew("ITEM_SEQ") = dv2.ToTable.Rows.Count + 1
        ds.Tables("GRID_SEARCH_DROP").Rows.Add(drnew)
    End Sub

    ''' <summary>
    ''' Removes the focused item row with no confirmation, unlike the field delete, and the change
    ''' waits for the save button.
    ''' </summary>
    Private Sub CDeleteButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CDeleteButton2.Click
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(Me.grdDrop)
        If dr Is Nothing Then
            Exit Sub
        End If

        dr.Delete()
    End Sub

    ''' <summary>
    ''' This and each later LinkLabel handler append a preset field with fixed title, type, source
    ''' table and column for the current category. They number it after the visible fields the same
    ''' way the add button does.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        If Me.edtType.Text = "" Then
            Me.ShowAlertMsg("请先选择板块")
            Exit Sub
        End If
        Dim dr As DataRow = ds.Tables("GRID_SEARCH").NewRow
        dr("INTER_ID") = UIProxy.GetPKID
        dr("SEARCH_BIZ_CODE") = Me.edtType.Text
        dr("SEARCH_TITLE") = "客户名称"
        dr("SEARCH_TYPE") = "标准下拉框"
        ' Dropdown presets name their data source in DROP_CODE. The text, date and batch presets
        ' below set it to an empty string instead.
        dr("DROP_CODE") = "TS_CUSTOMER"
        dr("SEARCH_TABLE") = "IFM_PRE_LIST"
        dr("SEARCH_FIELD") = "CUSTOMER"
        dr("SEARCH_SEQ") = dv.ToTable.Rows.Count + 1
        ds.Tables("GRID_SEARCH").Rows.Add(dr)
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        If Me.edtType.Text = "" Then
            Me.ShowAlertMsg("请先选择板块")
            Exit Sub
        End If
        Dim dr As DataRow = ds.Tables("GRID_SEARCH").NewRow
        dr("INTER_ID") = UIProxy.GetPKID
        dr("SEARCH_BIZ_CODE") = Me.edtType.Text
        dr("SEARCH_TITLE") = "品牌"
        dr("SEARCH_TYPE") = "标准下拉框"
        dr("DROP_CODE") = "TS_BRAND"
        dr("SEARCH_TABLE") = "IFM_PRE_LIST"
        dr("SEARCH_FIELD") = "BRAND"
        dr("SEARCH_SEQ") = dv.ToTable.Rows.Count + 1
        ds.Tables("GRID_SEARCH").Rows.Add(dr)
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        If Me.edtType.Text = "" Then
            Me.ShowAlertMsg("请先选择板块")
            Exit Sub
        End If
        Dim dr As DataRow = ds.Tables("GRID_SEARCH").NewRow
        dr("INTER_ID") = UIProxy.GetPKID
        dr("SEARCH_BIZ_CODE") = Me.edtType.Text
        dr("SEARCH_TITLE") = "车架号"
        dr("SEARCH_TYPE") = "文本"
        dr("DROP_CODE") = ""
        dr("SEARCH_TABLE") = "IFM_PRE_LIST"
        dr("SEARCH_FIELD") = "VIN"
        dr("SEARCH_SEQ") = dv.ToTable.Rows.Count + 1
        ds.Tables("GRID_SEARCH").Rows.Add(dr)
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        If Me.edtType.Text = "" Then
            Me.ShowAlertMsg("请先选择板块")
            Exit Sub
        End If
        Dim dr As DataRow = ds.Tables("GRID_SEARCH").NewRow
        dr("INTER_ID") = UIProxy.GetPKID
        dr("SEARCH_BIZ_CODE") = Me.edtType.Text
        dr("SEARCH_TITLE") = "派车单号"
        dr("SEARCH_TYPE") = "文本"
        dr("DROP_CODE") = ""
        dr("SEARCH_TABLE") = "IFM_JOB_TRANS"
        dr("SEARCH_FIELD") = "TRANS_NO"
        dr("SEARCH_SEQ") = dv.ToTable.Rows.Count + 1
        ds.Tables("GRID_SEARCH").Rows.Add(dr)
    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        If Me.edtType.Text = "" Then
            Me.ShowAlertMsg("请先选择板块")
            Exit Sub
        End If
        Dim dr As DataRow = ds.Tables("GRID_SEARCH").NewRow
        dr("INTER_ID") = UIProxy.GetPKID
        dr("SEARCH_BIZ_CODE") = Me.edtType.Text
        dr("SEARCH_TITLE") = "装车地"
        dr("SEARCH_TYPE") = "文本"
        dr("DROP_CODE") = ""
        dr("SEARCH_TABLE") = "IFM_PRE_LIST"
        dr("SEARCH_FIELD") = "POL"
        dr("SEARCH_SEQ") = dv.ToTable.Rows.Count + 1
        ds.Tables("GRID_SEARCH").Rows.Add(dr)
    End Sub

    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        If Me.edtType.Text = "" Then
            Me.ShowAlertMsg("请先选择板块")
            Exit Sub
        End If
        Dim dr As DataRow = ds.Tables("GRID_SEARCH").NewRow
        dr("INTER_ID") = UIProxy.GetPKID
        dr("SEARCH_BIZ_CODE") = Me.edtType.Text
        dr("SEARCH_TITLE") = "目的地"
        dr("SEARCH_TYPE") = "文本"
        dr("DROP_CODE") = ""
        dr("SEARCH_TABLE") = "IFM_PRE_LIST"
        dr("SEARCH_FIELD") = "DEL"
        dr("SEARCH_SEQ") = dv.ToTable.Rows.Count + 1
        ds.Tables("GRID_SEARCH").Rows.Add(dr)


    End Sub

    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        If Me.edtType.Text = "" Then
            Me.ShowAlertMsg("请先选择板块")
            Exit Sub
        End If
        Dim dr As DataRow = ds.Tables("GRID_SEARCH").NewRow
        dr("INTER_ID") = UIProxy.GetPKID
        dr("SEARCH_BIZ_CODE") = Me.edtType.Text
        dr("SEARCH_TITLE") = "车架号批量查询"
        dr("SEARCH_TYPE") = "批量查询"
        dr("DROP_CODE") = ""
        dr("SEARCH_TABLE") = "IFM_PRE_LIST"
        ' Points at the same IFM_PRE_LIST.VIN column as the LinkLabel4 preset but with SEARCH_TYPE
        ' 批量查询, so both entries can exist for VIN.
        dr("SEARCH_FIELD") = "VIN"
        dr("SEARCH_SEQ") = dv.ToTable.Rows.Count + 1
        ds.Tables("GRID_SEARCH").Rows.Add(dr)


    End Sub

    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        If Me.edtType.Text = "" Then
            Me.ShowAlertMsg("请先选择板块")
            Exit Sub
        End If
        Dim dr As DataRow = ds.Tables("GRID_SEARCH").NewRow
        dr("INTER_ID") = UIProxy.GetPKID
        dr("SEARCH_BIZ_CODE") = Me.edtType.Text
        dr("SEARCH_TITLE") = "运输日期"
        dr("SEARCH_TYPE") = "日期"
        dr("DROP_CODE") = ""
        dr("SEARCH_TABLE") = "IFM_JOB_TRANS"
        dr("SEARCH_FIELD") = "TRANS_DATE"
        dr("SEARCH_SEQ") = dv.ToTable.Rows.Count + 1
        ds.Tables("GRID_SEARCH").Rows.Add(dr)


    End Sub

    ''' <summary>
    ''' Adds five IFM_EXPENSE fields at once. Each added row passes the dv filter before the next
    ''' count is taken, so they get consecutive numbers; two visible fields give 3 through 7.
    ''' </summary>
    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        If Me.edtType.Text = "" Then
            Me.ShowAlertMsg("请先选择板块")
            Exit Sub
        End If
        Dim dr As DataRow = ds.Tables("GRID_SEARCH").NewRow
        dr("INTER_ID") = UIProxy.GetPKID
        dr("SEARCH_BIZ_CODE") = Me.edtType.Text
        dr("SEARCH_TITLE") = "报销单号"
        dr("SEARCH_TYPE") = "文本"
        dr("DROP_CODE") = ""
        dr("SEARCH_TABLE") = "IFM_EXPENSE"
        dr("SEARCH_FIELD") = "EXP_NO"
        dr("SEARCH_SEQ") = dv.ToTable.Rows.Count + 1
        ds.Tables("GRID_SEARCH").Rows.Add(dr)

        ' The same dr variable is reused for each new row. The previous row is already in the
        ' table, so reassigning dr loses nothing.
        dr = ds.Tables("GRID_SEARCH").NewRow
        dr("INTER_ID") = UIProxy.GetPKID
        dr("SEARCH_BIZ_CODE") = Me.edtType.Text
        dr("SEARCH_TITLE") = "申请人"
        dr("SEARCH_TYPE") = "标准下拉框"
        dr("DROP_CODE") = "TS_USER"
        dr("SEARCH_TABLE") = "IFM_EXPENSE"
        dr("SEARCH_FIELD") = "APPLY_BY"
        dr("SEARCH_SEQ") = dv.ToTable.Rows.Count + 1
        ds.Tables("GRID_SEARCH").Rows.Add(dr)

        dr = ds.Tables("GRID_SEARCH").NewRow
        dr("INTER_ID") = UIProxy.GetPKID
        dr("SEARCH_BIZ_CODE") = Me.edtType.Text
        dr("SEARCH_TITLE") = "申请日期"
        dr("SEARCH_TYPE") = "日期"
        dr("DROP_CODE") = ""
        dr("SEARCH_TABLE") = "IFM_EXPENSE"
        dr("SEARCH_FIELD") = "APPLY_DATE"
        dr("SEARCH_SEQ") = dv.ToTable.Rows.Count + 1
        ds.Tables("GRID_SEARCH").Rows.Add(dr)

        dr = ds.Tables("GRID_SEARCH").NewRow
        dr("INTER_ID") = UIProxy.GetPKID
        dr("SEARCH_BIZ_CODE") = Me.edtType.Text
        dr("SEARCH_TITLE") = "报销人"
        dr("SEARCH_TYPE") = "文本"
        dr("DROP_CODE") = ""
        dr("SEARCH_TABLE") = "IFM_EXPENSE"
        dr("SEARCH_FIELD") = "EXP_FOR"
        dr("SEARCH_SEQ") = dv.ToTable.Rows.Count + 1
        ds.Tables("GRID_SEARCH").Rows.Add(dr)

        dr = ds.Tables("GRID_SEARCH").NewRow
        dr("INTER_ID") = UIProxy.GetPKID
        dr("SEARCH_BIZ_CODE") = Me.edtType.Text
        dr("SEARCH_TITLE") = "报销状态"
        dr("SEARCH_TYPE") = "标准下拉框"
        dr("DROP_CODE") = "TS_EXPENSE"
        dr("SEARCH_TABLE") = "IFM_EXPENSE"
        dr("SEARCH_FIELD") = "EXP_STATUS"
        dr("SEARCH_SEQ") = dv.ToTable.Rows.Count + 1
        ds.Tables("GRID_SEARCH").Rows.Add(dr)

    End Sub

    ''' <summary>
    ''' Driver and truck presets both point at IFM_JOB_TRANS, with dropdown codes TS_DRIVER and
    ''' TS_TRUCK respectively.
    ''' </summary>
    Private Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        If Me.edtType.Text = "" Then
            Me.ShowAlertMsg("请先选择板块")
            Exit Sub
        End If
        Dim dr As DataRow = ds.Tables("GRID_SEARCH").NewRow
        dr("INTER_ID") = UIProxy.GetPKID
        dr("SEARCH_BIZ_CODE") = Me.edtType.Text
        dr("SEARCH_TITLE") = "司机"
        dr("SEARCH_TYPE") = "标准下拉框"
        dr("DROP_CODE") = "TS_DRIVER"
        dr("SEARCH_TABLE") = "IFM_JOB_TRANS"
        dr("SEARCH_FIELD") = "DRIVER"
        dr("SEARCH_SEQ") = dv.ToTable.Rows.Count + 1
        ds.Tables("GRID_SEARCH").Rows.Add(dr)

    End Sub

    Private Sub LinkLabel12_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        If Me.edtType.Text = "" Then
            Me.ShowAlertMsg("请先选择板块")
            Exit Sub
        End If
        Dim dr As DataRow = ds.Tables("GRID_SEARCH").NewRow
        dr("INTER_ID") = UIProxy.GetPKID
        dr("SEARCH_BIZ_CODE") = Me.edtType.Text
        dr("SEARCH_TITLE") = "车牌号"
        dr("SEARCH_TYPE") = "标准下拉框"
        dr("DROP_CODE") = "TS_TRUCK"
        dr("SEARCH_TABLE") = "IFM_JOB_TRANS"
        dr("SEARCH_FIELD") = "TRUCK_NO"
        dr("SEARCH_SEQ") = dv.ToTable.Rows.Count + 1
        ds.Tables("GRID_SEARCH").Rows.Add(dr)

    End Sub
End Class
