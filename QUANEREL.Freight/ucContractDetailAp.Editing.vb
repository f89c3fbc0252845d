Imports System.Net
Imports System.IO
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports TMS.GUI.LogixConnector
Imports QUANEREL.Common
Imports TMS.Model

''' <summary>
''' The carrier contract's code, after ucContractDetail's (ucContractDetail.Editing.vb): a carrier contract is AR_AP = 1 and its party is
''' S_CONTRACT.SUPPLIER (edtCustomer's Tag); the match-rule buttons are laid out as the designer names them.
''' </summary>
Partial Public Class ucContractDetailAp
    Inherits TMS.GUI.Control.CUserControl

    Public Overrides Sub LoadByJump(ByVal obj As JumpToModel)
        MyBase.LoadByJump(obj)
        CommonHelper.InitComboBoxEdit(Me)
        ' Only "add" creates a new contract. Any other command loads the contract for obj.ID.
        If obj.CommandName = "add" Then
            Me.NewData()
            Me.BindData()
        Else
            ' ID must be set before EditData, because both of its queries use it as the parameter.
            Me.ID = obj.ID
            Me.EditData()
            Me.BindData()
        End If
    End Sub

    Sub NewData()
        ' The 1=0 filter returns S_CONTRACT's columns with no rows, which gives an empty table for
        ' the new contract row.
        ds = UIProxy.GetDataSet("S_CONTRACT", " AND 1=0 ")
        Dim dr As DataRow = ds.Tables(0).NewRow
        dr("CONTRACT_ID") = UIProxy.GetPKID()
        Me.ID = dr("CONTRACT_ID").ToString
        ' For example, ID 512 gives the day's yyyyMMdd followed by "0512".
        dr("CONTRACT_NO") = Date.Today.ToString("yyyyMMdd") & "0" & dr("CONTRACT_ID").ToString
        dr("CREATE_DATE") = UIProxy.GetAppServerDateTime()
        dr("CREATE_BY") = UserInfo.userName
        ' 承运商合同
        dr("AR_AP") = 1
        dr("STATUS") = "未审核"
        ' The row is left in the Added state with no AcceptChanges, so the first save inserts it.
        ds.Tables(0).Rows.Add(dr)
        ' Neither column exists in S_CONTRACT. EditData gets PARENT_CONTRACT_NO from its query,
        ' and the save button reads it on both paths.
        ds.Tables(0).Columns.Add("PARENT_CONTRACT_NO")
        ds.Tables(0).Columns.Add("DAY_LEFT")
        ' This creates an empty rule table with the same columns as the edit path, including the
        ' B_SEL check column used by the selection links and the match buttons.
        ds.Merge(UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", "SELECT 0 AS B_SEL, S_CONTRACT_RULE.* FROM S_CONTRACT_RULE WHERE  1=0 ").Tables(0))
        ' Merge keeps the source table's name, so the table is renamed for the rest of the code to
        ' find it as S_CONTRACT_RULE.
        ds.Tables(1).TableName = "S_CONTRACT_RULE"
    End Sub

    Sub EditData()
        '第一个表数据是合同信息，仅有1行记录，第二个表数据为合同详细信息
        Dim sql As String = "SELECT A.*,(SELECT CONTRACT_NO FROM S_CONTRACT WHERE CONTRACT_ID=A.PARENT_ID AND ROWNUM=1) AS PARENT_CONTRACT_NO FROM S_CONTRACT A WHERE A.CONTRACT_ID=@p0 "
        ' The contract must exist, because Rows(0) is read below without a count check.
        ds = UIProxy.GetDataSetBySql(sql, Me.ID)
        ds.Tables(0).TableName = "S_CONTRACT"
        ds.Tables(0).Columns.Add("DAY_LEFT")
        If ds.Tables(0).Rows(0).Item("END_DATE").ToString <> "" Then
            ' DAY_LEFT is the number of whole days from now to END_DATE and is negative once that
            ' date has passed. A blank END_DATE leaves it empty.
            ds.Tables(0).Rows(0).Item("DAY_LEFT") = DateDiff(DateInterval.Day, Date.Now, CDate(ds.Tables(0).Rows(0).Item("END_DATE")))
        End If
        ds.Merge(UIProxy.GetDataSetBySql("SELECT 0 AS B_SEL, S_CONTRACT_RULE.* FROM S_CONTRACT_RULE WHERE  CONTRACT_ID=@p0 ", Me.ID).Tables(0))
        ds.Tables(1).TableName = "S_CONTRACT_RULE"
        ' AcceptChanges marks everything loaded as unchanged, including the DAY_LEFT value.
        ' HasChanges therefore reflects only user edits, which the approve and un-approve buttons
        ' rely on.
        ds.AcceptChanges()
    End Sub

    Sub BindData()
        BindFields(Me, ds)
        ' The three grids share one table, so a row added, edited or deleted in one shows in the
        ' others.
        Me.grdRule.DataSource = ds.Tables("S_CONTRACT_RULE")
        Me.grdNew.DataSource = ds.Tables("S_CONTRACT_RULE")
        Me.grdRule2.DataSource = ds.Tables("S_CONTRACT_RULE")
        Me.gvRule.BestFitColumns()
        Me.gvRule2.BestFitColumns()
        Me.refreshControlStatus()
        ' The handler is attached once here. DataChanged detaches and reattaches it around its own
        ' writes.
        AddHandler ds.Tables("S_CONTRACT_RULE").ColumnChanged, AddressOf Me.DataChanged
        ' RefreshName sets the new-price column captions that that tab's Excel import matches
        ' headers against.
        Me.RefreshName()
        Me.getAtt()
    End Sub

    ''' <summary>A district change sets the match level from the most specific part filled (区县, 市, 省).</summary>
    Private Sub DataChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs)
        ' The handler is detached so the level writes below do not raise ColumnChanged again. An
        ' Exit Sub inside Try still runs Finally, so the handler is reattached on every path,
        ' including a swallowed exception.
        RemoveHandler ds.Tables("S_CONTRACT_RULE").ColumnChanged, AddressOf Me.DataChanged
        Try
            ' Only a change to a district column triggers the recompute. Changing a province or
            ' city alone leaves the level as it was until the district is written.
            If e.Column.Caption = "POL_DISTRICT" Then
                ' For example, district "", city "X" and province "Y" give 市. All three blank give
                ' an empty level.
                If e.Row("POL_DISTRICT").ToString <> "" Then e.Row("POL_LEVEL") = "区县" : Exit Sub
                If e.Row("POL_CITY").ToString <> "" Then e.Row("POL_LEVEL") = "市" : Exit Sub
                If e.Row("POL_PROVINCE").ToString <> "" Then e.Row("POL_LEVEL") = "省" : Exit Sub
                e.Row("POL_LEVEL") = ""
            ElseIf e.Column.Caption = "DEL_DISTRICT" Then
                If e.Row("DEL_DISTRICT").ToString <> "" Then e.Row("DEL_LEVEL") = "区县" : Exit Sub
                If e.Row("DEL_CITY").ToString <> "" Then e.Row("DEL_LEVEL") = "市" : Exit Sub
                If e.Row("DEL_PROVINCE").ToString <> "" Then e.Row("DEL_LEVEL") = "省" : Exit Sub
                e.Row("DEL_LEVEL") = ""
            End If
        Catch ex As Exception
        Finally
            AddHandler ds.Tables("S_CONTRACT_RULE").ColumnChanged, AddressOf Me.DataChanged
        End Try
    End Sub

    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        '检查合同号
        Dim ContractNo As String = ds.Tables("S_CONTRACT").Rows(0).Item("CONTRACT_NO").ToString
        Dim contractId As String = ds.Tables("S_CONTRACT").Rows(0).Item("CONTRACT_ID").ToString
        ' The count excludes this contract's own ID, so saving under its existing number is not
        ' reported as a duplicate.
        Dim cmdText As String = UIProxy.GetDataSetBySql("SELECT COUNT(*) FROM S_CONTRACT WHERE CONTRACT_NO = @p0 AND CONTRACT_ID<>@p1", ContractNo, contractId).Tables(0).Rows(0)(0).ToString
        If cmdText <> "0" Then ShowAlertMsg("合同号存在重复") : Exit Sub
        '检查主合同号（本界面没有主合同号的输入框，仍按载入的值检查）
        Dim parentContractNo As String = ds.Tables("S_CONTRACT").Rows(0).Item("PARENT_CONTRACT_NO").ToString
        If parentContractNo = "" Then
            ' A blank parent number clears PARENT_ID.
            ds.Tables("S_CONTRACT").Rows(0).Item("PARENT_ID") = DBNull.Value
        Else
            If parentContractNo = ContractNo Then
                ShowAlertMsg("主合同号不能和本合同号相同")
                Exit Sub
            End If
            Dim parents As DataTable = UIProxy.GetDataSetBySql("SELECT CONTRACT_ID FROM S_CONTRACT WHERE CONTRACT_NO = @p0", parentContractNo).Tables(0)
            ' If several contracts share the number, the first row returned is taken.
            Dim parentId As String = If(parents.Rows.Count = 0, "", parents.Rows(0)(0).ToString)
            If parentId = "" Then
                ShowAlertMsg("主合同号不存在，请检查")
                Exit Sub
            End If
            ds.Tables("S_CONTRACT").Rows(0).Item("PARENT_ID") = parentId
        End If

        '先保存数据
        If SaveAndAccept(ds) AndAlso SaveAndAccept(dsAtt) Then
            '给合同重新赋值品牌
            Dim sql As String = "SELECT replace(WM_CONCAT(DISTINCT BRAND),',','/') BRAND FROM S_CONTRACT_RULE WHERE CONTRACT_ID = @p0"
            ' For example, rules with brands A, B and A give "A/B", in the order the database
            ' returns them. With no rules the result is empty.
            Dim strBrand As String = UIProxy.GetDataSetBySql(sql, Me.ID).Tables(0).Rows(0)(0).ToString
            ds.Tables("S_CONTRACT").Rows(0).Item("BRAND") = strBrand
            ' BRAND is written both to the local row and to the database. AcceptChanges then keeps
            ' the local copy from counting as a pending edit.
            UIProxy.ExeSql("UPDATE S_CONTRACT SET BRAND = @p0 WHERE CONTRACT_ID = @p1", strBrand, Me.ID)
            ds.AcceptChanges()
            ShowNormalMsg("保存成功")
            ' The captions are refreshed in case NAME1..5 were edited before the save.
            Me.RefreshName()
        End If
    End Sub

    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCloseButton1.Click
        ClosePage(False)
    End Sub

    Private Sub CButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edtNew.Click
        ' This does the same as the new-price tab's add button, for the rule grid.
        Dim dr As DataRow = ds.Tables("S_CONTRACT_RULE").NewRow
        dr("CONTRACT_ID") = Me.ID
        dr("RULE_ID") = UIProxy.GetPKID()
        ds.Tables("S_CONTRACT_RULE").Rows.Add(dr)
    End Sub

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edtImport.Click
        ' This is the same import as on the new-price tab, except that the headers are matched
        ' against gvRule's column captions.
        Dim dt = CommonHelper.GetExcelDataTable("1=1")
        If dt Is Nothing Then Exit Sub
        If dt.Rows.Count = 0 Then ShowAlertMsg("模板没有数据可以导入") : Exit Sub
        If ds.Tables("S_CONTRACT_RULE").Rows.Count > 0 Then
            Select Case MessageBox.Show("表格内已有数据，是否需要重新导入表格内数据？选‘是’则表格数据将被覆盖，选'否'则追加导入，选'取消'则取消本次操作。", "", MessageBoxButtons.YesNoCancel)
                Case DialogResult.Yes
                    ' The loop runs from the end for the same reason as in the other import:
                    ' deleting an Added row shifts the rows after it.
                    For i As Integer = ds.Tables("S_CONTRACT_RULE").Rows.Count - 1 To 0 Step -1
                        ds.Tables("S_CONTRACT_RULE").Rows(i).Delete()
                    Next
                Case DialogResult.Cancel
                    Exit Sub
            End Select
        End If

        Dim importError As Boolean = False
        For Each rowSource As DataRow In dt.Rows
            Dim rowTarget As DataRow = ds.Tables("S_CONTRACT_RULE").NewRow
            rowTarget("CONTRACT_ID") = Me.ID
            rowTarget("RULE_ID") = UIProxy.GetPKID()
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvRule.Columns
                Try
                    ' Excel headers are matched to the grid column captions.
                    If rowSource.Table.Columns.Contains(col.Caption) Then rowTarget(col.FieldName) = rowSource(col.Caption)
                Catch ex As Exception
                    ' The failing cell is left unset and the row is still added.
                    importError = True
                End Try
            Next
            ds.Tables("S_CONTRACT_RULE").Rows.Add(rowTarget)
        Next

        If importError Then
            ShowAlertMsg("部分数据无法导入，请检查模板数据")
        Else
            ShowNormalMsg("导入完成")
        End If
        Me.gvRule.BestFitColumns()
    End Sub

    Private Sub CButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edtMultiDelete.Click
        '删除选中行
        Dim rows() As DataRow = CommonHelper.GetMultiSelectedDataRow(Me.grdRule)
        ' A Nothing result and an empty selection both end here.
        If rows Is Nothing Then Exit Sub
        If rows.Length = 0 Then Exit Sub
        If MessageBox.Show("确定要删除选中的这些行吗？", "提示", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            For i As Integer = rows.Length - 1 To 0 Step -1
                rows(i).Delete()
            Next
        End If
    End Sub

    Private Sub CApproveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CApproveButton1.Click
        ' Approval requires no pending edits. If the update then fails, RejectChanges rolls back
        ' only the status flip and loses no user work.
        If ds.HasChanges Then ShowAlertMsg("数据有改动，请先保存") : Exit Sub
        If ds.Tables("S_CONTRACT").Rows(0).Item("STATUS").ToString = "未审核" Then
            ds.Tables("S_CONTRACT").Rows(0).Item("STATUS") = "已审核"
            ' The dataset's changes are accepted only after the update succeeds.
            If UIProxy.UpdateDataSet(ds) Then
                ds.AcceptChanges()
                ShowNormalMsg("已审核并保存")
            Else
                ds.RejectChanges()
            End If
            ' Controls are locked or unlocked to match the resulting status, whether or not the
            ' update worked.
            refreshControlStatus()
        End If
    End Sub

    Private Sub CButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton9.Click
        ' This mirrors approval: only a contract in 已审核 goes back to 未审核, under the same
        ' no-pending-edits rule.
        If ds.HasChanges Then ShowAlertMsg("数据有改动，请先保存") : Exit Sub
        If ds.Tables("S_CONTRACT").Rows(0).Item("STATUS").ToString = "已审核" Then
            ds.Tables("S_CONTRACT").Rows(0).Item("STATUS") = "未审核"
            If UIProxy.UpdateDataSet(ds) Then
                ds.AcceptChanges()
                ShowNormalMsg("已取消审核")
            Else
                ds.RejectChanges()
            End If
            refreshControlStatus()
        End If
    End Sub

    ''' <summary>An approved contract is read-only except 自动匹配运价; the eight match-rule buttons follow.</summary>
    Sub refreshControlStatus()
        ' Any status other than 已审核, including a blank one, counts as editable.
        Dim approved As Boolean = ds.Tables("S_CONTRACT").Rows(0).Item("STATUS").ToString = "已审核"
        ' SetIsReadOnly sets the whole control first, and the lines below then override single
        ' editors.
        SetIsReadOnly(Me, approved)
        Me.gvRule.OptionsBehavior.Editable = Not approved
        If approved Then
            '审核后大部分不能编辑
            Me.edtAuto.Properties.ReadOnly = False
        Else
            '一般都是自动的
            Me.edtCreateBy.Properties.ReadOnly = True
            Me.edtCreateDate.Properties.ReadOnly = True
            Me.edtStatus.Properties.ReadOnly = True
            Me.edtBrand.Properties.ReadOnly = True
            Me.edtDayLeft.Properties.ReadOnly = True
        End If
        ' Fourteen controls are listed: the attachment, import, add and multi-delete buttons, edt1
        ' to edt7, and CButton12. All of them are disabled while the contract is approved.
        For Each b As Control In New Control() {edtUpload, edtExchange, edtDelete, edtImport, edtNew, edtMultiDelete, edt1, edt2, edt3, edt4, edt5, edt6, edt7, CButton12}
            b.Enabled = Not approved
        Next
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        For Each dr As DataRow In ds.Tables("S_CONTRACT_RULE").Rows
            ' Deleted rows are skipped because their fields can no longer be read.
            If dr.RowState = DataRowState.Deleted Then Continue For
            dr("B_SEL") = 1
        Next
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        For Each dr As DataRow In ds.Tables("S_CONTRACT_RULE").Rows
            If dr.RowState = DataRowState.Deleted Then Continue For
            ' Val turns a blank into 0, so 1 becomes 0, 0 becomes 1, and a blank becomes 1.
            dr("B_SEL") = 1 - Val(dr("B_SEL").ToString)
        Next
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        For Each dr As DataRow In ds.Tables("S_CONTRACT_RULE").Rows
            If dr.RowState = DataRowState.Deleted Then Continue For
            dr("B_SEL") = 0
        Next
    End Sub

    Private Sub CButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edt1.Click
        For Each dr As DataRow In ds.Tables("S_CONTRACT_RULE").Rows
            If dr.RowState = DataRowState.Deleted Then Continue For
            ' Only the level is set; POL and its region parts stay as entered.
            If dr("B_SEL").ToString = "1" Then dr("POL_LEVEL") = "完全匹配"
        Next
    End Sub

    Private Sub CButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edt5.Click
        For Each dr As DataRow In ds.Tables("S_CONTRACT_RULE").Rows
            If dr.RowState = DataRowState.Deleted Then Continue For
            If dr("B_SEL").ToString = "1" Then dr("DEL_LEVEL") = "完全匹配"
        Next
    End Sub

    Private Sub CButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edt2.Click
        For Each dr As DataRow In ds.Tables("S_CONTRACT_RULE").Rows
            If dr.RowState = DataRowState.Deleted Then Continue For
            If dr("B_SEL").ToString = "1" Then
                ' getGeoResult receives the row's POL text and this control. The level, province,
                ' city and district it returns are copied into the row.
                Dim g As geo = BizHelper.getGeoResult(dr("POL").ToString, Me)
                dr("POL_LEVEL") = g.level
                dr("POL_PROVINCE") = g.province
                dr("POL_CITY") = g.city
                ' Written last: DataChanged recomputes POL_LEVEL from the three parts.
                dr("POL_DISTRICT") = g.district
            End If
        Next
    End Sub

    Private Sub CButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edt6.Click
        For Each dr As DataRow In ds.Tables("S_CONTRACT_RULE").Rows
            If dr.RowState = DataRowState.Deleted Then Continue For
            If dr("B_SEL").ToString = "1" Then
                Dim g As geo = BizHelper.getGeoResult(dr("DEL").ToString, Me)
                dr("DEL_LEVEL") = g.level
                dr("DEL_PROVINCE") = g.province
                dr("DEL_CITY") = g.city
                ' As on the POL side, DEL_DISTRICT is written last so that DataChanged's recompute
                ' sets DEL_LEVEL.
                dr("DEL_DISTRICT") = g.district
            End If
        Next
    End Sub

    Sub InitCity(ByVal province As String)
        ' This works like RefreshDistrict, but the keyword is a province and the result is walked
        ' down to level 2 to fill repCity.
        Dim url As String = VendorUrl("https://api.map.baidu.com/api_region_search/v1/?keyword=" & province & "&sub_admin=1&ak=" & baiduAK)
        Dim req As HttpWebRequest = HttpWebRequest.CreateDefault(New Uri(url))
        req.Method = "GET"
        Dim srContent As String
        Using rsp As HttpWebResponse = req.GetResponse(), sr As New StreamReader(rsp.GetResponseStream())
            srContent = sr.ReadToEnd()
        End Using
        Dim result As JObject = JsonConvert.DeserializeObject(srContent)
        ' On a failed status the city list keeps its old items, because the clear comes
        ' afterwards.
        If result.Item("status").ToString() <> "0" Then ShowAlertMsg("请求失败:" & result.Item("status").ToString) : Exit Sub
        Dim array As JArray = result.Item("districts")
        Me.repCity.Items.Clear()
        '第一个值设置为空，可以清空值
        Me.repCity.Items.Add("")
        ' An empty result leaves only the blank item in the list.
        If array.Count < 1 Then ShowAlertMsg("没有查询结果") : Exit Sub
        ' The walk to level 2 also handles results that already start at city level.
        array = getCityOjbs(array)
        For Each obj As JObject In array
            Me.repCity.Items.Add(obj.Item("name").ToString)
        Next
    End Sub

End Class
