' Maintains order rows for whole vehicles held in the shared DataSet ds2, shown in two linked
' grids: grdHead lists batches (customer, creation time, creator and row count), and grdList shows
' the rows of the selected batch. Edits stay pending in ds2 until a handler sends them with
' UIProxy.UpdateDataSet. After a successful send, AcceptChanges clears them; after a failed one,
' they stay pending. Excel import builds new rows in a separate empty DataSet, saves them, then
' merges them into ds2, while a second import updates existing rows matched by VIN. Column
' captions come from per-customer layouts. Excel headers are matched against those captions, so
' LoadLayout runs before each import.
Imports TMS.GUI.Control
Imports QUANEREL.Common
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports TMS.GUI.LogixConnector
Imports TMS.Model

Public Class ucZhen
    Inherits CUserControl
    ''' <summary>
    ''' Filled by the host, not here. Tables(0) and Tables("IFM_PRE_LIST") are used as the same
    ''' table, so that table must come first in the set.
    ''' </summary>
    Public ds2 As DataSet
    ''' <summary>
    ''' Batch summary bound to grdHead. RefreshGroup rebuilds it and AddGroup appends to it, so it
    ''' is Nothing until RefreshGroup has run with chkDate checked.
    ''' </summary>
    Private resultTable As DataTable
    ''' <summary>
    ''' Every selected row is checked before any is deleted. The first row that fails shows its VIN
    ''' and ends the whole operation, so a mixed selection deletes nothing.
    ''' </summary>
    Private Sub CButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim rows() As DataRow = CommonHelper.GetMultiSelectedDataRow(grdList)
        If rows Is Nothing Then Exit Sub
        If rows.Length = 0 Then Exit Sub

        For Each row As DataRow In rows
            If row("CREATE_BY").ToString() <> UserInfo.userName Then
                MessageBox.Show(row("VIN").ToString() & "不是您本人创建的，不可删除")
                Exit Sub
            End If
            ' A non-empty AP_ID or TAX_ID marks the row as settled on one side, and a non-empty
            ' FJZT marks it as completed.
            If row("AP_ID").ToString() <> "" Then
                MessageBox.Show(row("VIN").ToString() & "下游已经结算，不可删除")
                Exit Sub
            End If
            If row("TAX_ID").ToString() <> "" Then
                MessageBox.Show(row("VIN").ToString() & "上游已经结算，不可删除")
                Exit Sub
            End If
            If row("FJZT").ToString() <> "" Then
                MessageBox.Show(row("VIN").ToString() & "已经运输完结，不可删除")
                Exit Sub
            End If
        Next
        If MessageBox.Show("确定要删除吗?", "提示", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            For Each row As DataRow In rows
                ' Deleting an Added row removes it outright; other rows are only marked Deleted
                ' until Save sends them.
                row.Delete()
            Next
            MessageBox.Show("已删除行，请点击【保存】确认。")
        End If

    End Sub

    ''' <summary>
    ''' Clears the completion status and date on the selected rows and saves at once, without
    ''' asking. UpdateDataSet sends every pending change in ds2, so any other unsaved edits go out
    ''' as well.
    ''' </summary>
    Private Sub CButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelComplete.Click
        Dim rows() As DataRow = CommonHelper.GetMultiSelectedDataRow(grdList)
        If rows Is Nothing Then Exit Sub
        If rows.Length = 0 Then Exit Sub

        For Each row As DataRow In rows
            row("FJZT") = DBNull.Value
            row("DEP_DATE") = DBNull.Value
        Next
        ' The charge log is written while the changes are still pending, because AcceptChanges
        ' afterwards discards them.
        LogHelper.SaveChargeLog(ds2, "订单管理-整板取消完结")
        If UIProxy.UpdateDataSet(ds2) Then
            ' Only a successful send accepts the changes; after a failure they stay pending so the
            ' user can retry.
            ds2.AcceptChanges()
        Else
            MessageBox.Show("请注意，保存失败！请检查录入字段是否有超长，修改的数据如果已被其他同事更改，也会保存失败，可刷新后重新修改；如有新增数据可先导出excel，重新进入模块后重试")
        End If
    End Sub

    ''' <summary>
    ''' The footer is turned off during the export so its summary row is left out of the sheet. If
    ''' the export throws, it stays off.
    ''' </summary>
    Private Sub CButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton13.Click
        gvList2.OptionsView.ShowFooter = False
        grdList.ExportToExcel()
        gvList2.OptionsView.ShowFooter = True
    End Sub

    ''' <summary>
    ''' SaveLog must run after the send succeeds but before AcceptChanges, because it reads
    ''' GetChanges and the Original row versions, which AcceptChanges erases.
    ''' </summary>
    Private Sub CSaveButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        LogHelper.SaveChargeLog(ds2, "订单管理-整板")
        If UIProxy.UpdateDataSet(ds2) Then
            SaveLog()
            ds2.AcceptChanges()
            MessageBox.Show("保存成功")
        Else
            MessageBox.Show("请注意，保存失败！请检查录入字段是否有超长，修改的数据如果已被其他同事更改，也会保存失败，可刷新后重新修改；如有新增数据可先导出excel，重新进入模块后重试")
        End If
    End Sub

    ''' <summary>
    ''' Writes one log entry per changed field of each Modified row in the first table. Added rows
    ''' have no original version and Deleted rows no current one, so both are skipped. Values are
    ''' compared as strings: if ZAITU_NO goes from empty to A1, one entry is written with the column
    ''' caption, VIN, CAR_ID, the empty string and A1.
    ''' </summary>
    Private Sub SaveLog()
        Dim upDS As DataSet = ds2.GetChanges
        If upDS Is Nothing Then Exit Sub
        For Each dr As DataRow In upDS.Tables(0).Rows
            If dr.RowState = DataRowState.Added OrElse dr.RowState = DataRowState.Deleted Then
                Continue For
            Else
                '明细数据变更的记录写入日志
                For Each col As DataColumn In upDS.Tables(0).Columns
                    If dr(col.ColumnName, DataRowVersion.Original).ToString = dr(col.ColumnName).ToString Then
                        '没变更过,什么也不做
                    Else
                        ' The grid caption is logged rather than the field name, so the entry
                        ' shows the header the user sees.
                        Dim colCaption As String = grdList.GetColCaptionByField(col.ColumnName)
                        BizHelper.SaveLog(colCaption, dr("VIN").ToString, dr("CAR_ID").ToString, dr(col.ColumnName, DataRowVersion.Original).ToString, dr(col.ColumnName).ToString)
                    End If
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Asks for a completion date, defaulting to today, marks the selected rows with the status 完结
    ''' and saves at once. A cleared date box stores DBNull instead of a date.
    ''' </summary>
    Private Sub CButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComplete.Click
        Dim rows() As DataRow = CommonHelper.GetMultiSelectedDataRow(grdList)
        If rows Is Nothing Then Exit Sub
        If rows.Length = 0 Then Exit Sub
        Dim fm As New frmGetDate("完结日期", "完结日期", Date.Today)
        If fm.ShowDialog() = DialogResult.OK Then
            For Each row As DataRow In rows
                row("FJZT") = "完结"
                row("DEP_DATE") = IIf(fm.edtDate.Text = "", DBNull.Value, fm.edtDate.DateTime)
            Next
            LogHelper.SaveChargeLog(ds2, "订单管理-整板完结")
            If UIProxy.UpdateDataSet(ds2) Then
                ds2.AcceptChanges()
            Else
                MessageBox.Show("请注意，保存失败！请检查录入字段是否有超长，修改的数据如果已被其他同事更改，也会保存失败，可刷新后重新修改；如有新增数据可先导出excel，重新进入模块后重试")
            End If
        End If
    End Sub

    ''' <summary>
    ''' The layout is loaded first so the gvList2 captions belong to the current customer, because
    ''' ImportPlan maps Excel headers to those captions.
    ''' </summary>
    Private Sub CButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImp.Click
        LoadLayout()
        ImportPlan()
    End Sub

    ''' <summary>
    ''' Runs the dialog, reads the sheet, optionally checks dates, then builds one new row per sheet
    ''' row in an empty copy of IFM_PRE_LIST. The rows are previewed in frmImportSan and saved only
    ''' if the preview is confirmed.
    ''' </summary>
    Public Sub ImportPlan()
        Dim picname As String
        Dim mainBrand As String
        Dim subBrand As String

        Dim frm As New frmImpZhen()
        ' Passes the filter box customer to the dialog as its starting value.
        If edtCustomer.Text <> "" Then
            frm.customer = edtCustomer.Text
        End If

        Dim result As DialogResult
        result = frm.ShowDialog
        If result = DialogResult.OK Then
            ' One server timestamp is used for every imported row. That makes the whole import
            ' share a CREATE_DATE, which RefreshGroup then groups into a single batch entry.
            Dim dtNow As String = UIProxy.GetAppServerDateTime
            ' The always-false condition returns the table schema with no rows, as a container for
            ' the new rows.
            Dim preds As DataSet = UIProxy.GetDataSet("IFM_PRE_LIST", " AND 1=0 ")
            Dim edt As DataTable = CommonHelper.GetExcelDataTable("1=1")
            If edt Is Nothing Then
                Exit Sub
            End If

            If edt.Rows.Count = 0 Then
                MessageBox.Show("模板没有数据可以导入")
                Exit Sub
            End If

            ' Counts sheet rows from 2 because row 1 holds the headers. A blank date in the third
            ' data row is therefore reported as row 4.
            Dim i As Integer = 2
            Dim st As DataTable = UIProxy.GetDataSet("S_ACCOUNTS", " and customer = 1").Tables(0)
            mainBrand = CommonHelper.GetGmConfig(GmConfig.品牌名).ToUpper
            picname = CommonHelper.GetGmConfig(GmConfig.派车单).ToUpper
            subBrand = CommonHelper.GetGmConfig(GmConfig.泛亚品牌)
            ' Shown while rows are built; the Finally block closes and disposes it on every exit
            ' from the Try, including the Exit Sub calls.
            Dim fm As New DevExpress.Utils.WaitDialogForm("导入中...", "请稍后")
            Try
                ' The 订单导入 captions from grid_car go through the grid's custom captions, so the
                ' date check looks for the header as the user renamed it.
                Dim custCaption As String = UIProxy.GetSingleValBySQL("select col_caption from  grid_car where biz_type ='订单导入' and col_field = 'CUSTOMER'")
                Dim brandCaption As String = UIProxy.GetSingleValBySQL("select col_caption from  grid_car where biz_type ='订单导入' and col_field = 'BRAND'")
                Dim delCaption As String = UIProxy.GetSingleValBySQL("select col_caption from  grid_car where biz_type ='订单导入' and col_field = 'DEL'")
                Dim vinCaption As String = UIProxy.GetSingleValBySQL("select col_caption from  grid_car where biz_type ='订单导入' and col_field = 'VIN'")
                Dim dateCaption As String = UIProxy.GetSingleValBySQL("select col_caption from  grid_car where biz_type ='订单导入' and col_field = 'ORDER_DATE'")
                Dim polCaption As String = UIProxy.GetSingleValBySQL("select col_caption from  grid_car where biz_type ='订单导入' and col_field = 'POL'")
                Dim custCaption2 As String = grdList.GetZDYcaption(custCaption)
                Dim brandCaption2 As String = grdList.GetZDYcaption(brandCaption)
                Dim dateCaption2 As String = grdList.GetZDYcaption(dateCaption)
                Dim delCaption2 As String = grdList.GetZDYcaption(delCaption)
                Dim vinCaption2 As String = grdList.GetZDYcaption(vinCaption)
                Dim polCaption2 As String = grdList.GetZDYcaption(polCaption)
                Dim dispatchDept As String = CommonHelper.GetGmConfig(GmConfig.泛亚派车部门)
                Dim cc As DataTable = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", New Object() {"select distinct s_accounts.accounts_sname,s_accounts_brand.brand from s_accounts,s_accounts_brand where s_accounts.accounts_id(+) = s_accounts_brand.accounts_id"}).Tables(0)
                ' When the GmConfig.泛亚品牌 setting is ON, a blank date in any sheet row stops the
                ' whole import before any row is built. The check applies only if the sheet has
                ' the date column.
                If subBrand.ToString.ToUpper = "ON" Then
                    For Each row As DataRow In edt.Rows
                        If edt.Columns.Contains(dateCaption2) AndAlso row(dateCaption2).ToString = "" Then
                            MessageBox.Show("第 " & i.ToString & " 行的" & dateCaption2 & "有空白项，请录入后重新导入，留白将无法导入")
                            Exit Sub
                        End If
                        i += 1
                    Next
                End If

                Dim cnt As Integer = 0
                Dim dc As Integer = edt.Rows.Count
                Dim dcs As String = dc.ToString
                For Each rowex As DataRow In edt.Rows
                    cnt += 1
                    ' Progress text such as 3/120.
                    fm.Caption = cnt.ToString & "/" & dcs
                    Dim row As DataRow = preds.Tables("IFM_PRE_LIST").NewRow
                    ' Each row gets a fresh key from the server, and VIN_ID takes the same value.
                    row("CAR_ID") = UIProxy.GetPKID
                    row("VIN_ID") = row("CAR_ID")
                    row("B_CONFIRM") = 1
                    row("B_SAN") = 0
                    '自定义字段 EXCEL表头的中文名和数据库里的中文名是一致的
                    For Each col As GridColumn In gvList2.Columns
                        Try
                            If rowex.Table.Columns.Contains(col.Caption) Then
                                If rowex(col.Caption).ToString.Trim = "" Then
                                    row(col.FieldName) = DBNull.Value
                                Else
                                    If rowex.Table.Columns(col.Caption).DataType.Name.ToUpper = "STRING" Then
                                        row(col.FieldName) = rowex(col.Caption).ToString.Trim
                                    Else
                                        row(col.FieldName) = rowex(col.Caption)
                                    End If

                                End If
                            End If
                        Catch ex As Exception

                        End Try

                    Next
                    ' Set after the mapping, so sheet columns cannot override the creator or the
                    ' creation time.
                    row("CREATE_BY") = UserInfo.userName
                    row("CREATE_DATE") = dtNow

                    ' Non-empty dialog fields override the sheet for every row of the import.
                    If frm.edtCustomer.Text <> "" Then
                        row("CUSTOMER") = frm.edtCustomer.Text
                    End If
                    If frm.edtBrand.Text <> "" Then
                        row("BRAND") = frm.edtBrand.Text
                    End If
                    If frm.edtPol.Text <> "" Then
                        row("POL") = frm.edtPol.Text
                    End If
                    If frm.edtFromCity.Text <> "" Then
                        row("FROM_CITY") = frm.edtFromCity.Text
                    End If
                    ' When the sheet gives no TRANS_BY, the importer and the import time are
                    ' filled in.
                    If row("TRANS_BY").ToString = "" Then
                        row("TRANS_BY") = UserInfo.userName
                        row("TRANS_BY_DATE") = dtNow
                    End If
                    preds.Tables("IFM_PRE_LIST").Rows.Add(row)
                Next
                ' Closed before the preview opens; the second Close in Finally runs on an already
                ' closed form.
                fm.Close()
                Dim frm2 As New frmImportSan
                frm2.dv = New DataView(preds.Tables("IFM_PRE_LIST"))
                If frm2.ShowDialog() = DialogResult.OK Then
                    LogHelper.SaveChargeLog(preds, "订单管理-整板导入")
                    ' The import is saved on its own and accepted before merging. Merge keeps the
                    ' source row states, so the merged rows arrive in ds2 as Unchanged and a later
                    ' Save does not send them again.
                    If UIProxy.UpdateDataSet(preds) Then
                        preds.AcceptChanges()
                        ds2.Merge(preds)
                        ShowAlert("导入成功")
                    Else
                        MessageBox.Show("保存失败，请检查字段录入长度和网络情况，并重试")
                    End If
                Else
                    ' Rejecting removes the Added rows, so a cancelled import leaves nothing
                    ' behind.
                    preds.RejectChanges()
                    MessageBox.Show("已取消导入")
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                fm.Close()
                fm.Dispose()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Makes sure grdHead has an entry for cus, created today by the current user. Nothing is added
    ''' if the selected entry already has that customer, today's date string and this user.
    ''' Otherwise a row with CAR_NUM left empty is appended. resultTable must already exist.
    ''' </summary>
    Public Sub AddGroup(ByVal cus As String)
        Dim row As DataRow = CommonHelper.GetSelectDataRow(grdHead)
        '选中账号
        If row Is Nothing Then
            Dim r As DataRow = resultTable.NewRow
            r("CUSTOMER") = cus
            r("CREATE_DATE") = DateTime.Today.ToString("yyyy/MM/dd")
            r("CREATE_BY") = UserInfo.userName
            resultTable.Rows.Add(r)
        Else
            '比较选中的账号是不是新增的客户
            If row("CUSTOMER").ToString = cus AndAlso row("CREATE_DATE").ToString = DateTime.Today.ToString("yyyy/MM/dd") AndAlso row("CREATE_BY") = UserInfo.userName Then
                Exit Sub
            End If

            Dim r As DataRow = resultTable.NewRow
            r("CUSTOMER") = cus
            r("CREATE_DATE") = DateTime.Today.ToString("yyyy/MM/dd")
            r("CREATE_BY") = UserInfo.userName
            resultTable.Rows.Add(r)
        End If
        ' The new batch is chosen at once, so its rows show and the next 新增 finds it selected.
        GridView1.FocusedRowHandle = GridView1.GetRowHandle(resultTable.Rows.Count - 1)
    End Sub


    ''' <summary>
    ''' Only when chkDate is checked, groups the non-deleted rows of ds2 by customer, creation time
    ''' to the second and creator, and counts each group into CAR_NUM. A new table replaces the grid
    ''' source each time. When chkDate is unchecked, the old table and grid stay as they were.
    ''' </summary>
    Public Sub RefreshGroup()
        '统计客户分组
        If chkDate.Checked Then
            Dim groupItems = From row In ds2.Tables(0)
                            Where row.RowState <> DataRowState.Deleted
                            Group By customer = row.Field(Of String)("CUSTOMER"), createDate = row.Field(Of DateTime)("CREATE_DATE").ToString("yyyy/MM/dd  HH:mm:ss"), createBy = row.Field(Of String)("CREATE_BY") Into Group
                            Select New With {.CUSTOMER = customer, .CREATE_DATE = createDate, .CREATE_BY = createBy, .COUNT = Group.Count()}
            ' The column order must match the argument order of Rows.Add below.
            resultTable = New DataTable()
            resultTable.Columns.Add("CUSTOMER", GetType(String))
            resultTable.Columns.Add("CREATE_DATE", GetType(String))
            resultTable.Columns.Add("CREATE_BY", GetType(String))
            resultTable.Columns.Add("CAR_NUM", GetType(Integer))
            For Each p In groupItems
                resultTable.Rows.Add(p.CUSTOMER, p.CREATE_DATE, p.CREATE_BY, p.COUNT)
            Next
            grdHead.DataSource = resultTable

        End If
    End Sub

    ''' <summary>
    ''' Adds a blank, confirmed row to ds2 only; it reaches the server when Save is pressed.
    ''' </summary>
    Private Sub CAddButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAddButton2.Click
        Dim row1 As DataRow = CommonHelper.GetSelectDataRow(grdHead)
        ' The new row belongs to the customer currently typed in the filter box. AddGroup then
        ' gives it a batch entry, keyed on today's date, so the row is dated today without a time.
        Dim row As DataRow = ds2.Tables("IFM_PRE_LIST").NewRow
        row("CAR_ID") = UIProxy.GetPKID
        row("VIN_ID") = row("CAR_ID")
        row("CREATE_BY") = UserInfo.userName
        row("CREATE_DATE") = DateTime.Today
        ' An empty filter box gives the row an empty customer, not 全部.
        row("CUSTOMER") = edtCustomer.Text.Trim
        row("B_CONFIRM") = 1
        row("B_SAN") = 0
        ds2.Tables("IFM_PRE_LIST").Rows.Add(row)

        AddGroup(edtCustomer.Text.Trim)

    End Sub

    ''' <summary>
    ''' Each change of customer reloads that customer's layout, including changes made by
    ''' LoadDetail.
    ''' </summary>
    Private Sub edtCustomer_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles edtCustomer.EditValueChanged
        LoadLayout()
    End Sub

    ''' <summary>
    ''' Picks the layout key: 全部 when the box is empty, otherwise the trimmed customer. With
    ''' chkGrid2 checked, the locally saved layout is loaded. Otherwise the account's
    ''' S_ACCOUNTS_FIELD rows set captions and order, and an account without such rows falls back to
    ''' the saved layout. Single quotes are doubled for the SQL literals, so A'B becomes 'A''B'.
    ''' </summary>
    Public Sub LoadLayout()
        Dim customer As String = ""
        If edtCustomer.Text = "" Then
            customer = "全部"
        Else
            customer = edtCustomer.Text.Trim
        End If
        If chkGrid2.Checked Then '加载本机自定义数据
            grdList.quickLoadZDYlayou(customer)
        Else '优先加载客户资料自定义 
            '判断是否有定制已有
            Dim AccountID As String = UIProxy.GetSingleValBySQL("SELECT ACCOUNTS_ID FROM S_ACCOUNTS WHERE ACCOUNTS_SNAME = '" & customer.Replace("'", "''") & "'")
            If AccountID <> "" Then
                Dim st As DataTable = UIProxy.GetDataSet("S_ACCOUNTS_FIELD", " AND ACCOUNTS_ID='" & AccountID.Replace("'", "''") & "' ORDER BY SEQ").Tables(0)
                If st.Rows.Count > 0 Then '有定制
                    For Each row As DataRow In st.Rows
                        For Each col As GridColumn In gvList2.Columns
                            If col.FieldName = row("FIELD_CODE").ToString Then
                                col.Caption = row("FIELD_NAME").ToString
                                ' The rows are read in SEQ order, so each VisibleIndex is placed
                                ' after the earlier ones. Columns not listed keep their state. A
                                ' non-numeric SEQ makes CInt throw.
                                col.VisibleIndex = CInt(row("SEQ").ToString)
                            End If
                        Next
                    Next
                Else '无定制
                    grdList.quickLoadZDYlayou(customer)
                End If
            Else  '无定制
                grdList.quickLoadZDYlayou(customer)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Filters grdList to the batch selected in grdHead and shows all rows when nothing is
    ''' selected. With chkDate checked, the filter also needs an exact CREATE_DATE match; without
    ''' it, only customer and creator are used. The filter goes on the table's shared DefaultView,
    ''' so it stays in place for any other code that binds that view.
    ''' </summary>
    Public Sub LoadDetail()
        If chkDate.Checked Then

            Dim cs As String = ""
            Dim tm As String = ""
            Dim vd As String = ""
            Dim tq As String = ""
            Dim row As DataRow = CommonHelper.GetSelectDataRow(grdHead)
            If row Is Nothing Then
                cs = "全部"
            Else
                cs = row("CUSTOMER").ToString
                tm = row("CREATE_BY").ToString
                vd = row("CREATE_DATE").ToString
                ' Setting the text fires EditValueChanged, which loads the layout before the
                ' explicit LoadLayout below runs again.
                edtCustomer.Text = cs
            End If
            If cs = "全部" Then
                Dim sksf As DataView = ds2.Tables(0).DefaultView
                sksf.RowFilter = ""
                grdList.DataSource = sksf
            ElseIf chkDate.Checked = True Then
                Dim sksf As DataView = ds2.Tables(0).DefaultView
                Dim a As New Date
                ' The batch string from RefreshGroup is parsed and rewritten as a # date literal
                ' for RowFilter. A batch stamped at 09:30:15 therefore matches only rows created
                ' in that exact second.
                a = Convert.ToDateTime(vd)
                vd = a.ToString("yyyy/MM/dd HH:mm:ss")
                sksf.RowFilter = "CUSTOMER= '" & cs.Replace("'", "''") & "'  AND CREATE_BY = '" & tm.Replace("'", "''") & "' AND CREATE_DATE = #" & vd & "#"
                grdList.DataSource = sksf
            End If

            LoadLayout()
        Else
            Dim cs1 As String = ""
            Dim tm1 As String = ""
            Dim vd1 As String = ""
            Dim tq1 As String = ""
            Dim row As DataRow = CommonHelper.GetSelectDataRow(grdHead)
            If row Is Nothing Then
                cs1 = "全部"
            Else
                cs1 = row("CUSTOMER").ToString
                tm1 = row("CREATE_BY").ToString
                vd1 = row("CREATE_DATE").ToString
                edtCustomer.Text = cs1
            End If
            If cs1 = "全部" Then
                Dim sksf As DataView = ds2.Tables(0).DefaultView
                sksf.RowFilter = ""
                grdList.DataSource = sksf
            Else
                Dim sksf As DataView = ds2.Tables(0).DefaultView
                sksf.RowFilter = "CUSTOMER= '" & cs1.Replace("'", "''") & "'  AND CREATE_BY = '" & tm1.Replace("'", "''") & "'"
                grdList.DataSource = sksf
            End If

            LoadLayout()
        End If
    End Sub
    ''' <summary>
    ''' Sets up the combo boxes when the control loads.
    ''' </summary>
    Private Sub ucZhen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CommonHelper.InitComboBoxEdit(Me)
        Dim b1 As Boolean, b2 As Boolean
        b1 = UserInfo.HasPrivilege("020001")
        b2 = UserInfo.HasPrivilege("020002")
    End Sub

    ''' <summary>
    ''' Saves the current grid layout under the customer key, or under 全部 when the box is empty.
    ''' </summary>
    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        Dim customer As String = ""
        If edtCustomer.Text = "" Then
            customer = "全部"
        Else
            customer = edtCustomer.Text.Trim
        End If
        If grdList.quickSaveZDYlayout(customer) Then
            ShowAlert("已保存[" & customer & "]的布局")
        End If
    End Sub

    Private Sub CButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton3.Click
        LoadLayout()
    End Sub

    ''' <summary>
    ''' Only Yes resets the layout; No and Cancel both leave it unchanged.
    ''' </summary>
    Private Sub CButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton2.Click
        If MessageBox.Show("确定要重置布局吗？(将会变回默认样式)", "提示", MessageBoxButtons.YesNoCancel) = DialogResult.Yes Then
            Dim customer As String = ""
            If edtCustomer.Text = "" Then
                customer = "全部"
            Else
                customer = edtCustomer.Text.Trim
            End If
            grdList.quickDeleteZDYlayout(customer)
        End If
    End Sub
    ''' <summary>
    ''' The alert is anchored to the ancestor seven Parent levels up, so the control must be nested
    ''' at least that deep.
    ''' </summary>
    Private Sub ShowAlert(ByVal msg As String)
        AlertControl1.Show(Me.Parent.Parent.Parent.Parent.Parent.Parent.Parent, "", msg)
    End Sub


    ''' <summary>
    ''' Updates existing rows from a sheet by VIN. Fields whose caption is a sheet header take the
    ''' first matching sheet row's non-blank value. Nothing is saved here: the changes stay pending
    ''' until Save.
    ''' </summary>
    Private Sub CButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImp2.Click
        LoadLayout()
        Dim ccc As String = UIProxy.GetSingleValBySQL("select col_caption from  grid_car where biz_type ='订单导入' and col_field = 'VIN'")
        Dim vinCaption As String = grdList.GetZDYcaption(ccc)
        Dim dtexcel As DataTable = CommonHelper.GetExcelDataTable("1=1")
        If dtexcel Is Nothing Then
            Exit Sub
        End If

        If dtexcel.Columns.Contains(vinCaption) = False Then
            ShowAlertMsg("没有找到车架号列：" & vinCaption)
            Exit Sub
        End If

        Dim cnt As Integer = 0

        For Each row As DataRow In ds2.Tables("IFM_PRE_LIST").Rows
            Dim rows() As DataRow
            If row.RowState = DataRowState.Deleted Then
                Continue For
            End If
            If row("VIN").ToString = "" Then
                Continue For
            End If
            ' Brackets let the caption hold spaces, and backslash and ] are escaped for the Select
            ' syntax, so A]B becomes [A\]B].
            Dim vinCol As String = "[" & vinCaption.Replace("\", "\\").Replace("]", "\]") & "]"
            ' If several sheet rows share a VIN, only rows(0) is used.
            rows = dtexcel.Select(vinCol & "='" & row("VIN").ToString.Replace("'", "''") & "' and " & vinCol & " is not null ")
            If rows.Length = 0 Then
                Continue For
            End If
            For Each col As GridColumn In gvList2.Columns
                If dtexcel.Columns.Contains(col.Caption) Then
                    Try
                        ' VIN and the creation fields are never overwritten. UNIT_RATE is kept
                        ' once TAX_ID is set, and UNIT_RATE_AP once AP_ID is set, so settled
                        ' prices stay unchanged.
                        If col.FieldName.ToUpper = "VIN" Then Continue For
                        If col.FieldName.ToUpper = "CREATE_BY" Then Continue For
                        If col.FieldName.ToUpper = "CREATE_DATE" Then Continue For
                        If col.FieldName = "UNIT_RATE" And row("TAX_ID").ToString <> "" Then Continue For
                        If col.FieldName = "UNIT_RATE_AP" And row("AP_ID").ToString <> "" Then Continue For
                        ' A blank cell never clears a value, and equal string forms are not
                        ' counted. A field holding 10 and a cell holding 10 add nothing to cnt.
                        If rows(0)(col.Caption).ToString <> "" Then
                            If row(col.FieldName).ToString <> rows(0)(col.Caption).ToString Then
                                row(col.FieldName) = rows(0)(col.Caption)
                                cnt += 1
                            End If
                        End If
                    Catch ex As Exception
                    End Try
                End If
            Next
        Next
        ' cnt counts changed fields across all rows, not changed rows.
        MessageBox.Show("本次导入更新了 " & cnt.ToString & " 个数据字段，请确认后点击 [保存] ")

    End Sub

    ''' <summary>
    ''' Sets up the combo boxes again.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        CommonHelper.InitComboBoxEdit(Me)
    End Sub

    ''' <summary>
    ''' Writes the entered value to ZAITU_NO on the selected rows, saves at once and logs each
    ''' changed field. An empty box stores an empty string, not DBNull.
    ''' </summary>
    Private Sub CButton4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton4.Click
        Dim rows() As DataRow = CommonHelper.GetMultiSelectedDataRow(grdList)
        If rows Is Nothing Then Exit Sub
        If rows.Length = 0 Then Exit Sub
        Dim fm As New frmValue()

        If fm.ShowDialog() = DialogResult.OK Then
            For Each row As DataRow In rows
                row("ZAITU_NO") = fm.edtValue.Text
            Next
            LogHelper.SaveChargeLog(ds2, "订单管理-整板在途")
            If UIProxy.UpdateDataSet(ds2) Then
                SaveLog()
                ds2.AcceptChanges()
                ShowAlert("保存成功")
            Else
                MessageBox.Show("请注意，保存失败！请检查录入字段是否有超长，修改的数据如果已被其他同事更改，也会保存失败，可刷新后重新修改；如有新增数据可先导出excel，重新进入模块后重试")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Choosing a batch in grdHead filters the detail grid to it.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        LoadDetail()
    End Sub

    ''' <summary>
    ''' Regrouping must come before LoadDetail so the selection it reads belongs to the new summary.
    ''' When unchecked, the old entries stay and the filter drops the date.
    ''' </summary>
    Private Sub chkDate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDate.CheckedChanged
        RefreshGroup()
        LoadDetail()
    End Sub

    Private Sub chkGrid2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGrid2.CheckedChanged
        LoadLayout()
    End Sub

    Private Sub chkGrid_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGrid.CheckedChanged
        LoadLayout()
    End Sub

    ''' <summary>
    ''' Hides the batch grid while the box is checked.
    ''' </summary>
    Private Sub CCheckEdit1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCheckEdit1.CheckedChanged
        If CCheckEdit1.Checked = True Then
            grdHead.Visible = False
        Else
            grdHead.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Performs the same regroup and reload as chkDate.
    ''' </summary>
    Private Sub chkOrder_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RefreshGroup()
        LoadDetail()
    End Sub
End Class
