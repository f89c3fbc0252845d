Imports QUANEREL.Common
Imports TMS.GUI.LogixConnector
Imports TMS.Model

''' <summary>
''' Edits one expense claim held in a single DataSet, ds, where table ACC_EXPENSE holds the one
''' header row and ACC_CHARGE holds the per-trip charges. Load either reads an existing claim by
''' ExpenseID or builds and saves a new header row, then binds the fields and grids. Adding a charge
''' saves ds, opens a charge dialog for a chosen trip and reloads ds from the server. Save and
''' approve write ds back and call RefreshAmount, which recomputes the header total. canEdit, read
''' in Load, gates the grid and buttons, and the approval flag locks the driver box.
''' </summary>
Public Class frmExpenseCar
    Public ExpenseID As String = ""
    Dim ds As DataSet
    Public sql As String = ""
    Public canEdit As Boolean = True
    ''' <summary>
    ''' Fetched once when the form is constructed, with an always-true filter; it only supplies the
    ''' names for the driver dropdown.
    ''' </summary>
    Dim dtDriver As DataTable = UIProxy.GetDataSet("S_DRIVER", " AND 1=1 ").Tables(0)

    Private Sub frmExpense_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not TMS.Model.UserInfo.HasPrivilege("022501") Then
            btnApprove.Enabled = False
        End If

        edtDriver.Properties.Items.Clear()
        For Each row As DataRow In dtDriver.Rows
            edtDriver.Properties.Items.Add(row("DRIVER_NAME").ToString())
        Next
        ' An empty ExpenseID with no ds means a new claim; querying with "0" gives ds the table
        ' layout needed for NewRow.
        If ExpenseID = "" Then
            If ds Is Nothing Then
                ExpenseID = "0"
                ds = UIProxy.ExecuteQuery("Expense", "GetExpense", ExpenseID)
                Dim row As DataRow = ds.Tables(0).NewRow()
                row("EXPENSE_ID") = UIProxy.GetPKID()
                ExpenseID = row("EXPENSE_ID").ToString()
                row("CREATE_BY") = UserInfo.userName
                row("CREATE_DATE") = DateTime.Now
                ' A 12-digit minute stamp followed by a random 4-digit number (1000 to 9998, since
                ' the upper bound is exclusive) gives a 16-character number, so claims made in the
                ' same minute differ only in the random part.
                row("EXPENSE_NO") = DateTime.Now.ToString("yyyyMMddHHmm") & New Random().Next(1000, 9999).ToString()
                row("B_APPROVE") = 0
                row("B_EXPENSE") = 0
                row("JOB_TYPE") = "QUANEREL"
                ds.Tables(0).Rows.Add(row)
                ' The header is saved at once so later charges can refer to ExpenseID; changes are
                ' accepted only if the save succeeds.
                If UIProxy.UpdateDataSet(ds) Then
                    ds.AcceptChanges()
                End If
            End If
        Else
            ds = UIProxy.ExecuteQuery("Expense", "GetExpense", ExpenseID)
        End If
        BindFields(Me, ds)
        grdData.DataSource = ds.Tables("ACC_CHARGE")
        ' Called directly so the car grid shows the trips for the row focused after binding.
        grvData_FocusedRowChanged(Nothing, Nothing)
        grvData.OptionsBehavior.Editable = canEdit
        btnADD.Enabled = canEdit
        btnDel.Enabled = canEdit
        btnSave.Enabled = canEdit
        btnApprove.Enabled = canEdit AndAlso TMS.Model.UserInfo.HasPrivilege("022501")
        btnPrint.Enabled = canEdit
        SetEditable()

    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim r As New frmReportSelect()
        r.SourceName = "报销单"
        r.rowID = ExpenseID
        r.ShowDialog()

    End Sub

    Private Sub CAddButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnADD.Click
        Dim frm As New frmTransNo()
        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            ''限定派车单只能在报销单中出现一次        
            If CDbl(UIProxy.GetSingleValBySQL("select count(*) from acc_charge where expense_id<>'" & Replace(ExpenseID, "'", "''") & "' and trans_id ='" & Replace(frm.transID, "'", "''") & "' ")) > 0 Then
                MessageBox.Show("该派车单已在其他报销单中有过报销!")
                Return
            End If
            ' Pending edits are saved first because ds is replaced by a fresh query below, which
            ' would drop them.
            If Not UIProxy.UpdateDataSet(ds) Then
                Return
            End If
            ds.AcceptChanges()
            Dim form As New frmChargeAP()
            form.ExpenseID = ExpenseID
            form.transID = frm.transID
            form.transNo = frm.transNO
            form.ShowDialog()
            RefreshAmount()
            ' Reloading picks up the charges the dialog wrote, and the following RefreshAmount
            ' recomputes the total from those rows.
            ds = UIProxy.ExecuteQuery("Expense", "GetExpense", ExpenseID)
            BindFields(Me, ds)
            RefreshAmount()
            grdData.DataSource = ds.Tables("ACC_CHARGE")
        End If
    End Sub

    Private Sub CDeleteButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click
        Dim row As DataRow = CommonHelper.GetSelectDataRow(grdData)
        If row Is Nothing Then
            Return
        End If
        ' Only marks the row; it is removed on the server at the next save.
        row.Delete()
    End Sub

    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If UIProxy.UpdateDataSet(ds) Then
            RefreshAmount()
            ds.AcceptChanges()

            MessageBox.Show("保存成功")
        End If

    End Sub
    Private Sub RefreshAmount()

        ' With no charge rows, SUM yields DBNull, whose text is empty, so Val gives 0; charges of
        ' 120.5 and 30 give 150.5.
        Dim amount As Decimal = Val(ds.Tables("ACC_CHARGE").Compute("SUM(AP_AMOUNT)", "1=1").ToString())

        ds.Tables("ACC_EXPENSE").Rows(0)("AMOUNT") = amount
        ' The total is also written by direct SQL, and the header's changes are then accepted so
        ' UpdateDataSet does not send it again.
        UIProxy.ExeSql("UPDATE ACC_EXPENSE SET AMOUNT ='" & amount & "' WHERE EXPENSE_ID ='" & Replace(ExpenseID, "'", "''") & "'")
        ds.Tables("ACC_EXPENSE").AcceptChanges()
        ' A blank claimant is filled with the driver of the first charge's trip.
        If ds.Tables("ACC_EXPENSE").Rows(0)("EXPENSE_BY").ToString() = "" AndAlso ds.Tables("ACC_CHARGE").Rows.Count > 0 Then
            ds.Tables("ACC_EXPENSE").Rows(0)("EXPENSE_BY") = UIProxy.GetSingleValBySQL("select driver from ifm_job_trans where trans_id = '" & Replace(ds.Tables("ACC_CHARGE").Rows(0)("trans_id").ToString(), "'", "''") & "'")
        End If

    End Sub

    Private Sub SetEditable()
        ' The flag is compared as text, so only a value that reads "1" locks the driver.
        If ds.Tables("ACC_EXPENSE").Rows(0)("B_APPROVE").ToString() = "1" Then
            edtDriver.Properties.ReadOnly = True
        Else
            edtDriver.Properties.ReadOnly = False
        End If

    End Sub
    Private Sub btnApprove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApprove.Click
        ' Toggles approval: approving stamps the app-server time and current user, and unapproving
        ' clears both.
        If ds.Tables("ACC_EXPENSE").Rows(0)("B_APPROVE").ToString() = "1" Then
            ds.Tables("ACC_EXPENSE").Rows(0)("B_APPROVE") = 0
            ds.Tables("ACC_EXPENSE").Rows(0)("APPROVE_DATE") = DBNull.Value
            ds.Tables("ACC_EXPENSE").Rows(0)("APPROVE_BY") = DBNull.Value

        Else
            ds.Tables("ACC_EXPENSE").Rows(0)("B_APPROVE") = 1
            ds.Tables("ACC_EXPENSE").Rows(0)("APPROVE_DATE") = UIProxy.GetAppServerDateTime
            ds.Tables("ACC_EXPENSE").Rows(0)("APPROVE_BY") = UserInfo.userName
        End If
        ' Totals and the driver lock are refreshed only after a successful save.
        If UIProxy.UpdateDataSet(ds) = True Then
            RefreshAmount()
            ds.AcceptChanges()
            SetEditable()

        End If
    End Sub

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        System.Diagnostics.Process.Start("http://www.cmbchina.com/Personal/Allinonecard/")
    End Sub
    ''' <summary>
    ''' Holds the trip last shown in the car grid, so moving focus within the same trip skips the
    ''' query.
    ''' </summary>
    Public selID As String = ""
    Private Sub grvData_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles grvData.FocusedRowChanged
        Dim row As DataRow = CommonHelper.GetSelectDataRow(grdData)
        If row Is Nothing Then
            Return
        End If
        Dim transID As String = row("TRANS_ID").ToString()
        If transID <> selID Then
            selID = transID
            Dim dt As DataTable = UIProxy.GetDataSet("IFM_PRE_LIST", " AND TRANS_ID ='" & Replace(transID, "'", "''") & "'").Tables(0)


            grdCar.DataSource = dt
        End If

    End Sub
End Class
