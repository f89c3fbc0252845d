Imports TMS.GUI.Control
Imports TMS.GUI.LogixConnector
Imports QUANEREL.Common

''' <summary>
''' Searches supplier invoices in ACC_AP_INVOICE and lets the user delete, approve, cancel approval
''' of or void the selected one. A search runs through BkWorker: LoadData fills the shared ds field
''' from the grid's base SQL plus the filter from GetSlimit, then BindData binds the first table to
''' the grid and re-enables the search button. The row actions read the selected grid row, check its
''' B_CHECK and B_REVOKE flags locally, call a named ApTaxInvoice operation with AP_INVOICE_ID, and
''' on success update that row in place instead of searching again. Because grid rows come from ds,
''' delete's ds.AcceptChanges assumes a search has already filled ds. Button access is set from
''' privilege codes once, on load.
''' </summary>
Public Class ucApTax

    Dim ds As DataSet
    ''' <summary>
    ''' Each action button is enabled only when the user holds its privilege code. This runs once
    ''' per load, so rights are not checked again when a button is clicked.
    ''' </summary>
    Private Sub ucCarManager_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CommonHelper.InitComboBoxEdit(Me)
        Me.CApproveButton1.Enabled = TMS.Model.UserInfo.HasPrivilege("063001")
        Me.btnCancelApprove.Enabled = TMS.Model.UserInfo.HasPrivilege("063002")
        Me.btnRevoke.Enabled = TMS.Model.UserInfo.HasPrivilege("063004")
        Me.btnDel.Enabled = TMS.Model.UserInfo.HasPrivilege("063003")
    End Sub

    ''' <summary>
    ''' edtDateTo is usable only while chkTo is checked. GetSlimit also ignores edtDateTo unless
    ''' chkTo is checked, so the two agree.
    ''' </summary>
    Private Sub chkTo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTo.CheckedChanged
        If Me.chkTo.Checked Then
            Me.edtDateTo.Enabled = True
        Else
            Me.edtDateTo.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The button is disabled before Start so a second search cannot begin while one runs. BindData
    ''' re-enables it on success, and LoadData does so on failure; this Catch covers only a failure
    ''' to start.
    ''' </summary>
    Private Sub CSearchButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSearchButton1.Click
        Dim bk As New BkWorker(Me)
        Try
            AddHandler bk.BkWorkerToDo, AddressOf LoadData
            AddHandler bk.BkWorkerInvoke, AddressOf BindData
            CSearchButton1.Enabled = False
            bk.Start()
        Catch
            CSearchButton1.Enabled = True
            Throw
        Finally
            bk = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' The re-enable is posted with BeginInvoke so it runs on the control's thread, then the error
    ''' is rethrown to BkWorker.
    ''' </summary>
    Private Sub LoadData()
        Try
            ds = CommonHelper.getGridData(grdList.SQL, GetSlimit(), "ACC_AP_INVOICE")
        Catch
            Me.BeginInvoke(New MethodInvoker(Sub() CSearchButton1.Enabled = True))
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the grid source with the first table of the new result, dropping any unsaved local
    ''' row changes from the previous search.
    ''' </summary>
    Private Sub BindData()
        grdList.DataSource = ds.Tables(0)
        CSearchButton1.Enabled = True
    End Sub

    ''' <summary>
    ''' Each condition starts with " AND " so the result can be appended to the base query, and no
    ''' filters gives "". Single quotes are doubled. Combo text other than the listed values, such
    ''' as blank, adds no condition.
    ''' </summary>
    Private Function GetSlimit() As String
        Dim strSQLWhere As String = ""

        ' NVL counts a null flag as 0, so never-flagged invoices match "not voided". The check
        ' filter below works the same way.
        If Me.edtRemoke.Text = "未作废" Then
            strSQLWhere = strSQLWhere & " AND NVL(ACC_AP_INVOICE.B_REVOKE,0) = 0 "
        ElseIf Me.edtRemoke.Text = "已作废" Then
            strSQLWhere = strSQLWhere & " AND NVL(ACC_AP_INVOICE.B_REVOKE,0) = 1 "
        End If

        If Me.edtCheckStatus.Text = "未审核" Then
            strSQLWhere = strSQLWhere & " AND NVL(ACC_AP_INVOICE.B_CHECK,0) = 0 "
        ElseIf Me.edtCheckStatus.Text = "已审核" Then
            strSQLWhere = strSQLWhere & " AND NVL(ACC_AP_INVOICE.B_CHECK,0) = 1 "
        End If
        If edtOwner.Text <> "" Then
            strSQLWhere = strSQLWhere & " AND ACC_AP_INVOICE.OWNER='" & edtOwner.Text.Replace("'", "''") & "' "
        End If
        If edtDzNo.Text.Trim() <> "" Then
            strSQLWhere = strSQLWhere & " AND ACC_AP_INVOICE.AP_INVOICE_NO LIKE '%" & edtDzNo.Text.Trim().Replace("'", "''") & "%' "
        End If

        If Me.edtHexiao.Text = "未付款" Then
            strSQLWhere = strSQLWhere & " AND ACC_AP_INVOICE.CLEAR_STATUS='未付款' "
        ElseIf Me.edtHexiao.Text = "全额付款" Then
            strSQLWhere = strSQLWhere & " AND ACC_AP_INVOICE.CLEAR_STATUS='全额付款'  "
        ElseIf Me.edtHexiao.Text = "部分付款" Then
            strSQLWhere = strSQLWhere & " AND ACC_AP_INVOICE.CLEAR_STATUS='部分付款'  "
        End If

        ' With a start date but the range box unchecked or no end date, only that exact day
        ' matches, and GoTo skips the range block. For example, start set and chkTaxDate unchecked
        ' gives a single '=' test.
        If edtTaxDate.Text.Trim() <> "" Then
            If Not chkTaxDate.Checked OrElse edtTaxDateTo.Text.Trim() = "" Then
                strSQLWhere = strSQLWhere & " AND TO_CHAR(ACC_AP_INVOICE.INVOICE_DATE,'yyyy-MM-dd')='" & edtTaxDate.Text.Replace("'", "''") & "' "
                GoTo docre
            End If
        End If

        ' Both ends are inclusive. Dates are compared as yyyy-MM-dd strings, which sort in
        ' calendar order only if the edit text uses the same format.
        If edtTaxDate.Text.Trim() <> "" AndAlso chkTaxDate.Checked AndAlso edtTaxDateTo.Text.Trim() <> "" Then
            strSQLWhere = strSQLWhere & " AND TO_CHAR(ACC_AP_INVOICE.INVOICE_DATE,'yyyy-MM-dd')>='" & edtTaxDate.Text.Replace("'", "''") & _
                        "'   AND TO_CHAR(ACC_AP_INVOICE.INVOICE_DATE,'yyyy-MM-dd')<='" & edtTaxDateTo.Text.Replace("'", "''") & "'"
        End If
