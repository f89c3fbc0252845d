' Backs the editing screen for bulk-vehicle orders. The order grid (grdList/grvList) and the
' detail editors in Panel1 are bound to table IFM_PRE_LIST in ds. The segment grid grdFen shows
' the rows of ds2 whose VIN_ID equals currID. Moving focus in the order grid calls ShowDetail,
' which rebinds the panel and loads that vehicle's segments. EditValueChanged pushes editor input
' into the row, and infoChanged fills derived columns. Save validates, assigns job numbers, writes
' new rows to an XML backup, logs field changes, then updates ds and ds2 separately. The delete
' buttons only mark rows as deleted until the next save.
Imports TMS.GUI.LogixConnector
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports QUANEREL.Common
Imports DevExpress.XtraGrid.Views.Base
Imports TMS.Model
Imports System.IO
Imports Aspose.Cells
Imports TMS.GUI.Control

Partial Public Class ucSan
    Inherits TMS.GUI.Control.CUserControl


    ''' <summary>
    ''' Handles a change to a column and fills the fields that depend on it. A customer name is
    ''' looked up by accounts_sname to copy its invoicing and tax settings. A loading place (POL) or
    ''' destination (DEL) is looked up in dtDel to fill FROM_CITY or TO_CITY. Single quotes are
    ''' doubled for the Select filter, so O'Neil becomes accounts_sname='O''Neil'.
    ''' </summary>
    Public Sub infoChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs)

        If e.Column.ColumnName.ToUpper = "CUSTOMER" Then
            If edtCustomer.dtData Is Nothing Then
                Exit Sub
            End If

            ' An unknown customer leaves the row unchanged rather than clearing its tax fields.
            If edtCustomer.dtData.Select("accounts_sname='" & e.Row("CUSTOMER").ToString.Replace("'", "''") & "'").Length = 0 Then
                Exit Sub
            End If
            Dim dr As DataRow = edtCustomer.dtData.Select("accounts_sname='" & e.Row("CUSTOMER").ToString.Replace("'", "''") & "'")(0)

            e.Row("SK_TYPE") = dr("SK_TYPE")
            e.Row("KP_RATE") = dr("TAX_RATE")
            ' Any non-empty tax rate first marks the row as tax-inclusive. The no-invoice check
            ' below runs afterwards, so a customer marked no-invoice always ends up tax-exclusive.
            If e.Row("KP_RATE").ToString <> "" Then
                e.Row("B_HS") = "含税"
            End If
            e.Row("KP_TYPE") = dr("TAX_TYPE")
            e.Row("B_KP") = dr("B_KP")
            '--默认是不含税
            If e.Row("B_KP").ToString = "不开票" Then
                e.Row("B_HS") = "不含税"
            End If
        ElseIf e.Column.ColumnName.ToUpper = "POL" Then

            ' Lookup errors are swallowed, so the city keeps its previous value instead of
            ' interrupting the edit.
            Try
                If dtDel.Select("DEL = '" & e.Row("POL").ToString.Replace("'", "''") & "'").Length > 0 Then
                    Dim sCty As String = dtDel.Select("DEL = '" & e.Row("POL").ToString.Replace("'", "''") & "'")(0)("CITY").ToString
                    e.Row("FROM_CITY") = sCty
                End If
            Catch ex As Exception

            End Try
        ElseIf e.Column.ColumnName.ToUpper = "DEL" Then

            Try
                If dtDel.Select("DEL = '" & e.Row("DEL").ToString.Replace("'", "''") & "'").Length > 0 Then
                    Dim sCty As String = dtDel.Select("DEL = '" & e.Row("DEL").ToString.Replace("'", "''") & "'")(0)("CITY").ToString
                    e.Row("TO_CITY") = sCty
                End If
            Catch ex As Exception

            End Try

        End If


    End Sub

    ''' <summary>
    ''' Validates every remaining row before anything else, so nothing is saved while any row lacks
    ''' a loading place, a destination or either city. Only the first missing field is reported.
    ''' </summary>
    Private Sub CSaveButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click

        Dim drList As DataRow
        For Each drList In ds.Tables(0).Rows
            ' Deleted rows are skipped because reading a field of a deleted row throws.
            If drList.RowState <> DataRowState.Deleted Then
                If drList("POL").ToString = "" Then
                    MessageBox.Show("请填写 装车地")
                    Exit Sub
                End If
                If drList("FROM_CITY").ToString = "" Then
                    MessageBox.Show("请填写 装车地城市")
                    Exit Sub
                End If
                If drList("DEL").ToString = "" Then
                    MessageBox.Show("请填写 目的地")
                    Exit Sub
                End If
                If drList("TO_CITY").ToString = "" Then
                    MessageBox.Show("请填写 目的地城市")
                    Exit Sub
                End If
            End If

        Next

        If System.IO.Directory.Exists(Application.StartupPath & "\散车保存备份") = False Then
            System.IO.Directory.CreateDirectory(Application.StartupPath & "\散车保存备份")
        End If

        '------------------------save-------------------------------------

        SaveDel()
        ' If neither data set has pending changes, the user only gets an alert and nothing is sent
        ' to the server.
        If ds.GetChanges Is Nothing AndAlso ds2.GetChanges Is Nothing Then
            ShowAlert("数据没有修改")
            Exit Sub
        End If

        Dim drow As DataRow
        ' Only rows without a job number get one. The date part is CREATE_DATE formatted as
        ' yyMMdd: six digits made of a two-digit year, month and day.
        For Each drow In ds.Tables("IFM_PRE_LIST").Rows
            If drow.RowState <> DataRowState.Deleted Then
                If drow("JOB_NO").ToString = "" Then
                    drow("JOB_NO") = UIProxy.GetNo(NumberType.SANCHE, Convert.ToDateTime(drow("CREATE_DATE").ToString).ToString("yyMMdd"))
                End If
            End If

        Next

        ' A copy keeps each row's RowState, so removing every row that is not Added leaves only
        ' new rows for the backup. The loop runs backwards so that removing a row does not shift
        ' rows not yet visited.
        Dim ds3 As DataSet = ds.Copy
        For i As Integer = ds3.Tables(0).Rows.Count - 1 To 0 Step -1
            If ds3.Tables(0).Rows(i).RowState <> DataRowState.Added Then
                ds3.Tables(0).Rows.Remove(ds3.Tables(0).Rows(i))
            End If
        Next

        If ds3.Tables(0).Rows.Count > 0 Then
            ' The backup file name is the user name followed by a yyyyMMdd_HHmmss timestamp, for
            ' example user20240101_083000.xml.
            Dim fileName As String = IO.Path.Combine(Application.StartupPath & "\散车保存备份", UserInfo.userName & DateTime.Now.ToString("yyyyMMdd_HHmmss") & ".xml")
            Me.SaveDataSetToFile(ds3, fileName)
        End If

        LogHelper.SaveChargeLog(ds, "订单管理-散车")
        ' SaveLog must run before AcceptChanges, because it reads GetChanges and the Original row
        ' versions, and AcceptChanges discards both.
        If UIProxy.UpdateDataSet(ds.GetChanges) Then
            SaveLog()
            ds.AcceptChanges()
            MessageBox.Show("保存成功")
        Else
            MessageBox.Show("请注意，保存失败！请检查录入字段是否有超长，修改的数据如果已被其他同事更改，也会保存失败，可刷新后重新修改；" + _
                                                "如有新增数据可先导出excel，重新进入模块后重试")
        End If
        ' The segments are saved as a separate call. A failure here does not undo the order save
        ' above, and the reverse is also true.
        If UIProxy.UpdateDataSet(ds2) Then
            ds2.AcceptChanges()
        Else
            MessageBox.Show("请注意，分段数据保存失败！")
        End If

    End Sub

    ''' <summary>
    ''' Writes the rows together with their schema, so the backup reloads with the same columns and
    ''' types. A missing data set or one with no tables writes nothing. Write errors are ignored, so
    ''' a failed backup never blocks the save.
    ''' </summary>
    Public Sub SaveDataSetToFile(ByVal ds As DataSet, ByVal filePath As String)
        Try
            If ds Is Nothing OrElse ds.Tables.Count = 0 Then Exit Sub
            ds.WriteXml(filePath, XmlWriteMode.WriteSchema)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Writes one log entry per changed field of each modified row. Added and deleted rows are not
    ''' logged, and neither is JOB_NO. Values are compared as text, so if PLAN_DATE moved from one
    ''' day to another, one entry records the grid caption, VIN, CAR_ID, and the old and new text.
    ''' </summary>
    Private Sub SaveLog()
        Dim dsData As DataSet = ds.GetChanges
        If dsData Is Nothing Then Exit Sub
        Dim dRow As DataRow
        Dim dc As DataColumn
        For Each dRow In dsData.Tables(0).Rows
            If dRow.RowState <> DataRowState.Added AndAlso dRow.RowState <> DataRowState.Deleted Then
                For Each dc In dsData.Tables(0).Columns
                    If dc.ColumnName.ToUpper = "JOB_NO" Then
                        Continue For
                    End If
                    If dRow(dc.ColumnName, DataRowVersion.Original).ToString = dRow(dc.ColumnName).ToString Then
                        Continue For
                    End If
                    Dim sCaption As String = grdList.GetColCaptionByField(dc.ColumnName)
                    BizHelper.SaveLog(sCaption, dRow("VIN").ToString, dRow("CAR_ID").ToString, dRow(dc.ColumnName, DataRowVersion.Original).ToString, dRow(dc.ColumnName).ToString)
                Next
            End If
        Next

    End Sub

    Private Sub ShowAlert(ByVal msg As String)
        ' The alert's owner is the seventh parent up from this control, cast to a Form.
        AlertControl1.Show(CType(Me.Parent.Parent.Parent.Parent.Parent.Parent.Parent, System.Windows.Forms.Form), "", msg)

    End Sub

    Private Sub SaveDel()
    End Sub


    Private Sub CButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton8.Click
        ' Hides the footer only for the export so summary totals are not written to Excel, then
        ' shows it again.
        grvList.OptionsView.ShowFooter = False
        grdList.ExportToExcel()
        grvList.OptionsView.ShowFooter = True
    End Sub

    ''' <summary>
    ''' Clears FJZT and DEP_DATE on every selected row and saves at once. The whole of ds is sent,
    ''' so any other pending edits in ds go to the server in the same call.
    ''' </summary>
    Private Sub CButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton10.Click
        Dim arrDr As DataRow() = CommonHelper.GetMultiSelectedDataRow(grdList)
        If arrDr Is Nothing Then Exit Sub
        If arrDr.Length = 0 Then Exit Sub

        For Each dr As DataRow In arrDr
            dr("FJZT") = DBNull.Value
            dr("DEP_DATE") = DBNull.Value
        Next
        LogHelper.SaveChargeLog(ds, "订单管理-散车取消完结")
        If UIProxy.UpdateDataSet(ds) Then
            ds.AcceptChanges()
        Else
            MessageBox.Show("请注意，保存失败！请检查录入字段是否有超长，修改的数据如果已被其他同事更改，也会保存失败，可刷新后重新修改；" + _
                                                "如有新增数据可先导出excel，重新进入模块后重试")
        End If

    End Sub

    ''' <summary>
    ''' Checks every selected row before deleting any. One row created by another user, settled
    ''' downstream (AP_ID), settled upstream (TAX_ID) or completed (FJZT) cancels the whole
    ''' deletion.
    ''' </summary>
    Private Sub CButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton3.Click

        Dim arrDr As DataRow() = CommonHelper.GetMultiSelectedDataRow(grdList)
        If arrDr Is Nothing Then Exit Sub
        If arrDr.Length = 0 Then Exit Sub

        Dim dr As DataRow

        For Each dr In arrDr
            If dr("CREATE_BY").ToString <> UserInfo.userName Then
                MessageBox.Show(dr("VIN").ToString & "不是您本人创建的，不可删除")
                Exit Sub
            End If

            If dr("AP_ID").ToString <> "" Then
                MessageBox.Show(dr("VIN").ToString & "下游已经结算，不可删除")
                Exit Sub
            End If

            If dr("TAX_ID").ToString <> "" Then
                MessageBox.Show(dr("VIN").ToString & "上游已经结算，不可删除")
                Exit Sub
            End If

            If dr("FJZT").ToString <> "" Then
                MessageBox.Show(dr("VIN").ToString & "已经运输完结，不可删除")
                Exit Sub
            End If
        Next


        Dim strTip As String = "确定要删除吗?"

        If MessageBox.Show(strTip, "提示", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            For Each dr1 As DataRow In arrDr
                ' Rows are only marked deleted here. They are removed from the database on the
                ' next save.
                dr1.Delete()
            Next
            MessageBox.Show("已删除行，请点击【保存】确认。")
        End If
    End Sub

    ''' <summary>
    ''' Splits the selected vehicle's route into segments from a slash-separated list of stops. N
    ''' stops give N-1 segments, so A/B/C creates A→B and B→C.
    ''' </summary>
    Private Sub CButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton2.Click

        Dim drList As DataRow = CommonHelper.GetSelectDataRow(grdList)
        If drList Is Nothing Then
            Exit Sub
        End If

        Dim frm As New frmQuickFen
        Dim sDefault As String = ""

        If ds2.Tables("IFM_PRE_LIST").DefaultView.Count = 0 Then
            drList = CommonHelper.GetSelectDataRow(grdList)

            sDefault = drList("FROM_CITY").ToString & "//" & drList("TO_CITY").ToString

        End If
        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim sStr As String = frm.edtValue.Text.Trim
            If sStr = "" Then Exit Sub

            ' Input without a slash is ignored, because a single stop makes no segment.
            If sStr.Split("/"c).Length > 1 Then
                If ds2.Tables("IFM_PRE_LIST").DefaultView.Count > 0 Then
                    If MessageBox.Show("将重新初始化分段，是否继续？", "提示", MessageBoxButtons.YesNo) <> DialogResult.Yes Then
                        Exit Sub
                    End If
                    ' The existing segments in the filtered view are deleted from the end. A
                    ' deleted row drops out of the view, so walking backwards keeps the remaining
                    ' indices valid. The loop stops at the first settled segment, but segments
                    ' already deleted stay deleted.
                    For i As Integer = ds2.Tables("IFM_PRE_LIST").DefaultView.Count - 1 To 0 Step -1
                        If ds2.Tables("IFM_PRE_LIST").DefaultView(i).Row.Item("AP_ID").ToString <> "" Then
                            MessageBox.Show("目的地" & ds2.Tables("IFM_PRE_LIST").DefaultView(i).Row.Item("DEL").ToString & "已和下游结算，不可删除")
                            Exit Sub
                        End If
                        If ds2.Tables("IFM_PRE_LIST").DefaultView(i).Row.Item("TAX_ID").ToString <> "" Then
                            MessageBox.Show("目的地" & ds2.Tables("IFM_PRE_LIST").DefaultView(i).Row.Item("DEL").ToString & "已和上游结算，不可删除")
                            Exit Sub
                        End If
                        ds2.Tables("IFM_PRE_LIST").DefaultView(i).Row.Delete()
                    Next
                End If
                ' The last stop is only a destination, so the loop ends before it starts a
                ' segment.
                For i As Integer = 0 To sStr.Split("/"c).Length - 1
                    If i = sStr.Split("/"c).Length - 1 Then
                        Exit For
                    End If

                    '----------------新增-----------------
                    Dim drNew As DataRow = ds2.Tables("IFM_PRE_LIST").NewRow
                    drNew("VIN_ID") = currID

                    drNew("CAR_ID") = UIProxy.GetPKID
                    drNew("PARENT_ID") = currID
                    ' The sequence number is the count of segments already under this vehicle plus
                    ' one. With two segments, the new one gets 3.
                    drNew("SEQ_NO") = ds2.Tables("IFM_PRE_LIST").Compute("COUNT(PARENT_ID)", "VIN_ID=" & currID) + 1

                    drNew("POL") = sStr.Split("/"c)(i)
                    drNew("DEL") = sStr.Split("/"c)(i + 1)
                    drNew("BRAND") = drList("BRAND")
                    drNew("VIN") = drList("VIN")
                    drNew("ORDER_DATE") = drList("ORDER_DATE")
                    drNew("PLAN_DATE") = drList("PLAN_DATE")
                    drNew("B_SAN") = drList("B_SAN")
                    drNew("CAR_MODEL") = drList("CAR_MODEL")
                    ' The customer comes from a global configuration value, not from the parent
                    ' row.
                    drNew("CUSTOMER") = CommonHelper.GetGmConfig(Common.GmConfig.GM_XC_CUSTOMER)
                    drNew("CAR_MODEL") = drList("CAR_MODEL")
                    drNew("CREATE_BY") = UserInfo.userName
                    drNew("TRANS_BY") = UserInfo.userName
                    drNew("CREATE_DATE") = UIProxy.GetAppServerDateTime

                    ds2.Tables("IFM_PRE_LIST").Rows.Add(drNew)
                Next
            End If

        End If
    End Sub

    ''' <summary>
    ''' Adds one segment for the focused vehicle with the same copied fields as the quick split. POL
    ''' and DEL are left empty for the user to fill in.
    ''' </summary>
    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        Dim drList As DataRow = CommonHelper.GetSelectDataRow(grdList)
        If drList Is Nothing Then
            Exit Sub
        End If

        '----------------新增-----------------
        Dim drNew As DataRow = ds2.Tables("IFM_PRE_LIST").NewRow
        drNew("VIN_ID") = currID
        drNew("CAR_ID") = UIProxy.GetPKID
        drNew("PARENT_ID") = currID
        drNew("SEQ_NO") = ds2.Tables("IFM_PRE_LIST").Compute("COUNT(PARENT_ID)", "VIN_ID=" & currID) + 1
        drNew("BRAND") = drList("BRAND")
        drNew("VIN") = drList("VIN")
        drNew("ORDER_DATE") = drList("ORDER_DATE")
        drNew("PLAN_DATE") = drList("PLAN_DATE")
        drNew("B_SAN") = drList("B_SAN")
        drNew("CAR_MODEL") = drList("CAR_MODEL")
        drNew("CUSTOMER") = CommonHelper.GetGmConfig(Common.GmConfig.GM_XC_CUSTOMER)
        drNew("CREATE_BY") = UserInfo.userName
        drNew("TRANS_BY") = UserInfo.userName
        drNew("CREATE_DATE") = UIProxy.GetAppServerDateTime
        ds2.Tables("IFM_PRE_LIST").Rows.Add(drNew)
    End Sub

    ''' <summary>
    ''' Deletes the focused segment under the same ownership and settlement checks as order
    ''' deletion, without the completion check. The deletion takes effect when the segments are
    ''' saved.
    ''' </summary>
    Private Sub CButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton4.Click

        Dim drList As DataRow = CommonHelper.GetSelectDataRow(grdFen)
        If drList Is Nothing Then
            Exit Sub
        End If

        If drList("CREATE_BY").ToString <> UserInfo.userName Then
            MessageBox.Show(drList("VIN").ToString & "不是您本人创建的，不可删除")
            Exit Sub
        End If

        If drList("AP_ID").ToString <> "" Then
            MessageBox.Show(drList("VIN").ToString & "下游已经结算，不可删除")
            Exit Sub
        End If

        If drList("TAX_ID").ToString <> "" Then
            MessageBox.Show(drList("VIN").ToString & "上游已经结算，不可删除")
            Exit Sub
        End If


        drList.Delete()
    End Sub

    Private Sub ucSan_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the combo box editors in the detail panel with their choices.
        CommonHelper.InitComboBoxEdit(Panel1)

    End Sub

    ''' <summary>
    ''' Binds the panel to the focused order and shows its segments. The filter is applied to the
    ''' table's shared DefaultView, and the quick-split button counts and deletes segments through
    ''' that same view, so it depends on this method having run for the current vehicle.
    ''' </summary>
    Public Sub ShowDetail()

        ' The data-source index is used instead of the visual row handle, so sorting or filtering
        ' the grid does not change which row the panel shows.
        iRow = grvList.GetDataSourceRowIndex(grvList.FocusedRowHandle)
        Call BindData(iRow)
        Dim _DR As DataRow = CommonHelper.GetSelectDataRow(grdList)
        If _DR Is Nothing Then    '选中行为空对象时
            ' With no row selected, currID is cleared and the segment grid is emptied.
            currID = ""
            grdFen.DataSource = Nothing
            Exit Sub
        End If

        currID = _DR("CAR_ID").ToString


        Dim dv As DataView = ds2.Tables("IFM_PRE_LIST").DefaultView
        dv.RowFilter = "VIN_ID = '" & currID & "'"

        ' Segments are fetched from the server only when none are loaded for this vehicle. They
        ' are merged into ds2 so that pending segment edits for other vehicles are kept.
        If dv.Count = 0 Then
            ds2.Merge(UIProxy.GetDataSet("IFM_PRE_LIST", " and PARENT_ID=" & currID))
        End If


        grdFen.DataSource = dv

    End Sub

    ''' <summary>
    ''' Binds each tagged editor in Panel1 to row idx of IFM_PRE_LIST. The Tag has the form
    ''' TABLE.FIELD, and only the part after the dot is used, so a Tag of IFM_PRE_LIST.POL binds to
    ''' POL. Untagged editors and a negative idx are skipped.
    ''' </summary>
    Public Sub BindData(ByVal idx As Integer)
        If idx < 0 Then Exit Sub
        For Each ctl As System.Windows.Forms.Control In Panel1.Controls
            If TypeOf (ctl) Is BaseEdit Then
                If ctl.Tag Is Nothing Then
                    Continue For
                Else
                    If ctl.Tag.ToString = "" Then
                        Continue For
                    End If

                    ' Handlers are detached before rebinding so loading the new row does not
                    ' trigger a commit. Detaching first also stops repeated calls from attaching
                    ' the same handler twice.
                    RemoveHandler ctl.TextChanged, AddressOf EditValueChanged
                    If TypeOf (ctl) Is CheckEdit Then
                        RemoveHandler CType(ctl, CheckEdit).CheckedChanged, AddressOf EditValueChanged
                    End If
                    If TypeOf (ctl) Is RadioGroup Then
                        RemoveHandler CType(ctl, RadioGroup).SelectedIndexChanged, AddressOf EditValueChanged
                    End If

                    Dim Tname As String = "IFM_PRE_LIST"
                    ' All editors share the table's currency manager, so setting its position
                    ' moves every bound editor to row idx.
                    ctl.BindingContext(ds.Tables(Tname)).Position = idx
                    ctl.DataBindings.Clear()
                    ctl.DataBindings.Add("EditValue", ds.Tables(Tname), ctl.Tag.ToString.Split("."c)(1).ToString)

                    AddHandler ctl.TextChanged, AddressOf EditValueChanged
                    If TypeOf (ctl) Is CheckEdit Then
                        AddHandler CType(ctl, CheckEdit).CheckedChanged, AddressOf EditValueChanged
                    End If
                    If TypeOf (ctl) Is RadioGroup Then
                        AddHandler CType(ctl, RadioGroup).SelectedIndexChanged, AddressOf EditValueChanged
                    End If
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Commits the editor's value to the bound row as soon as it changes, so the grid and the save
    ''' see it without the user leaving the editor. Errors from senders without a binding are
    ''' ignored.
    ''' </summary>
    Private Sub EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim edit As DevExpress.XtraEditors.BaseEdit
            edit = CType(sender, DevExpress.XtraEditors.BaseEdit)
            edit.BindingManager.EndCurrentEdit()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub grvList_FocusedRowChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles grvList.FocusedRowChanged
        ' Every change of focused order reloads the panel and the segment list.
        Call ShowDetail()
    End Sub

    ''' <summary>
    ''' Imports values from Excel by matching VINs. The VIN column's caption comes from the grid_car
    ''' configuration and is mapped through the grid's custom captions. For each order with a VIN,
    ''' the first matching Excel row supplies a value for every grid column whose caption is also an
    ''' Excel column. The changes stay pending until the user saves.
    ''' </summary>
    Private Sub CButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton6.Click

        '1.导入时，根据页面选择的条件，到EXCEL里面取数。
        '2.根据VIN码和表头的对应关系，从EXCEL里面取得数据，更新到页面。

        Dim strZdy As String = UIProxy.GetSingleValBySQL("select col_caption from  grid_car where biz_type ='散车订单管理' and col_field = 'VIN'")

        Dim sCaption As String = grdList.GetZDYcaption(strZdy)

        Dim dtTmp As DataTable = CommonHelper.GetExcelDataTable("1=1")
        If dtTmp Is Nothing Then
            Exit Sub
        End If
        If Not dtTmp.Columns.Contains(sCaption) Then
            ShowAlertMsg("没有找到车架号列：" & sCaption)
            Exit Sub
        End If

        '找到Excel表中含有 车架号的 
        Dim intCount_chg As Integer = 0
        Dim intCount_err As Integer = 0

        Dim dr As DataRow
        Dim drTmp As DataRow()

        Dim dc_grid As DevExpress.XtraGrid.Columns.GridColumn
        For Each dr In ds.Tables("IFM_PRE_LIST").Rows
            If dr.RowState <> DataRowState.Deleted Then
                If dr("VIN").ToString = "" Then Continue For

                ' The column name is wrapped in brackets for the Select filter, with backslash and
                ' ] escaped, so a caption of VIN]x becomes [VIN\]x].
                Dim vinCol As String = "[" & sCaption.Replace("\", "\\").Replace("]", "\]") & "]"
                drTmp = dtTmp.Select(vinCol & "='" & dr("VIN").ToString.Replace("'", "''") & "' and " & vinCol & " is not null ")

                If drTmp.Length = 0 Then Continue For

                For Each dc_grid In grvList.Columns

                    If dtTmp.Columns.Contains(dc_grid.Caption) Then
                        '找到Caption        
                        Try
                            ' VIN, creator and creation date are never overwritten. Rates are kept
                            ' once the matching settlement (TAX_ID or AP_ID) exists.
                            If dc_grid.FieldName.ToUpper = "VIN" Then
                                Continue For
                            End If
                            If dc_grid.FieldName.ToUpper = "CREATE_BY" Then
                                Continue For
                            End If
                            If dc_grid.FieldName.ToUpper = "CREATE_DATE" Then
                                Continue For
                            End If
                            If dc_grid.FieldName = "UNIT_RATE" And dr("TAX_ID").ToString <> "" Then
                                Continue For
                            End If
                            If dc_grid.FieldName = "UNIT_RATE_AP" And dr("AP_ID").ToString <> "" Then
                                Continue For
                            End If
                            ' Empty Excel cells never overwrite existing values, and equal values
                            ' are not counted as changes.
                            If drTmp(0)(dc_grid.Caption).ToString <> "" Then    '【20130810】去掉空导入的情况  
                                If dr(dc_grid.FieldName).ToString <> drTmp(0)(dc_grid.Caption).ToString Then
                                    dr(dc_grid.FieldName) = drTmp(0)(dc_grid.Caption)
                                    intCount_chg = intCount_chg + 1
                                End If
                            End If

                        Catch ex As Exception
                            ' A value the column rejects, for example text in a date column, is
                            ' counted as a failure and the import continues.
                            intCount_err = intCount_err + 1
                        End Try
                    End If

                Next
            End If

        Next

        Dim errText As String = ""
        If intCount_err > 0 Then errText = intCount_err.ToString & " 个数据字段导入失败，"
        MessageBox.Show("本次导入更新了 " & intCount_chg.ToString & " 个数据字段，" & errText & "请确认后点击 [保存] ")


    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        ' Re-fills the combo box choices on demand, using the same routine as the control's load.
        CommonHelper.InitComboBoxEdit(Panel1)
    End Sub

End Class
