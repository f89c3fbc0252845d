Imports System.Data
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports TMS.GUI.LogixConnector

''' <summary>
''' Edits one expense claim of a configured expense type: a header row from IFM_EXPENSE plus detail
''' rows from the table named by the type's configuration row drExp. On load, InitControl reads that
''' configuration and prepares the grid. NewData or EditData then fills ds with the header as table
''' 0 and the details as table 1. SetControlStatus enables controls from the header's EXP_STATUS,
''' the user's privileges and whether the user is the applicant, approver or payer. Each workflow
''' action edits the header, writes ds through UIProxy.UpdateDataSet, accepts changes only when that
''' succeeds and then reruns SetControlStatus. Callers set expenseTypeID, expenseTypeName and, for
''' an existing claim, expID before showing the form.
''' </summary>
Public Class frmMyExpense

    ''' <summary>
    ''' Claim key; left empty to create a new claim, and NewData fills it with the generated EXP_ID
    ''' so that detail links, deletion and printing use it afterwards.
    ''' </summary>
    Public expID As String = ""
    Public expenseTypeID As String = ""
    Public expenseTypeName As String = ""
    ''' <summary>
    ''' Table 0 holds the single header row and table 1 the detail rows, renamed to
    ''' drExp("ID_TABLE") so the grid can bind by that name.
    ''' </summary>
    Public ds As DataSet
    ''' <summary>
    ''' Configuration row of the expense type; the code reads PRIVILEGE_ID, PRE_NO, ID_TABLE,
    ''' ID_FIELD, KEY_ID, DETAIL_MODEL and the PAI_* columns from it.
    ''' </summary>
    Public drExp As DataRow


    ''' <summary>
    ''' InitControl must run first, because both NewData and EditData read drExp and the grid SQL it
    ''' prepares.
    ''' </summary>
    Private Sub frmMyExpense_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call InitControl()
        If expID = "" Then
            NewData()
        Else
            EditData()
        End If
        SetControlStatus()
    End Sub

    Public Sub SetControlStatus()
        ' Needs ds and drExp already loaded. Privilege codes are "90" + PRIVILEGE_ID + suffix:
        ' suffix 01 gates applicant actions, 02 approval actions and 03 payment actions.
        Dim dr As DataRow = ds.Tables(0).Rows(0)

        ' The adjustment amount stays editable while the claim is "待审批", "已退回" or "未提交", but only
        ' for holders of the 02 privilege.
        edtCHANGE_AMOUNT.Properties.ReadOnly = Not ((dr("EXP_STATUS").ToString = "待审批" OrElse dr("EXP_STATUS").ToString = "已退回" OrElse dr("EXP_STATUS").ToString = "未提交") AndAlso TMS.Model.UserInfo.HasPrivilege("90" & drExp("PRIVILEGE_ID").ToString() & "02"))
        edtEXP_FOR.Properties.ReadOnly = Not (dr("EXP_STATUS").ToString = "未提交" OrElse dr("EXP_STATUS").ToString = "已退回")

        ' Adding, removing, editing detail rows and submitting all require status "未提交" or "已退回",
        ' the 01 privilege, and that the current user is APPLY_BY.
        btnAdd.Enabled = (dr("EXP_STATUS").ToString = "未提交" OrElse dr("EXP_STATUS").ToString = "已退回") AndAlso TMS.Model.UserInfo.HasPrivilege("90" & drExp("PRIVILEGE_ID").ToString & "01") AndAlso dr("APPLY_BY").ToString = TMS.Model.UserInfo.userName
        btnRemove.Enabled = (dr("EXP_STATUS").ToString = "未提交" OrElse dr("EXP_STATUS").ToString = "已退回") AndAlso TMS.Model.UserInfo.HasPrivilege("90" & drExp("PRIVILEGE_ID").ToString & "01") AndAlso dr("APPLY_BY").ToString = TMS.Model.UserInfo.userName
        edtCHANGE_REMARK.Properties.ReadOnly = Not (dr("EXP_STATUS").ToString = "待审批" AndAlso TMS.Model.UserInfo.HasPrivilege("90" & drExp("PRIVILEGE_ID").ToString() & "02"))
        edtEXP_REMARK.Properties.ReadOnly = False
        grvData.OptionsBehavior.Editable = (dr("EXP_STATUS").ToString = "未提交" OrElse dr("EXP_STATUS").ToString = "已退回") AndAlso TMS.Model.UserInfo.HasPrivilege("90" & drExp("PRIVILEGE_ID").ToString() & "01") AndAlso dr("APPLY_BY").ToString = TMS.Model.UserInfo.userName
        ' Deletion also allows "待审批", so an applicant can delete a claim that is waiting for
        ' approval.
        btnDel.Enabled = ((dr("EXP_STATUS").ToString = "未提交" OrElse dr("EXP_STATUS").ToString = "已退回") OrElse dr("EXP_STATUS").ToString = "待审批") AndAlso TMS.Model.UserInfo.HasPrivilege("90" & drExp("PRIVILEGE_ID").ToString & "01") AndAlso dr("APPLY_BY").ToString = TMS.Model.UserInfo.userName
        btnApply.Enabled = (dr("EXP_STATUS").ToString = "未提交" OrElse dr("EXP_STATUS").ToString = "已退回") AndAlso TMS.Model.UserInfo.HasPrivilege("90" & drExp("PRIVILEGE_ID").ToString & "01") AndAlso dr("APPLY_BY").ToString = TMS.Model.UserInfo.userName
        btnApprove.Enabled = (dr("EXP_STATUS").ToString = "待审批" OrElse dr("EXP_STATUS").ToString = "已退回") AndAlso TMS.Model.UserInfo.HasPrivilege("90" & drExp("PRIVILEGE_ID").ToString & "02")
        btnPay.Enabled = dr("EXP_STATUS").ToString = "已审批" AndAlso TMS.Model.UserInfo.HasPrivilege("90" & drExp("PRIVILEGE_ID").ToString & "03")

        btnUnApply.Enabled = dr("EXP_STATUS").ToString = "待审批" AndAlso dr("APPLY_BY").ToString = TMS.Model.UserInfo.userName AndAlso TMS.Model.UserInfo.HasPrivilege("90" & drExp("PRIVILEGE_ID").ToString & "01")
        ' Returning a claim is limited to the approver who recorded APPROVE_BY, or to anyone
        ' holding 02 while APPROVE_BY is still empty.
        btnUnApprove.Enabled = (dr("EXP_STATUS").ToString = "待审批" OrElse dr("EXP_STATUS").ToString = "已审批") AndAlso (dr("APPROVE_BY").ToString = TMS.Model.UserInfo.userName OrElse dr("APPROVE_BY").ToString = "") AndAlso TMS.Model.UserInfo.HasPrivilege("90" & drExp("PRIVILEGE_ID").ToString & "02")
        ' Only the user stored in PAY_BY can cancel a payment.
        btnUnpay.Enabled = dr("EXP_STATUS").ToString = "已支付" AndAlso dr("PAY_BY").ToString = TMS.Model.UserInfo.userName AndAlso TMS.Model.UserInfo.HasPrivilege("90" & drExp("PRIVILEGE_ID").ToString & "03")

    End Sub

    Public Sub InitControl()
        grdData.BizType = expenseTypeName & "-明细表"
        grdData.InitGrid()
        Me.Text = "报销单-" & expenseTypeName
        ' Takes the first configuration row for expenseTypeID; an id with no row fails here,
        ' before any data is loaded.
        drExp = UIProxy.GetDataSet("GRID_EXPENSE", " AND EXPENSE_ID= " & expenseTypeID).Tables(0).Rows(0)
    End Sub

    Public Sub NewData()
        ' The "1=0" filter returns an empty table that carries the IFM_EXPENSE schema, ready for
        ' the new header row.
        ds = UIProxy.GetDataSet("IFM_EXPENSE", " and 1=0")
        Dim dr As DataRow = ds.Tables(0).NewRow
        dr("EXP_ID") = UIProxy.GetPKID()
        expID = dr("EXP_ID").ToString
        ' The claim number is PRE_NO, then today's date as yyyyMMdd, then a freshly generated key.
        dr("EXP_NO") = drExp("PRE_NO").ToString & DateTime.Today.ToString("yyyyMMdd") & UIProxy.GetPKID()
        dr("APPLY_BY") = TMS.Model.UserInfo.userName
        dr("EXP_STATUS") = "未提交"
        dr("EXP_TYPE") = expenseTypeName
        ds.Tables(0).Rows.Add(dr)
        Call BindFields(Me, ds)

        ' Merges an empty detail table named ID_TABLE, so the grid binds to an existing table and
        ' later adds have the right schema.
        ds.Merge(CommonHelper.getGridData(grdData.SQL, " AND 1=0", drExp("ID_TABLE").ToString))
        grdData.DataSource = ds.Tables(drExp("ID_TABLE").ToString)
    End Sub

    Public Sub EditData()
        ' The header is selected by EXP_ID.
        ds = UIProxy.GetDataSet("IFM_EXPENSE", " and EXP_ID='" & expID & "'")
        Call BindFields(Me, ds)

        ' Details belong to the claim when their ID_FIELD equals expID.
        ds.Merge(CommonHelper.getGridData(grdData.SQL, " AND " & drExp("ID_TABLE").ToString & "." & drExp("ID_FIELD") & " = '" & expID & "'", drExp("ID_TABLE").ToString))
        ' The merged detail table is renamed so that name lookups elsewhere find it, while
        ' refreshAmount reaches it by index 1.
        ds.Tables(1).TableName = drExp("ID_TABLE").ToString
        grdData.DataSource = ds.Tables(drExp("ID_TABLE").ToString)
    End Sub

    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCloseButton1.Click
        ' Asks for confirmation only when ds has pending changes; if there are none, the form
        ' closes at once.
        If ds.HasChanges Then
            If MessageBox.Show("数据未保存，确定要关闭吗？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            Else
                Exit Sub
            End If
        Else
            Me.Close()
        End If

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Pending edits are saved first, so the added rows are not mixed with unsaved changes.
        If ds.HasChanges Then
            SaveData()
        End If
        Dim frm As New frmExpenseAdd
        frm.expenseTypeID = expenseTypeID
        frm.expenseTypeName = expenseTypeName
        frm.expID = expID
        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim ids As String = ""
            Dim cnt As Integer = 0
            Dim ic As Integer = 0

            ' Selected ids are gathered into comma lists and flushed when a list passes 950
            ' entries or the last id is reached. For example, 2000 ids give batches of 951, 951
            ' and 98, keeping each IN list bounded.
            For Each id As String In frm.ids.Split(",")
                ids = ids & "," & id
                cnt = cnt + 1
                ic = ic + 1
                If cnt > 950 OrElse ic = frm.ids.Split(",").Length Then
                    ids = ids.Remove(0, 1)
                    ' In "派生" mode each selected row is copied into a new detail row with its own
                    ' key, a link to the source KEY_ID, the "/"-separated PAI_COPY fields and
                    ' ID_FIELD set to expID.
                    If drExp("DETAIL_MODEL") = "派生" Then
                        Dim selectedDRs As DataRow() = CommonHelper.GetMultiSelectedDataRow(frm.grdList)
                        For Each dr As DataRow In selectedDRs
                            Dim nd As DataRow = ds.Tables(drExp("ID_TABLE").ToString).NewRow
                            nd(drExp("PAI_PK_ID").ToString) = UIProxy.GetPKID
                            nd(drExp("PAI_KEY_ID").ToString) = dr(drExp("KEY_ID").ToString)
                            For Each f As String In drExp("PAI_COPY").ToString.Split("/")
                                nd(f) = dr(f)
                            Next
                            nd(drExp("ID_FIELD").ToString) = expID
                            ds.Tables(drExp("ID_TABLE").ToString).Rows.Add(nd)
                        Next
                        ' All the selected rows are copied in this one pass; later ids must not copy them again.
                        Exit For
                    Else
                        ' In the other mode, existing detail rows are fetched by KEY_ID and
                        ' relinked to this claim by setting ID_FIELD. Merging them into the detail
                        ' table makes the save write the link.
                        Dim dsTemp As DataSet = CommonHelper.getGridData(grdData.SQL, " AND " & drExp("ID_TABLE").ToString & "." & drExp("KEY_ID").ToString & " IN (" & ids & ")", drExp("ID_TABLE").ToString)
                        For Each drtemp As DataRow In dsTemp.Tables(0).Rows
                            drtemp(drExp("ID_FIELD").ToString) = expID
                        Next
                        ds.Tables(drExp("ID_TABLE").ToString).Merge(dsTemp.Tables(0))
                        ids = ""
                        cnt = 0
                    End If
                End If
            Next
            ' Saves immediately, which also recomputes the amounts.
            Call CSaveButton1_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        ' Refuses to run with unsaved changes, because the non-derived branch calls AcceptChanges
        ' and would silently drop them.
        If ds.HasChanges Then
            AlertControl1.Show(Me, "数据有变更，请先保存", "")
            Exit Sub
        End If
        Dim ids As String = ""
        Dim cnt As Integer = 0
        Dim ic As Integer = 0
        Dim drs As DataRow() = CommonHelper.GetMultiSelectedDataRow(grdData)
        If drs Is Nothing Then Exit Sub
        ' Derived rows are owned by the claim, so they are deleted and the deletion is saved.
        If drExp("DETAIL_MODEL") = "派生" Then
            ' Deletes in reverse order over the selected-row array.
            For i As Integer = drs.Length - 1 To 0 Step -1
                drs(i).Delete()
            Next
            Call CSaveButton1_Click(Nothing, Nothing)
        Else
            ' Linked rows are not deleted. Their ID_FIELD is set to null directly in the database,
            ' in IN batches of at most 951 keys, as in btnAdd_Click.
            For Each dr As DataRow In drs
                ids = ids & "," & dr(drExp("KEY_ID").ToString).ToString()
                cnt = cnt + 1
                ic = ic + 1
                If ic = drs.Length OrElse cnt > 950 Then
                    ids = ids.Remove(0, 1)
                    UIProxy.ExeSql("update " & drExp("ID_TABLE").ToString & " set " & drExp("ID_FIELD").ToString & " = null where " & drExp("KEY_ID").ToString & " in (" & ids & ")")
                    cnt = 0
                    ids = ""
                End If
            Next
            For i As Integer = drs.Length - 1 To 0 Step -1
                drs(i).Delete()
            Next
            ' Accepting here removes the deleted rows from the grid without UpdateDataSet issuing
            ' deletes for rows that only had their link cleared.
            ds.Tables(drExp("ID_TABLE").ToString).AcceptChanges()
            Call CSaveButton1_Click(Nothing, Nothing)
        End If

    End Sub

    Private Sub CButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton3.Click
        grvData.SelectAll()
    End Sub

    Private Sub CButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton5.Click
        grvData.ClearSelection()
    End Sub
    Private Sub lkRefreshAmountOri_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lkRefreshAmountOri.LinkClicked
        ' Recalculates the grid's computed columns before totalling, so the sums reflect current
        ' values.
        grdData.DoCalcAllRows()
        refreshAmount()
    End Sub
    Public Sub refreshAmount()
        ' Each row lists a detail column, FIELD_CODE, that counts toward the claim total.
        Dim tab As DataTable = UIProxy.GetDataSet("GRID_EXPENSE_CHARGE", " and expense_id = " & expenseTypeID).Tables(0)

        Dim total As Double = 0
        For Each dr As DataRow In tab.Rows
            Dim field As String = dr("FIELD_CODE").ToString
            ' Sums each listed column over the detail table. An empty table makes Compute return
            ' DBNull, which Val turns into 0. For example, column sums of 100 and 20.5 give an
            ' ORI_AMOUNT of 120.5.
            total = total + Val(ds.Tables(1).Compute("SUM(" & field & ")", "1=1").ToString)
        Next
        ds.Tables(0).Rows(0)("ORI_AMOUNT") = total
        ' EXP_AMOUNT is the original amount plus the manual adjustment: with ORI_AMOUNT 120.5 and
        ' CHANGE_AMOUNT -10 it becomes 110.5.
        ds.Tables(0).Rows(0)("EXP_AMOUNT") = Val(ds.Tables(0).Rows(0)("ORI_AMOUNT").ToString) + Val(ds.Tables(0).Rows(0)("CHANGE_AMOUNT").ToString)
    End Sub
    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        SaveData()
    End Sub
    Private Sub SaveData()
        ' Totals are refreshed before every save, so stored amounts match the details.
        refreshAmount()
        If UIProxy.UpdateDataSet(ds) Then
            ds.AcceptChanges()
            AlertControl1.Show(Me, "", "保存成功")
        End If
        ' Runs even when the save fails, so the controls follow whatever status ds now holds.
        SetControlStatus()
    End Sub

    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click
        refreshAmount()
        ' The submission date comes from the application server's clock.
        ds.Tables(0).Rows(0)("APPLY_DATE") = UIProxy.GetAppServerDateTime
        ds.Tables(0).Rows(0)("EXP_STATUS") = "待审批"
        If UIProxy.UpdateDataSet(ds) Then
            ds.AcceptChanges()
            AlertControl1.Show(Me, "", "提交成功")
        End If
        SetControlStatus()
    End Sub

    Private Sub btnPay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPay.Click
        ' The payment dialog edits the same ds, filling fields such as PAY_DATE, BANK_NO and
        ' PAY_NO that PayBank then reads.
        Dim frmay As New frmExpPay
        frmay.ds = ds
        If frmay.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The status is set before PayBank, so the claim is saved as paid only once a trade
            ' record exists.
            ds.Tables(0).Rows(0)("EXP_STATUS") = "已支付"
            If ds.Tables(0).Rows(0)("TRADE_ID").ToString = "" Then
                PayBank()
            End If
            ' With no trade record stored, the claim stays approved and is not saved as paid.
            If ds.Tables(0).Rows(0)("TRADE_ID").ToString = "" Then
                ds.Tables(0).Rows(0)("EXP_STATUS") = "已审批"
            ElseIf UIProxy.UpdateDataSet(ds) Then
                ds.AcceptChanges()
                AlertControl1.Show(Me, "", "已支付")
            End If
        End If
        SetControlStatus()
    End Sub

    ''' <summary>
    ''' Creates an outgoing (ARAP -1) trade in ACC_TRADE for EXP_AMOUNT. The header's TRADE_ID is
    ''' set only when that trade saves, and btnPay_Click checks TRADE_ID to decide the outcome.
    ''' </summary>
    Private Sub PayBank()
        If ds.Tables(0).Rows(0)("TRADE_ID").ToString = "" Then
            Dim dr As DataRow = ds.Tables(0).Rows(0)
            Dim tab As DataSet = UIProxy.GetDataSet("ACC_TRADE", " and 1=0")
            Dim dtrade As DataRow = tab.Tables(0).NewRow
            dtrade("TRADE_ID") = UIProxy.GetPKID()
            Dim tradeid As String = dtrade("TRADE_ID").ToString
            dtrade("ARAP") = -1
            dtrade("AMOUNT") = dr("EXP_AMOUNT")
            dtrade("TRADE_DATE") = dr("PAY_DATE")
            dtrade("CREATE_DATE") = UIProxy.GetAppServerDateTime
            dtrade("CREATE_BY") = TMS.Model.UserInfo.userName
            dtrade("BANK_NO") = dr("BANK_NO")
            dtrade("PAY_FOR") = dr("EXP_FOR")
            dtrade("TRADE_NO") = dr("PAY_NO")
            ' The trade's INFO text joins the expense type name and the claim number, separated by
            ' a space.
            dtrade("INFO") = expenseTypeName & " " & dr("EXP_NO").ToString
            dtrade("TRADE_TYPE") = expenseTypeName
            dtrade("EXP_ID") = dr("EXP_ID")
            tab.Tables(0).Rows.Add(dtrade)
            If UIProxy.UpdateDataSet(tab) Then
                ds.Tables(0).Rows(0)("TRADE_ID") = tradeid
            End If
        End If
    End Sub

    Private Sub btnUnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnApply.Click
        refreshAmount()
        ' Withdrawing clears the submission date and returns the claim to "未提交".
        ds.Tables(0).Rows(0)("APPLY_DATE") = DBNull.Value
        ds.Tables(0).Rows(0)("EXP_STATUS") = "未提交"
        If UIProxy.UpdateDataSet(ds) Then
            ds.AcceptChanges()
            AlertControl1.Show(Me, "已撤回", "")
        End If
        SetControlStatus()
    End Sub

    Private Sub btnUnApprove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnApprove.Click
        refreshAmount()
        ' Returning a claim also stamps the approver and the date, which lets that same user act
        ' on it again under SetControlStatus.
        ds.Tables(0).Rows(0)("APPROVE_BY") = TMS.Model.UserInfo.userName
        ds.Tables(0).Rows(0)("APPROVE_DATE") = UIProxy.GetAppServerDateTime
        ds.Tables(0).Rows(0)("EXP_STATUS") = "已退回"
        If UIProxy.UpdateDataSet(ds) Then
            ds.AcceptChanges()
            AlertControl1.Show(Me, "", "已退回")
        End If
        SetControlStatus()
    End Sub

    Private Sub btnApprove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApprove.Click
        refreshAmount()
        ds.Tables(0).Rows(0)("APPROVE_BY") = TMS.Model.UserInfo.userName
        ds.Tables(0).Rows(0)("APPROVE_DATE") = UIProxy.GetAppServerDateTime
        ds.Tables(0).Rows(0)("EXP_STATUS") = "已审批"
        If UIProxy.UpdateDataSet(ds) Then
            ds.AcceptChanges()
            AlertControl1.Show(Me, "", "已审批")
        End If
        SetControlStatus()
    End Sub

    Private Sub btnUnpay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnpay.Click
        If MessageBox.Show("确定要取消付款吗？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            Dim tradeid As String
            ' Payment fields are cleared and the status goes back to "已审批" before the linked trade
            ' is removed.
            ds.Tables(0).Rows(0)("PAY_BY") = DBNull.Value
            ds.Tables(0).Rows(0)("PAY_DATE") = DBNull.Value
            ds.Tables(0).Rows(0)("PAY_NO") = DBNull.Value
            ds.Tables(0).Rows(0)("BANK_NO") = DBNull.Value
            ds.Tables(0).Rows(0)("EXP_STATUS") = "已审批"
            If ds.Tables(0).Rows(0)("TRADE_ID").ToString.Trim <> "" Then
                tradeid = ds.Tables(0).Rows(0)("TRADE_ID").ToString.Trim
                ' The trade row is deleted directly in the database and TRADE_ID is cleared, so a
                ' later payment creates a fresh trade.
                UIProxy.ExeSql("DELETE ACC_TRADE WHERE TRADE_ID = " & tradeid)
                ds.Tables(0).Rows(0)("TRADE_ID") = DBNull.Value
            End If

            If UIProxy.UpdateDataSet(ds) Then
                ds.AcceptChanges()
                AlertControl1.Show(Me, "", "已取消付款")

            End If

        End If
        SetControlStatus()
    End Sub

    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click
        If MessageBox.Show("确定删除这张报销单吗？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

            ' Deletes the header directly in the database, without checking ds for unsaved
            ' changes.
            UIProxy.ExeSql("DELETE IFM_EXPENSE WHERE EXP_ID = '" & expID & "'")
            If drExp("DETAIL_MODEL") = "派生" Then
                ' Derived detail rows belong to the claim and are deleted along with it.
                UIProxy.ExeSql("delete " & drExp("ID_TABLE").ToString & "  where " & drExp("ID_FIELD").ToString & "='" & expID & "'")
                Me.Close()
            Else
                ' Linked detail rows are kept and only detached, by nulling their ID_FIELD.
                UIProxy.ExeSql("update " & drExp("ID_TABLE").ToString & " set " & drExp("ID_FIELD").ToString & " = null where " & drExp("ID_FIELD").ToString & "='" & expID & "'")
                Me.Close()
            End If
        End If
    End Sub

    Private Sub CPrintButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CPrintButton1.Click
        Dim frm As New frmReportSelect
        ' The report source name is the fixed prefix plus the expense type name, and the claim is
        ' passed by expID.
        frm.SourceName = "自定义报销-" & expenseTypeName
        frm.rowID = expID
        frm.ShowDialog()
    End Sub

End Class