docre:
        ' Same single-day-or-range logic as the invoice date, applied to CREATE_DATE with edtDate,
        ' chkTo and edtDateTo.
        If edtDate.Text.Trim() <> "" Then
            If Not chkTo.Checked OrElse edtDateTo.Text.Trim() = "" Then
                strSQLWhere = strSQLWhere & " AND TO_CHAR(ACC_AP_INVOICE.CREATE_DATE,'yyyy-MM-dd')='" & edtDate.Text.Replace("'", "''") & "' "
                GoTo docre2
            End If
        End If

        If edtDate.Text.Trim() <> "" AndAlso chkTo.Checked AndAlso edtDateTo.Text.Trim() <> "" Then
            strSQLWhere = strSQLWhere & " AND TO_CHAR(ACC_AP_INVOICE.CREATE_DATE,'yyyy-MM-dd')>='" & edtDate.Text.Replace("'", "''") & _
                        "'   AND TO_CHAR(ACC_AP_INVOICE.CREATE_DATE,'yyyy-MM-dd')<='" & edtDateTo.Text.Replace("'", "''") & "'"
        End If
docre2:


        If Me.edtTaxNo.Text.Trim() <> "" Then
            strSQLWhere = strSQLWhere & " AND AP_NO = '" & Me.edtTaxNo.Text.Trim().Replace("'", "''") & "' "
        End If

        If Me.edtTaxName.Text.Trim() <> "" Then
            strSQLWhere = strSQLWhere & " AND TAX_NAME = '" & Me.edtTaxName.Text.Trim().Replace("'", "''") & "' "
        End If
        If Me.edtTaxTitle.Text.Trim() <> "" Then
            strSQLWhere = strSQLWhere & " AND TITLE LIKE '%" & Me.edtTaxTitle.Text.Trim().Replace("'", "''") & "%' "
        End If

        If Me.edtRemark.Text.Trim() <> "" Then
            strSQLWhere = strSQLWhere & " AND REMARK LIKE '%" & Me.edtRemark.Text.Trim().Replace("'", "''") & "%' "
        End If
        If edtCustomerCode.Text <> "" Then
            strSQLWhere = strSQLWhere & " AND ACC_AP_INVOICE.CUSTOMER_CODE = '" & edtCustomerCode.Text.Replace("'", "''") & "' "
        End If

        Return strSQLWhere
    End Function

    ''' <summary>
    ''' Opens the editor without a taxID, so it creates a new invoice. The form is not modal, so
    ''' this list is not refreshed afterward.
    ''' </summary>
    Private Sub btnTax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTax.Click
        Dim frm As New frmApEdit
        frm.Text = "新建供应商发票"
        frm.Show()
    End Sub

    Private Sub chkTaxDate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTaxDate.CheckedChanged
        If Me.chkTaxDate.Checked Then
            Me.edtTaxDateTo.Enabled = True
        Else
            Me.edtTaxDateTo.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Only direct children of the first container are cleared. DateEdit and ComboBoxEdit derive
    ''' from TextEdit, so they match two branches, which is harmless. Unchecking the CheckEdits
    ''' raises CheckedChanged, which disables both end-date boxes.
    ''' </summary>
    Private Sub CResetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CResetButton1.Click
        For Each ctrItem As Control In Me.Controls(0).Controls
            If TypeOf ctrItem Is DevExpress.XtraEditors.DateEdit Then
                CType(ctrItem, DevExpress.XtraEditors.DateEdit).Text = ""
            End If
            If TypeOf ctrItem Is DevExpress.XtraEditors.ComboBoxEdit Then
                CType(ctrItem, DevExpress.XtraEditors.ComboBoxEdit).Text = ""
            End If
            If TypeOf ctrItem Is DevExpress.XtraEditors.TextEdit Then
                CType(ctrItem, DevExpress.XtraEditors.TextEdit).Text = ""
            End If
            If TypeOf ctrItem Is DevExpress.XtraEditors.CheckEdit Then
                CType(ctrItem, DevExpress.XtraEditors.CheckEdit).Checked = False
            End If
        Next
        ' The status combos return to their first item, and the customer editor is set to DBNull
        ' rather than "".
        Me.edtRemoke.SelectedIndex = 0
        Me.edtCheckStatus.SelectedIndex = 0
        Me.edtHexiao.SelectedIndex = 0
        edtCustomerCode.EditValue = System.DBNull.Value
    End Sub

    ''' <summary>
    ''' Before opening the editor, confirms the invoice still exists in the database. If it was
    ''' removed elsewhere, the stale grid row is deleted and nothing opens.
    ''' </summary>
    Private Sub grdList_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdList.DoubleClick
        Dim dr As DataRow = QUANEREL.Common.CommonHelper.GetSelectDataRow(grdList)
        If dr Is Nothing Then Return
        If Val(UIProxy.GetSingleValBySQL("SELECT COUNT(*) FROM ACC_AP_INVOICE WHERE AP_INVOICE_ID = '" & dr.Item("AP_INVOICE_ID").ToString.Replace("'", "''") & "'")) = 0 Then
            dr.Delete()
            Return
        End If

        Dim frm As New frmApEdit
        frm.taxID = dr.Item("AP_INVOICE_ID").ToString
        frm.Show()
    End Sub

    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click

        Dim dr As DataRow = QUANEREL.Common.CommonHelper.GetSelectDataRow(grdList)
        If dr Is Nothing Then Return
        ' Val turns "1" or 1 into 1, and null or text into 0, so only an explicit 1 blocks the
        ' delete.
        If Val(dr.Item("B_CHECK").ToString()) = 1 Then
            ShowAlertMsg("已审核的发票不能删除")
            Return
        End If
        If dr.Item("B_REVOKE").ToString = "1" Then
            ShowAlertMsg("已作废，不能操作")
            Return
        End If

        If MessageBox.Show("确定删除这张发票吗？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

            ' The row is logged before the server call, so a log entry is written even if the
            ' deletion then reports failure.
            LogHelper.SaveDeleteRow(dr, "删除供应商发票")

            ' Only a True result removes the row. AcceptChanges then commits the local delete so
            ' the row vanishes without being treated as a pending change.
            Dim ref As Boolean = UIProxy.ExecuteScalar("ApTaxInvoice", "DelTax", dr.Item("AP_INVOICE_ID").ToString)
            If ref Then
                dr.Delete()
                ds.AcceptChanges()
            End If
        End If
    End Sub

    Private Sub CApproveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CApproveButton1.Click
        Dim dr As DataRow = QUANEREL.Common.CommonHelper.GetSelectDataRow(grdList)
        If dr Is Nothing Then Return
        If dr.Item("B_REVOKE").ToString = "1" Then
            ShowAlertMsg("已作废，不能操作")
            Return
        End If

        ' Setting B_CHECK locally lets the delete and void checks see the approval without a new
        ' search. A failed call shows no message.
        Dim sucRes As Boolean = UIProxy.ExecuteNonQuerySQL("ApTaxInvoice", "CheckTax", dr.Item("AP_INVOICE_ID").ToString)
        If sucRes Then
            dr.Item("B_CHECK") = 1
            ShowNormalMsg("审核成功")
        End If
    End Sub

    Private Sub btnCancelApprove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelApprove.Click
        Dim dr As DataRow = QUANEREL.Common.CommonHelper.GetSelectDataRow(grdList)
        If dr Is Nothing Then Return
        If dr.Item("B_REVOKE").ToString = "1" Then
            ShowAlertMsg("已作废，不能操作")
            Return
        End If
        If (MessageBox.Show("请问确定要取消审核吗？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes) Then   '判断用户选择的是"是",
            ' On success the row's B_CHECK returns to 0, so delete and void are allowed again for
            ' it.
            Dim sucRes As Boolean = UIProxy.ExecuteNonQuerySQL("ApTaxInvoice", "CancelCheckTax", dr.Item("AP_INVOICE_ID").ToString)
            If sucRes Then
                dr.Item("B_CHECK") = 0
                ShowNormalMsg("已取消")
            Else
                ShowAlertMsg("取消失败或者已经核销过的数据就不可操作")
            End If
        End If
    End Sub

    Private Sub btnRevoke_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRevoke.Click
        Dim dr As DataRow = QUANEREL.Common.CommonHelper.GetSelectDataRow(grdList)
        If dr Is Nothing Then Return
        ' Only unapproved invoices can be voided. The confirmation warns that voiding cannot be
        ' undone.
        If Val(dr.Item("B_CHECK").ToString()) = 1 Then
            ShowAlertMsg("已审核的发票不能作废")
            Return
        End If
        If (MessageBox.Show("作废后将不能还原，请问确定要作废吗？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes) Then   '判断用户选择的是"是",
            Dim sucRes As Boolean = UIProxy.ExecuteNonQuerySQL("ApTaxInvoice", "RevokeTax", dr.Item("AP_INVOICE_ID").ToString)
            If sucRes Then
                dr.Item("B_REVOKE") = 1
                ShowNormalMsg("已作废")
            Else
                ShowAlertMsg("作废失败或者已经核销过的数据就不可操作")
            End If
        End If
    End Sub
    Private Sub grvList_RowCellStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles grvList.RowCellStyle
        ' Negative row handles belong to group and other special rows with no data row, so they
        ' are skipped before GetDataRow.
        If (e.RowHandle >= 0) Then
            ' Only the CLEAR_STATUS cell of fully paid rows is tinted, using lblClear's color so
            ' the label serves as a legend.
            If e.Column.FieldName.ToUpper() = "CLEAR_STATUS" AndAlso grvList.GetDataRow(e.RowHandle)("CLEAR_STATUS").ToString = "全额付款" Then
                e.Appearance.BackColor = lblClear.BackColor
            End If
        End If
    End Sub
End Class
