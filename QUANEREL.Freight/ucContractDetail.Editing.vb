' Editing and saving for one contract and its rules, kept in the shared dataset ds. That dataset
' holds a single S_CONTRACT header row and an S_CONTRACT_RULE table, and three grids all bind to
' that same rule table. NewData or EditData must fill ds before BindData runs, because every
' handler reads ds.Tables("S_CONTRACT").Rows(0) and looks the rule table up by name. Rule rows can
' be added, imported from a spreadsheet, deleted, ticked through the B_SEL column, and have their
' POL and DEL region fields filled in bulk. Save checks the contract number and the parent
' contract, writes ds and then dsAtt, and recomputes the header brand from the saved rules.
' Approve and unapprove flip STATUS, and refreshControlStatus then locks or unlocks editing to
' match.
Imports System.Net
Imports System.IO
Imports Newtonsoft
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports TMS.GUI.LogixConnector
Imports System.Web.Script.Serialization
Imports QUANEREL.Common
Imports System.Security.Cryptography
Imports System.Windows.Forms
Imports TMS.Model

Partial Public Class ucContractDetail
    Inherits TMS.GUI.Control.CUserControl

    ''' <summary>
    ''' The command name "add" builds a blank contract, and any other command loads the contract
    ''' with obj.ID; both paths end in BindData, so the controls always bind to the freshly built
    ''' ds.
    ''' </summary>
    Public Overrides Sub LoadByJump(ByVal obj As JumpToModel)
        MyBase.LoadByJump(obj)
        CommonHelper.InitComboBoxEdit(Me)
        If obj.CommandName = "add" Then
            Me.NewData()
            Me.BindData()
        Else
            Me.ID = obj.ID
            Me.EditData()
            Me.BindData()
        End If
    End Sub
    Sub NewData()
        ' The " AND 1=0 " filter returns the S_CONTRACT schema with no rows, so the only row in
        ' the table is the new one added below.
        ds = UIProxy.GetDataSet("S_CONTRACT", " AND 1=0 ")
        Dim dr As DataRow = ds.Tables(0).NewRow
        dr("CONTRACT_ID") = UIProxy.GetPKID()
        Me.ID = dr("CONTRACT_ID").ToString
        ' The contract number is the date as yyyyMMdd, then a literal "0", then the new key, so
        ' key 5123 gives the eight date digits followed by 05123.
        dr("CONTRACT_NO") = Date.Today.ToString("yyyyMMdd") & "0" & dr("CONTRACT_ID").ToString
        dr("CREATE_DATE") = UIProxy.GetAppServerDateTime()
        dr("CREATE_BY") = UserInfo.userName
        dr("AR_AP") = 0
        dr("STATUS") = "未审核"
        ds.Tables(0).Rows.Add(dr)
        ' These two columns are not in S_CONTRACT; they are added so the form has the same fields
        ' that EditData produces through its subquery and its DAY_LEFT column.
        ds.Tables(0).Columns.Add("PARENT_CONTRACT_NO")
        ds.Tables(0).Columns.Add("DAY_LEFT")
        ' B_SEL is returned as 0 and acts as the tick column for the bulk actions; Merge adds the
        ' result as the second table, which is renamed so lookups by name work.
        ds.Merge(UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", "SELECT 0 AS B_SEL, S_CONTRACT_RULE.* FROM S_CONTRACT_RULE WHERE  1=0 ").Tables(0))
        ds.Tables(1).TableName = "S_CONTRACT_RULE"
    End Sub

    Sub EditData()
        '第一个表数据是合同信息，仅有1行记录，第二个表数据为合同详细信息
        Dim sql As String = "SELECT A.*,(SELECT CONTRACT_NO FROM S_CONTRACT WHERE CONTRACT_ID=A.PARENT_ID AND ROWNUM=1) AS PARENT_CONTRACT_NO FROM S_CONTRACT A WHERE A.CONTRACT_ID='" & Replace(Me.ID, "'", "''") & "' "
        ' Rows(0) is read without a check below, so an ID that matches no contract throws here
        ' rather than showing an empty form.
        ds = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", sql)
        ds.Tables(0).TableName = "S_CONTRACT"
        ds.Tables(0).Columns.Add("DAY_LEFT")
        If ds.Tables(0).Rows(0).Item("END_DATE").ToString <> "" Then
            ' DateDiff counts the day boundaries from now to END_DATE, so an end date three days
            ' ahead gives 3 and a past end date gives a negative number.
            ds.Tables(0).Rows(0).Item("DAY_LEFT") = DateDiff(DateInterval.Day, Date.Now, CDate(ds.Tables(0).Rows(0).Item("END_DATE")))
        End If
        ds.Merge(UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", "SELECT 0 AS B_SEL, S_CONTRACT_RULE.* FROM S_CONTRACT_RULE WHERE  CONTRACT_ID='" & Replace(Me.ID, "'", "''") & "' ").Tables(0))
        ds.Tables(1).TableName = "S_CONTRACT_RULE"
        ' Marking the loaded rows unchanged means ds.HasChanges in the approve handlers reflects
        ' only user edits. NewData does not do this, so a new contract stays pending until it is
        ' saved.
        ds.AcceptChanges()
    End Sub

    Sub BindData()
        BindFields(Me, ds)
        Me.grdRule.DataSource = ds.Tables("S_CONTRACT_RULE")
        Me.grdNew.DataSource = ds.Tables("S_CONTRACT_RULE")
        Me.grdRule2.DataSource = ds.Tables("S_CONTRACT_RULE")
        Me.gvRule.BestFitColumns()
        Me.gvRule2.BestFitColumns()
        Me.refreshControlStatus()
        ' From this point, a change to a rule column runs DataChanged, which keeps POL_LEVEL and
        ' DEL_LEVEL in step with the region fields.
        AddHandler ds.Tables("S_CONTRACT_RULE").ColumnChanged, AddressOf Me.DataChanged
        Me.RefreshName()
        Me.getAtt()
    End Sub

    Private Sub DataChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs)
        ' The handler is detached while it runs because writing the LEVEL column would raise
        ' ColumnChanged again; Finally reattaches it even on the Exit Sub paths.
        RemoveHandler ds.Tables("S_CONTRACT_RULE").ColumnChanged, AddressOf Me.DataChanged
        Try
            If e.Column.Caption = "POL_DISTRICT" Then
                ' The most specific region that is filled wins: a district gives 区县, otherwise a
                ' city gives 市, otherwise a province gives 省, otherwise blank. For example, a
                ' province and a city with the district cleared gives 市. This only runs when the
                ' district column itself changes.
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
        ' The duplicate check leaves out this contract's own ID, so saving again with an unchanged
        ' number passes; the count comes back as a string and is compared with "0".
        Dim cmdText As String = UIProxy.GetSingleValBySQL("SELECT COUNT(*) FROM S_CONTRACT WHERE CONTRACT_NO = '" & Replace(ContractNo, "'", "''") & "' AND CONTRACT_ID<>'" & Replace(contractId, "'", "''") & "'")
        If cmdText <> "0" Then ShowAlertMsg("合同号存在重复") : Exit Sub
        '检查主合同号
        Dim parentContractNo As String = ds.Tables("S_CONTRACT").Rows(0).Item("PARENT_CONTRACT_NO").ToString
        If parentContractNo = "" Then
            ds.Tables("S_CONTRACT").Rows(0).Item("PARENT_ID") = DBNull.Value
        Else
            If parentContractNo = ContractNo Then
                ShowAlertMsg("主合同号不能和本合同号相同")
                Exit Sub
            End If
            ' The parent is looked up by contract number, and an empty result means no contract
            ' has that number; its ID is then stored in PARENT_ID.
            Dim parentId As String = UIProxy.GetSingleValBySQL("SELECT CONTRACT_ID FROM S_CONTRACT WHERE CONTRACT_NO = '" & Replace(parentContractNo, "'", "''") & "'")
            If parentId = "" Then
                ShowAlertMsg("主合同号不存在，请检查")
                Exit Sub
            End If
            ds.Tables("S_CONTRACT").Rows(0).Item("PARENT_ID") = parentId
        End If

        '先保存数据
        If SaveAndAccept(ds) AndAlso SaveAndAccept(dsAtt) Then
            '给合同重新赋值品牌
            Dim sql As String = "SELECT replace(WM_CONCAT(DISTINCT BRAND),',','/') BRAND FROM S_CONTRACT_RULE WHERE CONTRACT_ID = '" & Replace(Me.ID, "'", "''") & "'"
            Dim strBrand As String = UIProxy.GetSingleValBySQL(sql)
            ds.Tables("S_CONTRACT").Rows(0).Item("BRAND") = strBrand
            UIProxy.ExeSql("UPDATE S_CONTRACT SET BRAND = '" & Replace(strBrand, "'", "''") & "' WHERE CONTRACT_ID = '" & Replace(Me.ID, "'", "''") & "'")
            ds.AcceptChanges()
            ShowNormalMsg("保存成功")
            '更新客户、供应商类型
            Me.RefreshName()
        End If
    End Sub

    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCloseButton1.Click
        ClosePage(False)
    End Sub

    Private Sub CButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edtNew.Click
        ' The new rule is tied to the current contract and gets a fresh key; B_SEL stays null
        ' until it is ticked.
        Dim dr As DataRow = ds.Tables("S_CONTRACT_RULE").NewRow
        dr("CONTRACT_ID") = Me.ID
        dr("RULE_ID") = UIProxy.GetPKID()
        ds.Tables("S_CONTRACT_RULE").Rows.Add(dr)
    End Sub

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edtImport.Click
        Dim dt = CommonHelper.GetExcelDataTable("1=1")
        If dt Is Nothing Then Exit Sub
        If dt.Rows.Count = 0 Then ShowAlertMsg("模板没有数据可以导入") : Exit Sub
        ' When rules already exist, Yes marks them all deleted so they are removed on save, No
        ' falls through and appends, and Cancel stops the import.
        If ds.Tables("S_CONTRACT_RULE").Rows.Count > 0 Then
            Select Case MessageBox.Show("表格内已有数据，是否需要重新导入表格内数据？选‘是’则表格数据将被覆盖，选'否'则追加导入，选'取消'则取消本次操作。", "", MessageBoxButtons.YesNoCancel)
                Case DialogResult.Yes
                    ' The loop runs backwards because Delete on a row that was never saved removes
                    ' it from the collection, and counting down keeps the remaining indices valid.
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
            ' A template column is matched to a grid column by caption and written to that
            ' column's FieldName; template columns with no matching caption are skipped. A value
            ' that cannot be stored sets importError, but the row is still added with its other
            ' values.
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvRule.Columns
                Try
                    If rowSource.Table.Columns.Contains(col.Caption) Then rowTarget(col.FieldName) = rowSource(col.Caption)
                Catch ex As Exception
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
        ' The selected rows are deleted last to first, so removing rows that were never saved does
        ' not disturb the ones still to be deleted.
        If rows Is Nothing Then Exit Sub
        If rows.Length = 0 Then Exit Sub
        If MessageBox.Show("确定要删除选中的这些行吗？", "提示", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            For i As Integer = rows.Length - 1 To 0 Step -1
                rows(i).Delete()
            Next
        End If

    End Sub

    Private Sub CApproveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CApproveButton1.Click
        ' Requiring no pending edits means UpdateDataSet writes only the status change; on failure
        ' RejectChanges restores the old STATUS.
        If ds.HasChanges Then ShowAlertMsg("数据有改动，请先保存") : Exit Sub
        If ds.Tables("S_CONTRACT").Rows(0).Item("STATUS").ToString = "未审核" Then
            ds.Tables("S_CONTRACT").Rows(0).Item("STATUS") = "已审核"
            If UIProxy.UpdateDataSet(ds) Then
                ds.AcceptChanges()
                ShowNormalMsg("已审核并保存")
            Else
                ds.RejectChanges()
            End If
            refreshControlStatus()
        End If
    End Sub

    Private Sub CButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton9.Click
        ' This mirrors approval in reverse: only an approved contract goes back to 未审核, under the
        ' same no-pending-edits rule.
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

    Sub refreshControlStatus()
        ' When approved, SetIsReadOnly locks the whole control and then edtAuto alone is made
        ' editable again. When not approved, everything is unlocked and then the fields that are
        ' filled automatically are locked again.
        If ds.Tables("S_CONTRACT").Rows(0).Item("STATUS").ToString = "已审核" Then
            '审核后大部分不能编辑
            SetIsReadOnly(Me, True)
            Me.gvRule.OptionsBehavior.Editable = False
            Me.edtAuto.Properties.ReadOnly = False
            Me.edtUpload.Enabled = False
            Me.edtExchange.Enabled = False
            Me.edtDelete.Enabled = False
            Me.edtImport.Enabled = False
            Me.edtNew.Enabled = False
            Me.edtMultiDelete.Enabled = False
            Me.edt1.Enabled = False
            Me.edt2.Enabled = False
            Me.edt3.Enabled = False
            Me.edt4.Enabled = False
            Me.edt5.Enabled = False
            Me.edt6.Enabled = False
        Else
            SetIsReadOnly(Me, False)
            Me.gvRule.OptionsBehavior.Editable = True
            '一般都是自动的
            Me.edtCreateBy.Properties.ReadOnly = True
            Me.edtCreateDate.Properties.ReadOnly = True
            Me.edtStatus.Properties.ReadOnly = True
            Me.edtBrand.Properties.ReadOnly = True
            Me.edtDayLeft.Properties.ReadOnly = True
            Me.edtUpload.Enabled = True
            Me.edtExchange.Enabled = True
            Me.edtDelete.Enabled = True
            Me.edtImport.Enabled = True
            Me.edtNew.Enabled = True
            Me.edtMultiDelete.Enabled = True
            Me.edt1.Enabled = True
            Me.edt2.Enabled = True
            Me.edt3.Enabled = True
            Me.edt4.Enabled = True
            Me.edt5.Enabled = True
            Me.edt6.Enabled = True
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Select all, invert and clear (this handler and the two below) skip deleted rows, because
        ' reading a deleted row's values throws.
        For Each dr As DataRow In ds.Tables("S_CONTRACT_RULE").Rows
            If dr.RowState = DataRowState.Deleted Then Continue For
            dr("B_SEL") = 1
        Next
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        For Each dr As DataRow In ds.Tables("S_CONTRACT_RULE").Rows
            If dr.RowState = DataRowState.Deleted Then Continue For
            ' Val of an empty string is 0, so a null B_SEL on a newly added row becomes 1 when
            ' inverted.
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
            ' Only POL_LEVEL is written here, not POL_DISTRICT, so DataChanged does not recompute
            ' the level afterwards.
            If dr("B_SEL").ToString = "1" Then dr("POL_LEVEL") = "完全匹配"
        Next
    End Sub

    Private Sub CButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edt4.Click
        For Each dr As DataRow In ds.Tables("S_CONTRACT_RULE").Rows
            If dr.RowState = DataRowState.Deleted Then Continue For
            ' This is the DEL counterpart of the exact-match action above and touches only
            ' DEL_LEVEL on ticked rows.
            If dr("B_SEL").ToString = "1" Then dr("DEL_LEVEL") = "完全匹配"
        Next
    End Sub

    Private Sub CButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edt2.Click
        For Each dr As DataRow In ds.Tables("S_CONTRACT_RULE").Rows
            If dr.RowState = DataRowState.Deleted Then Continue For
            If dr("B_SEL").ToString = "1" Then
                ' The free-text POL value is resolved by BizHelper.getGeoResult, and its level,
                ' province, city and district overwrite the row's four POL region fields.
                Dim g As geo = BizHelper.getGeoResult(dr("POL").ToString, Me)
                dr("POL_LEVEL") = g.level
                dr("POL_PROVINCE") = g.province
                dr("POL_CITY") = g.city
                dr("POL_DISTRICT") = g.district
            End If
        Next
    End Sub

    Private Sub CButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edt5.Click
        For Each dr As DataRow In ds.Tables("S_CONTRACT_RULE").Rows
            If dr.RowState = DataRowState.Deleted Then Continue For
            If dr("B_SEL").ToString = "1" Then
                ' This is the same resolution as above, applied to the DEL text and the DEL region
                ' fields of ticked rows.
                Dim g As geo = BizHelper.getGeoResult(dr("DEL").ToString, Me)
                dr("DEL_LEVEL") = g.level
                dr("DEL_PROVINCE") = g.province
                dr("DEL_CITY") = g.city
                dr("DEL_DISTRICT") = g.district
            End If
        Next
    End Sub

    Sub InitCity(ByVal province As String)
        ' This is a synchronous GET to the region search service with the province as the keyword
        ' and sub_admin=1, and the reply is read whole before it is parsed.
        Dim url As String = VendorUrl("https://api.map.baidu.com/api_region_search/v1/?keyword=" & province & "&sub_admin=1&ak=" & baiduAK)
        Dim uri As Uri = New Uri(url)

        Dim req As HttpWebRequest = HttpWebRequest.CreateDefault(uri)
        req.Method = "GET"
        Dim rsp As HttpWebResponse = req.GetResponse()

        Dim st As Stream = rsp.GetResponseStream()
        Dim sr As StreamReader = New StreamReader(st)
        Dim srContent As String = sr.ReadToEnd()
        sr.Close()
        rsp.Close()
        Dim jsonSerial As JavaScriptSerializer = New JavaScriptSerializer

        Dim result As JObject = JsonConvert.DeserializeObject(srContent)
        ' The service reports success as status "0"; any other status shows the code and leaves
        ' the city list unchanged.
        If result.Item("status").ToString() <> "0" Then ShowAlertMsg("请求失败:" & result.Item("status").ToString) : Exit Sub
        Dim array As JArray = result.Item("districts")
        Me.repCity.Items.Clear()
        '第一个值设置为空，可以清空值
        Me.repCity.Items.Add("")
        ' With no districts returned, the list keeps only the blank entry.
        If array.Count < 1 Then ShowAlertMsg("没有查询结果") : Exit Sub

        ' The districts array is passed through getCityOjbs, and the name of each resulting object
        ' becomes one city choice.
        array = getCityOjbs(array)
        For Each obj As JObject In array
            Me.repCity.Items.Add(obj.Item("name").ToString)
        Next
    End Sub

End Class
