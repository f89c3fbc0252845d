' Shows a customer reconciliation DataSet in a grid, colours mismatched cells red, and filters the
' rows by reconciliation status. It also pushes statement invoice amounts or waybill numbers back
' to the system and starts settlement invoice creation. The caller must assign ds before the form
' loads, because Load sums ds.Tables(0) at once. The invoice path runs getTaxRows to collect the
' normal rows, then checkCustomerOne to validate them, then passes the surviving rows to
' frmTaxEdit. The server update buttons replace ds completely and then rebind the grid and
' recompute the total.
Imports DevExpress.XtraGrid.Views.Grid
Imports TMS.GUI.Control
Imports TMS.GUI.LogixConnector
Imports TMS.Base
Imports TMS.Model
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports DevExpress.XtraEditors
Imports System.Windows.Forms

Public Class frmDz
    ''' <summary>
    ''' Set by the caller and swapped for the DataSet returned by UIProxy.ExecuteDS, so no code
    ''' should keep references to its old tables.
    ''' </summary>
    Public ds As DataSet
    ''' <summary>
    ''' Holds the table's DefaultView, so each RowFilter set here also changes that shared default
    ''' view.
    ''' </summary>
    Dim dv As DataView
    ''' <summary>
    ''' Negative RowHandle values are skipped, since GetDataRow has no data row for them. A
    ''' difference cell turns red only when Val of its text is non-zero, so "", null and "0.00" stay
    ''' uncoloured, while "-5" turns red.
    ''' </summary>
    Private Sub GridView1_RowCellStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles gv.RowCellStyle
        If e.RowHandle >= 0 AndAlso e.Column.FieldName = "核对异常备注" Then
            If gv.GetDataRow(e.RowHandle)("核对异常备注").ToString <> "" Then
                e.Appearance.BackColor = Color.Red
            End If
        ElseIf e.RowHandle >= 0 AndAlso e.Column.FieldName = "差额开票金额" Then
            If Val(gv.GetDataRow(e.RowHandle)("差额开票金额").ToString) <> 0 Then
                e.Appearance.BackColor = Color.Red
            End If
        ElseIf e.RowHandle >= 0 AndAlso e.Column.FieldName = "差额不含税价" Then
            If Val(gv.GetDataRow(e.RowHandle)("差额不含税价").ToString) <> 0 Then
                e.Appearance.BackColor = Color.Red
            End If
        ElseIf e.RowHandle >= 0 AndAlso e.Column.FieldName = "差额含税价" Then
            If Val(gv.GetDataRow(e.RowHandle)("差额含税价").ToString) <> 0 Then
                e.Appearance.BackColor = Color.Red
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns "" when the rows can be invoiced together, or else the first failure message. dt
    ''' needs at least one row because Rows(0) is read; CButton3_Click checks this first. The three
    ''' checks run in this order: one customer, no empty UNIT_RATE, no CAR_ID already carrying a
    ''' tax_id.
    ''' </summary>
    Private Function checkCustomerOne(dt As DataTable) As String
        Dim rowone As DataRow = dt.Rows(0)
        Dim row As DataRow
        For Each row In dt.Rows
            If row("CUSTOMER").ToString <> rowone("CUSTOMER").ToString Then
                Return "客户名称不相同（" & row("CUSTOMER").ToString & " 和 " & rowone("CUSTOMER").ToString & "），不能同时生成结算发票。"
            End If
        Next
        For Each row In dt.Rows
            If row("UNIT_RATE").ToString = "" Then
                Return "发现有开票金额为空，不能生成结算发票。"
            End If
        Next
        Dim count, count2 As Integer
        count = 0  '用于判断计数够1000时，将值清零
        count2 = 0 '用于计算总数，判断，如达到最后一笔时退出
        Dim len As String
        len = ""

        ' Sends CAR_IDs in batches to keep each IN list short. count resets after 991 ids, and
        ' count2 flushes the final partial batch, so 2000 rows give batches of 991, 991 and 18.
        For Each row In dt.Rows
            count += 1
            count2 += 1
            len = len & "," & ToSqlLiteral(row("CAR_ID").ToString)
            If count > 990 OrElse count2 = dt.Rows.Count Then   '因为in（）参数限制999，所以当累加达到1000时，先判断
                count = 0 '清零
                ' Drops the leading comma that each append puts in front of a value.
                len = len.Remove(0, 1)
                ' The first batch that finds an already invoiced CAR_ID stops the loop, so later
                ' batches are never queried.
                Dim num2 As Double = Val(UIProxy.GetSingleValBySQL("SELECT COUNT(*) FROM IFM_PRE_LIST WHERE CAR_ID IN (" & len & ") and tax_id is not null "))
                If num2 > 0 Then
                    Return "存在已结算的车架号，不能再次生成结算发票。"
                End If
                len = ""  '循环加入速度很快，到1000这个数时，len值不重置空，会循环叠加直到最后一行的d
            End If
        Next
        Return ""
    End Function
    ''' <summary>
    ''' Quotes a value for SQL by doubling embedded apostrophes, so O'B becomes 'O''B'.
    ''' </summary>
    Private Shared Function ToSqlLiteral(value As String) As String
        Return "'" & value.Replace("'", "''") & "'"
    End Function
    Private Sub frmDz_Load(sender As Object, e As EventArgs) Handles Me.Load
        RefreshAmount()
    End Sub
    Private Sub RefreshAmount()
        ' The "1=1" filter sums every row, whatever the grid's current filter. An empty table
        ' gives DBNull, so the label shows no number.
        lblAmount.Text = "总开票金额：" & ds.Tables(0).Compute("SUM(系统开票金额)", "1=1").ToString
    End Sub
    Private Sub CButton1_Click(sender As Object, e As EventArgs) Handles CButton1.Click
        grdData.ExportToExcel()
        AlertControl1.Show(Me, "", "已导出")
    End Sub

    Private Sub CheckEdit2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit2.CheckedChanged
        ' The VisibleIndex values put each group of three columns in a fixed order when shown;
        ' hiding only clears Visible.
        col不含税价1.Visible = CheckEdit2.Checked
        col不含税价2.Visible = CheckEdit2.Checked
        col不含税价3.Visible = CheckEdit2.Checked
        If CheckEdit2.Checked Then
            col不含税价1.VisibleIndex = 30
            col不含税价2.VisibleIndex = 31
            col不含税价3.VisibleIndex = 32
        End If
    End Sub
    Private Sub CheckEdit3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit3.CheckedChanged
        col含税价1.Visible = CheckEdit3.Checked
        col含税价2.Visible = CheckEdit3.Checked
        col含税价3.Visible = CheckEdit3.Checked
        If CheckEdit3.Checked Then
            col含税价1.VisibleIndex = 40
            col含税价2.VisibleIndex = 41
            col含税价3.VisibleIndex = 42
        End If
    End Sub
    Private Sub chkKaipiao_CheckedChanged(sender As Object, e As EventArgs) Handles chkKaipiao.CheckedChanged
        col开票金额1.Visible = chkKaipiao.Checked
        col开票金额2.Visible = chkKaipiao.Checked
        col开票金额3.Visible = chkKaipiao.Checked
        If chkKaipiao.Checked Then
            col开票金额1.VisibleIndex = 10
            col开票金额2.VisibleIndex = 11
            col开票金额3.VisibleIndex = 12
        End If
    End Sub

    Private Sub CButton2_Click(sender As Object, e As EventArgs) Handles CButton2.Click
        If MessageBox.Show("是否把对账单的开票金额覆盖至系统开票金额（仅针对车架号匹配上的数据）？", "提示", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            ' The whole DataSet goes to the server and comes back updated. The explicit ShowDtView
            ' afterwards rebinds the grid to the new ds, even when chkAll was already checked and
            ' no CheckedChanged fires.
            ds = UIProxy.ExecuteDS("Charge", "CustomerDzFugai", ds)
            chkAll.Checked = True
            ShowDtView()
            AlertControl1.Show(Me, "", "已更新系统开票金额")
            RefreshAmount()
        End If
    End Sub
    Private Function getTaxRows() As DataTable
        Dim dv As New DataView(ds.Tables(0))
        ' Must match the "normal" filter in ShowDtView, so only the rows the user sees as normal
        ' get invoiced.
        dv.RowFilter = "核对异常备注 ='' and (差额开票金额='0' or 差额开票金额  is null)  and (差额不含税价='0' or 差额不含税价  is null)  and (差额含税价='0' or 差额含税价 is null) "
        Dim dt As DataTable = dv.ToTable
        Dim dtresult As DataTable
        Dim count, count2 As Integer
        count = 0 '用于判断计数够1000时，将值清零
        count2 = 0 '用于计算总数，判断，如达到最后一笔时退出
        Dim len As String = ""
        For Each row As DataRow In dt.Rows
            count += 1
            count2 += 1
            len = len & "," & ToSqlLiteral(row("CAR_ID").ToString)
            If count > 990 OrElse count2 = dt.Rows.Count Then   '因为in（）参数限制999，所以当累加达到1000时，先判断
                len = len.Remove(0, 1)
                ' The second argument is a WHERE fragment that starts with " and". The rows
                ' returned are IFM_PRE_LIST records, not grid rows.
                Dim rowstemp As DataTable = UIProxy.GetDataSet("IFM_PRE_LIST", " and CAR_ID IN (" + len + ")").Tables(0)
                ' dtresult stays Nothing when no row passes the filter, and the caller treats that
                ' as nothing to invoice.
                If dtresult Is Nothing Then
                    dtresult = rowstemp
                Else
                    dtresult.Merge(rowstemp)
                End If
                len = ""  '循环加入速度很快，到1000这个数时，len值不重置空，会循环叠加直到最后一行的d
                count = 0 '清零
                Continue For
            End If
        Next
        Return dtresult
    End Function
    Private Sub CButton3_Click(sender As Object, e As EventArgs) Handles CButton3.Click
        If MessageBox.Show("即将根据开票金额生成结算单（仅针对本次正常对账的商品车数据），是否继续？", "提示", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            Dim dtTax As DataTable = getTaxRows()
            ' This guard runs before checkCustomerOne, which reads Rows(0).
            If dtTax Is Nothing OrElse dtTax.Rows.Count = 0 Then
                AlertControl1.Show(Me, "", "没有可生成结算发票的数据。")
                Exit Sub
            End If
            Dim pre As String = checkCustomerOne(dtTax)
            If pre <> "" Then
                AlertControl1.Show(Me, "", pre)
                Exit Sub
            End If
            Dim f As New frmTaxEdit
            ' Select with no arguments hands every fetched row to the editor.
            f.rows = dtTax.Select
            f.ShowDialog()
            f.Dispose()
        End If
    End Sub
    Private Sub chkAll_CheckedChanged(sender As Object, e As EventArgs) Handles chkAll.CheckedChanged
        ShowDtView()
    End Sub

    Private Sub chkZhengchang_CheckedChanged(sender As Object, e As EventArgs) Handles chkZhengchang.CheckedChanged
        ShowDtView()
    End Sub

    Private Sub chkError_CheckedChanged(sender As Object, e As EventArgs) Handles chkError.CheckedChanged
        ShowDtView()
    End Sub
    ''' <summary>
    ''' The check boxes take precedence in the order chkAll, chkZhengchang, chkError. If none is
    ''' checked, the grid keeps its previous binding.
    ''' </summary>
    Private Sub ShowDtView()
        If chkAll.Checked Then
            dv = ds.Tables(0).DefaultView
            dv.RowFilter = "1=1"
            grdData.DataSource = dv
        ElseIf chkZhengchang.Checked Then
            '只显示对账正常
            dv = ds.Tables(0).DefaultView
            dv.RowFilter = "核对异常备注 ='' and (差额开票金额='0' or 差额开票金额  is null)  and (差额不含税价='0' or 差额不含税价  is null)  and (差额含税价='0' or 差额含税价 is null) "
            grdData.DataSource = dv
        ElseIf chkError.Checked Then
            '只显示对账异常
            dv = ds.Tables(0).DefaultView
            ' String comparisons with null yield no match, so a row with null differences appears
            ' here only through a non-empty note.
            dv.RowFilter = "核对异常备注<>'' or (差额开票金额<>'0' and 差额开票金额<>'')  or (差额不含税价<>'0' and 差额不含税价<>'') or (差额含税价<>'0' and 差额含税价<>'')"
            grdData.DataSource = dv
        End If
    End Sub

    Private Sub CCloseButton1_Click(sender As Object, e As EventArgs) Handles CCloseButton1.Click
        Me.Close()
    End Sub

    Private Sub CButton4_Click(sender As Object, e As EventArgs) Handles CButton4.Click
        If MessageBox.Show("是否把对账单的运单号覆盖至系统客户运单号（仅针对车架号匹配上的数据）？", "提示", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            ' Works the same way as the amount overwrite, but copies statement waybill numbers
            ' into the system's customer waybill field.
            ds = UIProxy.ExecuteDS("Charge", "CustomerDzYundan", ds)
            chkAll.Checked = True
            ShowDtView()
            AlertControl1.Show(Me, "", "已更新系统客户运单号")
            RefreshAmount()
            ShowDtView()
        End If
    End Sub

End Class
