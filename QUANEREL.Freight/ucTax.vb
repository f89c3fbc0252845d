' Lists tax invoices from ACC_TAX_INVOICE and lets the user filter, open, approve, un-approve,
' revoke and delete them. A search first disables its button. GetSlimit then builds a WHERE
' fragment from the filter controls, LoadData loads the grid data on a BkWorker into the shared ds
' field, and BindData puts its first table on the grid. Each row action reads the selected
' DataRow, checks its B_CHECK and B_REVOKE flags, and calls a server operation by TAX_INVOICE_ID.
' On success it updates the local row, so later guards see the new state without another search. A
' separate button recalculates cleared amounts and clear status directly in the database.
Imports TMS.Model
Imports QUANEREL.Common
Imports System.Web.Script.Serialization
Imports System.Web
Imports TMS.GUI.LogixConnector
Imports DevExpress.XtraEditors

Public Class ucTax
    ''' <summary>
    ''' Result of the last search. LoadData fills it, BindData binds its first table, and
    ''' btnDel_Click calls AcceptChanges on it after removing a row, so it stays Nothing until a
    ''' search has run.
    ''' </summary>
    Dim ds As DataSet

    Private Sub ucCarManager_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        InitComboBoxEdit(Me)
        ' Each action button is enabled only if the user holds the privilege code passed for it,
        ' and this is checked once, when the control loads.
        CApproveButton1.Enabled = UserInfo.HasPrivilege("061001")
        btnCancelApprove.Enabled = UserInfo.HasPrivilege("061002")
        btnRevoke.Enabled = UserInfo.HasPrivilege("061004")
        btnDel.Enabled = UserInfo.HasPrivilege("061003")
    End Sub

    Private Sub chkTo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTo.CheckedChanged
        ' The upper creation-date bound is editable only while chkTo is ticked. GetSlimit also
        ' tests chkTo, so text left in a disabled bound is ignored.
        If chkTo.Checked Then
            edtDateTo.Enabled = True
        Else
            edtDateTo.Enabled = False
        End If
    End Sub

    Private Sub CSearchButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSearchButton1.Click
        With New TMS.GUI.Control.BkWorker(Me)
            AddHandler .BkWorkerToDo, AddressOf LoadData
            AddHandler .BkWorkerInvoke, AddressOf BindData
            ' Disabled before the worker starts so a second search cannot overlap and overwrite
            ' ds. BindData or the failure path in LoadData turns it back on.
            CSearchButton1.Enabled = False
            .Start()
        End With
    End Sub

    Private Sub LoadData()
        Try
            ' Runs as the worker's task, passing the WHERE fragment from GetSlimit and the table
            ' name to getGridData.
            ds = CommonHelper.getGridData(grdList.SQL, GetSlimit(), "ACC_TAX_INVOICE")
        Catch
            ' On failure the button is re-enabled through BeginInvoke so the change happens on the
            ' control's thread, and then the exception is rethrown unchanged.
            Me.BeginInvoke(New MethodInvoker(Sub() CSearchButton1.Enabled = True))
            Throw
        End Try
    End Sub

    Private Sub BindData()
        grdList.DataSource = ds.Tables(0)
        CSearchButton1.Enabled = True
    End Sub

    Private Shared Function SqlQuote(ByVal value As String) As String
        ' Doubles every single quote so a filter value can sit inside a quoted SQL literal. For
        ' example, ab'c becomes ab''c.
        Return Replace(value, "'", "''")
    End Function

    Private Function GetSlimit() As String
        ' Builds two fragments whose clauses each start with AND: strWhere for text and date
        ' fields, and strWhereB_revoke for status flags and owner. They are returned joined. A
        ' blank or unmatched combo text adds no clause, so an empty form returns an empty string.
        Dim strWhere = ""
        '作废
        Dim strWhereB_revoke = ""
        If edtRemoke.Text = "未作废" Then
            ' NVL treats a null B_REVOKE as 0, so rows never flagged count as not revoked.
            strWhereB_revoke = " AND NVL(ACC_TAX_INVOICE.B_REVOKE,0) = 0 "
        ElseIf edtRemoke.Text = "已作废" Then
            strWhereB_revoke = " AND NVL(ACC_TAX_INVOICE.B_REVOKE,0) = 1 "
        End If
        '核销
        If edtHexiao.Text = "未核销" Then
            strWhereB_revoke += " AND ACC_TAX_INVOICE.CLEAR_STATUS='未核销' "
        ElseIf edtHexiao.Text = "全部核销" Then
            strWhereB_revoke += " AND ACC_TAX_INVOICE.CLEAR_STATUS='全部核销'  "
        End If

        '开票主体
        If edtOwner.Text <> "" Then
            strWhereB_revoke += " AND ACC_TAX_INVOICE.OWNER='" & SqlQuote(edtOwner.Text) & "' "
        End If
        '审核
        If edtCheckStatus.Text = "未审核" Then
            strWhereB_revoke += " AND NVL(ACC_TAX_INVOICE.B_CHECK,0) = 0 "
        ElseIf edtCheckStatus.Text = "已审核" Then
            strWhereB_revoke += " AND NVL(ACC_TAX_INVOICE.B_CHECK,0) = 1 "
        End If
        ' This is a separate test on the same combo text. It matches applied rows that have no
        ' TAX_NO yet, and it can never combine with the two check-status clauses above.
        If edtCheckStatus.Text = "已申请" Then
            strWhereB_revoke += " AND NVL(ACC_TAX_INVOICE.B_APPLY,0) = 1 AND TAX_NO IS NULL "
        End If
        '上游结算单号
        If edtDzNo.Text.Trim <> "" Then
            strWhere += " AND ACC_TAX_INVOICE.INVOICE_NO LIKE '%" & SqlQuote(edtDzNo.Text.Trim) & "%' "
        End If
        '开票时间
        If edtTaxDate.Text.Trim <> "" AndAlso (chkTaxDate.Checked = False OrElse edtTaxDateTo.Text.Trim = "") Then
            strWhere += " AND TO_CHAR(ACC_TAX_INVOICE.INVOICE_DATE,'yyyy-MM-dd')='" & SqlQuote(edtTaxDate.Text) & "' "
        ElseIf edtTaxDate.Text.Trim <> "" AndAlso chkTaxDate.Checked = True AndAlso edtTaxDateTo.Text.Trim <> "" Then
            strWhere += " AND TO_CHAR(ACC_TAX_INVOICE.INVOICE_DATE,'yyyy-MM-dd')>='" & SqlQuote(edtTaxDate.Text) & "'   AND TO_CHAR(ACC_TAX_INVOICE.INVOICE_DATE,'yyyy-MM-dd')<='" & SqlQuote(edtTaxDateTo.Text) & "'"
        ElseIf edtTaxDate.Text.Trim <> "" AndAlso chkTaxDate.Checked = True AndAlso edtTaxDateTo.Text.Trim = "" Then
            strWhere += " AND TO_CHAR(ACC_TAX_INVOICE.INVOICE_DATE,'yyyy-MM-dd')>='" & SqlQuote(edtTaxDate.Text) & "' "
        End If
        '发票创建时间
        If edtDate.Text.Trim <> "" AndAlso (chkTo.Checked = False OrElse edtDateTo.Text.Trim = "") Then
            strWhere += " AND TO_CHAR(ACC_TAX_INVOICE.CREATE_DATE,'yyyy-MM-dd')='" & SqlQuote(edtDate.Text) & "' "
        ElseIf edtDate.Text.Trim <> "" AndAlso chkTo.Checked = True AndAlso edtDateTo.Text.Trim <> "" Then
            strWhere += " AND TO_CHAR(ACC_TAX_INVOICE.CREATE_DATE,'yyyy-MM-dd')>='" & SqlQuote(edtDate.Text) & "'   AND TO_CHAR(ACC_TAX_INVOICE.CREATE_DATE,'yyyy-MM-dd')<='" & SqlQuote(edtDateTo.Text) & "'"
        ElseIf edtDate.Text.Trim <> "" AndAlso chkTo.Checked = True AndAlso edtDateTo.Text.Trim = "" Then
            strWhere += " AND TO_CHAR(ACC_TAX_INVOICE.CREATE_DATE,'yyyy-MM-dd')>='" & SqlQuote(edtDate.Text) & "' "
        End If

        '发票号码
        If edtTaxNo.Text.Trim <> "" Then
            strWhere += " AND TAX_NO = '" & SqlQuote(edtTaxNo.Text.Trim) & "' "
        End If
        '发票名称
        If edtTaxName.Text.Trim <> "" Then
            strWhere += " AND TAX_NAME = '" & SqlQuote(edtTaxName.Text.Trim) & "' "
        End If
        '发票抬头
        If edtTaxTitle.Text.Trim <> "" Then
            strWhere += " AND TITLE LIKE '%" & SqlQuote(edtTaxTitle.Text.Trim) & "%' "
        End If
        '发票清单
        If edtInvoiceDetail.Text.Trim <> "" Then
            strWhere += " AND INVOICE_DETAIL LIKE '%" & SqlQuote(edtInvoiceDetail.Text.Trim) & "%' "
        End If
        '备注
        If edtRemark.Text.Trim <> "" Then
            strWhere += " AND REMARK LIKE '%" & SqlQuote(edtRemark.Text.Trim) & "%' "
        End If

        '结算单位名称
        If edtCustomerCode.Text <> "" Then
            strWhere += " AND ACC_TAX_INVOICE.CUSTOMER_CODE = '" & SqlQuote(edtCustomerCode.Text) & "' "
        End If

        Return strWhere & strWhereB_revoke
    End Function

    Private Sub btnTax_Click(sender As System.Object, e As System.EventArgs) Handles btnTax.Click
        Dim frmTaxEdit = New QUANEREL.Freight.frmTaxEdit()
        frmTaxEdit.Text = "新建发票"
        frmTaxEdit.Show()
    End Sub

    Private Sub chkTaxDate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTaxDate.CheckedChanged
        If chkTaxDate.Checked Then
            edtTaxDateTo.Enabled = True
        Else
            edtTaxDateTo.Enabled = False
        End If
    End Sub

    Private Sub CResetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CResetButton1.Click
        ' Only the direct children of the first child control are cleared. Date and combo edits
        ' are also TextEdits, so they can be cleared by more than one test.
        For Each ct As Control In Controls(0).Controls
            If TypeOf (ct) Is DateEdit Then
                CType(ct, DateEdit).Text = ""
            End If
            If TypeOf (ct) Is ComboBoxEdit Then
                CType(ct, ComboBoxEdit).Text = ""
            End If
            If TypeOf (ct) Is TextEdit Then
                CType(ct, TextEdit).Text = ""
            End If
            If TypeOf (ct) Is CheckEdit Then
                CType(ct, CheckEdit).Checked = False
            End If
        Next
        ' After clearing, the three status combos go back to their first item and the customer
        ' selection is set to DBNull.Value.
        edtRemoke.SelectedIndex = 0
        edtCheckStatus.SelectedIndex = 0
        edtHexiao.SelectedIndex = 0
        edtCustomerCode.EditValue = DBNull.Value
    End Sub

    Private Sub grdList_DoubleClick(sender As Object, e As EventArgs) Handles grdList.DoubleClick
        Dim row = GetSelectDataRow(grdList)
        If row Is Nothing Then
            Return
        End If
        ' Confirms that the invoice still exists before opening the editor. If the count is 0, the
        ' row is removed from the grid and no form opens.
        Dim strsql = "SELECT COUNT(*) FROM ACC_TAX_INVOICE WHERE TAX_INVOICE_ID = '" & SqlQuote(row("TAX_INVOICE_ID").ToString) & "'"
        If Val(UIProxy.GetSingleValBySQL(strsql)) = 0 Then
            row.Delete()
            Return
        End If
        Dim frmTaxEdit = New QUANEREL.Freight.frmTaxEdit()
        frmTaxEdit.taxID = row("TAX_INVOICE_ID").ToString
        frmTaxEdit.Show()

    End Sub

    Private Sub btnDel_Click(sender As Object, e As EventArgs) Handles btnDel.Click
        Dim row = GetSelectDataRow(grdList)
        If row Is Nothing Then
            Return
        End If

        ' Val turns an empty B_CHECK into 0, so only a value of 1 blocks deletion.
        If Val(row("B_CHECK").ToString) = 1 Then
            ShowAlertMsg("已审核的发票不能删除")
            Return
        End If

        If row("B_REVOKE").ToString = "1" Then
            ShowAlertMsg("已作废，不能操作")
            Return
        End If

        If MessageBox.Show("确定删除这张发票吗？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            ' The row is logged before the server delete, so the log entry exists even if DelTax
            ' returns False.
            LogHelper.SaveDeleteRow(row, "删除发票")
            If CBool(UIProxy.ExecuteScalar("TaxInvoice", "DelTax", row("TAX_INVOICE_ID").ToString)) Then
                ' Delete marks the row, and AcceptChanges on ds then drops it, so no pending
                ' change remains on the grid's data.
                row.Delete()
                ds.AcceptChanges()
            End If
        End If
    End Sub

#Region "Approve"
    Private Sub CApproveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CApproveButton1.Click
        Dim row = GetSelectDataRow(grdList)
        If row Is Nothing Then
            Return
        End If
        If row("B_REVOKE").ToString = "1" Then
            ShowAlertMsg("已作废，不能操作")
            Return
        End If
        ' Approves without a confirmation prompt. On success, B_CHECK is set locally, which makes
        ' delete and revoke refuse this row until it is un-approved.
        If UIProxy.ExecuteNonQuerySQL("TaxInvoice", "CheckTax", row("TAX_INVOICE_ID").ToString) Then
            row("B_CHECK") = 1
            ShowNormalMsg("审核成功")
        End If
    End Sub

    Private Sub btnCancelApprove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelApprove.Click
        Dim row = GetSelectDataRow(grdList)
        If row Is Nothing Then
            Return
        End If
        If row("B_REVOKE").ToString = "1" Then
            ShowAlertMsg("已作废，不能操作")
            Return
        End If
        If MessageBox.Show("请问确定要取消审核吗？", "提示", MessageBoxButtons.YesNo) <> Windows.Forms.DialogResult.Yes Then Return
        ' On success, B_CHECK is reset locally so delete and revoke accept the row again without a
        ' new search.
        If UIProxy.ExecuteNonQuerySQL("TaxInvoice", "CancelCheckTax", row("TAX_INVOICE_ID").ToString) Then
            row("B_CHECK") = 0
            ShowNormalMsg("已取消")
        Else
            ShowAlertMsg("取消失败或者已经核销过的数据就不可操作")
        End If
    End Sub
#End Region

#Region "Revoke"
    Private Sub btnRevoke_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRevoke.Click
        Dim row = GetSelectDataRow(grdList)
        If row Is Nothing Then
            Return
        End If
        If Val(row("B_CHECK").ToString) = 1 Then
            ShowAlertMsg("已审核的发票不能作废")
            Return
        End If
        If MessageBox.Show("作废后将不能还原，请问确定要作废吗？", "提示", MessageBoxButtons.YesNo) <> Windows.Forms.DialogResult.Yes Then Return
        ' Setting B_REVOKE locally blocks approve, un-approve and delete for this row from then
        ' on.
        If UIProxy.ExecuteNonQuerySQL("TaxInvoice", "RevokeTax", row("TAX_INVOICE_ID").ToString) Then
            row("B_REVOKE") = 1
            ShowNormalMsg("已作废")
        Else
            ShowAlertMsg("作废失败或者已经核销过的数据就不可操作")
        End If
    End Sub
#End Region

    Private Sub grvList_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles grvList.RowStyle

    End Sub

    Private Sub CButton1_Click(sender As Object, e As EventArgs) Handles CButton1.Click
        ' Removes clearing history whose receive_id no longer exists in acc_receive, so the sums
        ' below leave it out.
        UIProxy.ExeSql("delete acc_clear_history where receive_id not in (select receive_id from acc_receive)")
        ' Recomputes clear_amount and no_clear_amount for approved invoices not marked '全部核销'
        ' whose stored clear_amount differs from the history sum. Invoices with no history give a
        ' null sum, and the <> test is then not true, so they are left unchanged. For example, an
        ' amount of 1000 with a history sum of 400 gives no_clear_amount 600.
        UIProxy.ExeSql("update acc_tax_invoice set clear_amount = (select sum(clear_amount) from acc_clear_history where tax_invoice_id = acc_tax_invoice.tax_invoice_id), no_clear_amount = amount - (select sum(clear_amount) from acc_clear_history where tax_invoice_id = acc_tax_invoice.tax_invoice_id)  where B_CHECK = 1 AND clear_amount<>(select sum(clear_amount) from acc_clear_history where tax_invoice_id = acc_tax_invoice.tax_invoice_id) and clear_status <> '全部核销'")
        ' Runs after the recompute so the status follows the new amounts: 0 outstanding gives
        ' '全部核销', and the next statement turns 600 outstanding into '未核销'.
        UIProxy.ExeSql("update acc_tax_invoice  set clear_status = '全部核销' where NO_CLEAR_AMOUNT =0  AND clear_status <> '全部核销' ")
        UIProxy.ExeSql("update acc_tax_invoice  set clear_status = '未核销' where nvl(NO_CLEAR_AMOUNT,0) >0 AND clear_status <> '未核销'")
        ShowAlertMsg("刷新完毕")
    End Sub

    Private Sub grvList_RowCellStyle(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles grvList.RowCellStyle
        ' Negative handles are not data rows, so there is no DataRow to read.
        If e.RowHandle < 0 Then Return
        ' Only the CLEAR_STATUS column is coloured, using the back colours of lblClear and lblCQ.
        If e.Column.FieldName.ToUpper = "CLEAR_STATUS" AndAlso grvList.GetDataRow(e.RowHandle)("CLEAR_STATUS").ToString = "全部核销" Then
            e.Appearance.BackColor = lblClear.BackColor
        End If
        ' This rule applies when PRE_DATE is earlier than now and the invoice is not fully
        ' cleared. Its status test excludes the rule above, so a cell gets at most one colour.
        If e.Column.FieldName.ToUpper = "CLEAR_STATUS" AndAlso grvList.GetDataRow(e.RowHandle)("PRE_DATE") IsNot DBNull.Value AndAlso grvList.GetDataRow(e.RowHandle)("PRE_DATE") < Date.Now AndAlso grvList.GetDataRow(e.RowHandle)("CLEAR_STATUS").ToString <> "全部核销" Then
            e.Appearance.BackColor = lblCQ.BackColor
        End If
    End Sub

End Class
