' Searches short-haul order rows (table ACC_SHORT_ORDER) using the search-panel filter plus a
' data-role clause, and binds them to grdTrans. From there the user can edit and save rows, import
' extra values from Excel, fill rates in batch from ACC_SHORT_PRICE, and open upstream or
' downstream invoice forms. Every action shares the field ds: RefreshData replaces it, and saves
' go through UIProxy.UpdateDataSet and then AcceptChanges. The invoice buttons refuse to run while
' ds has pending changes. They ask frmSelectOrAll whether to use all rows or the grid selection,
' then run a check that returns "" to go ahead or a message to show, and only then open frmTaxEdit
' or frmApEdit.
Imports TMS.Model
Imports TMS.Base
Imports TMS.GUI
Imports TMS.DBUtility
Imports TMS.Interface
Imports TMS.CriteriaHelper
Imports TMS.GUI.Control
Imports TMS.GUI.LogixConnector
Imports QUANEREL.Common
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository

Public Class ucCarList2
    ''' <summary>
    ''' Dataset from the last search, Nothing until RefreshData has run. The Excel import and the
    ''' batch rate fill return at once while it is Nothing.
    ''' </summary>
    Private ds As DataSet
    Private lastDate As Date

    Public Sub New()
        InitializeComponent()
        ' The search panel is set up on Load, after InitializeComponent has created
        ' FlowLayoutPanel1 and grdTrans, which InitSearchPanel uses.
        AddHandler Me.Load, AddressOf ucCarManager_Load
    End Sub

    Private Sub ucCarManager_Load(ByVal sender As Object, ByVal e As EventArgs)
        ' Builds the search fields for the grid's BizType inside FlowLayoutPanel1; GetSlimit later
        ' reads the filter back from the same panel.
        CommonHelper.InitSearchPanel(grdTrans.BizType, FlowLayoutPanel1)
        CommonHelper.InitComboBoxEdit(Me)
    End Sub

    Private Sub RefreshData()
        Dim str As String = GetSlimit()
        ' The empty check applies to the combined string, panel filter plus data-role clause, so
        ' the query runs only when at least one part produced text.
        If str = "" Then
            ShowAlertMsg("请至少选择一项查询条件")
            Exit Sub
        End If
        ' The result is loaded under the table name ACC_SHORT_ORDER, which the import and
        ' checkCustomerOneDs look up by name. Other code uses Tables(0). The old dataset is
        ' replaced, together with any edits it held.
        ds = CommonHelper.getGridData(grdTrans.SQL, str, "ACC_SHORT_ORDER")
        grdTrans.DataSource = ds.Tables(0)
    End Sub
    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '保存
        If UIProxy.UpdateDataSet(ds) = True Then
            ' AcceptChanges after a successful update marks every row unchanged, so the
            ' ds.HasChanges guard in the invoice handlers lets them run.
            ds.AcceptChanges()
            ShowNormalMsg("保存成功")
        Else
            ShowAlertMsg("保存失败，请刷新后重试")
        End If
    End Sub
    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted DataTable.Select literal; for
    ''' example A'B becomes A''B. A DBNull value gives "".
    ''' </summary>
    Private Shared Function FilterText(ByVal value As Object) As String
        Return value.ToString().Replace("'", "''")
    End Function

    ''' <summary>
    ''' Formats the value as a culture-invariant decimal so the IDs joined into the SQL IN list use
    ''' '.' and no group separators. A DBNull or non-numeric value throws.
    ''' </summary>
    Private Shared Function SqlNumber(ByVal value As Object) As String
        Return Convert.ToDecimal(value, Globalization.CultureInfo.InvariantCulture).ToString(Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Function GetSlimit() As String
        ' Concatenates the panel filter and the data-role clause for IFM_PRE_LIST; RefreshData
        ' treats an empty result as no criteria.
        Return CommonHelper.getSearchPnlSlimit(Me.FlowLayoutPanel1) + QUANEREL.Common.CommonHelper.GetDataRole("IFM_PRE_LIST")
    End Function

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        RefreshData()
    End Sub

    Private Sub CResetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CResetButton1.Click
        CommonHelper.resetSearchPnl(Me.FlowLayoutPanel1)
    End Sub

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        '补充信息导入
        If ds Is Nothing Then Return
        ' A Nothing result from GetExcelDataTable ends the import without a message.
        Dim dt As DataTable = CommonHelper.GetExcelDataTable("1=1")
        If dt Is Nothing Then Return
        ' Excel rows are matched to grid rows only through the 车架号 column, compared with each
        ' row's VIN field.
        If Not dt.Columns.Contains("车架号") Then
            ShowAlertMsg("没有找到[车架号]列(系统根据此列匹配信息)")
            Return
        End If
        Dim i As Integer = 0

        For Each dr As DataRow In ds.Tables("ACC_SHORT_ORDER").Rows
            ' Deleted rows are skipped because reading their current field values would throw;
            ' rows with a blank VIN are skipped as well.
            If dr.RowState <> DataRowState.Deleted Then
                If dr("VIN").ToString = "" Then Continue For
                ' Only the first Excel row with a matching VIN is used, so later duplicates in the
                ' sheet are ignored.
                Dim slctdr() As DataRow = dt.Select("车架号='" + FilterText(dr("VIN")) + "' ")
                If slctdr.Length = 0 Then
                    Continue For
                End If
                ' Excel column headers are matched to grid column captions, and the value is
                ' written to that column's FieldName. Only editable columns are filled, and blank
                ' cells never clear an existing value.
                For Each col As GridColumn In Me.grvTrans.Columns
                    If dt.Columns.Contains(col.Caption) Then
                        ' The empty Catch skips any cell whose value cannot be stored, such as
                        ' text going into a numeric column; such cells are not counted.
                        Try
                            If slctdr(0)(col.Caption).ToString <> "" Then
                                If col.OptionsColumn.AllowEdit = True Then
                                    dr(col.FieldName) = slctdr(0)(col.Caption)
                                    ' Counts field assignments, not rows. For example, 3 matched
                                    ' rows with 2 filled columns each gives 6, even when a new
                                    ' value equals the old one.
                                    i = i + 1
                                End If
                            End If
                        Catch ex As Exception
                        End Try
                    End If
                Next
            End If
        Next

        ' If the user answers No, the imported values stay in ds unsaved, and the invoice buttons
        ' are blocked until the user saves or searches again.
        If MessageBox.Show("本次导入更新了 " + i.ToString() + " 个数据字段，是否保存？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            ' The log is written before UpdateDataSet and AcceptChanges, so the dataset it
            ' receives still carries the pending changes.
            LogHelper.SaveChargeLog(ds, "车辆收入表-短驳-补充信息导入")
            If UIProxy.UpdateDataSet(ds) Then
                ds.AcceptChanges()
                ShowNormalMsg("已保存")
            Else
                ShowAlertMsg("保存失败，请检查网络和字段长度情况，并重试")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Click handler bound to CSaveButton1. On success, AcceptChanges clears the row states, which
    ''' the invoice handlers check through ds.HasChanges.
    ''' </summary>
    Private Sub CSaveButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        If UIProxy.UpdateDataSet(ds) = True Then
            ds.AcceptChanges()
            ShowNormalMsg("已保存")
        Else
            ShowErrorMsg("保存失败，请检查字段长度和网络情况，并重试")
        End If
    End Sub

    Private Sub CButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton2.Click
        '批量计算运价
        If ds Is Nothing Then Exit Sub
        Dim frm = New frmSelectOrAll()
        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The whole ACC_SHORT_PRICE table is fetched once, and each order row is then matched
            ' against it in memory.
            Dim dt As DataTable = UIProxy.GetDataSet("ACC_SHORT_PRICE", " AND 1=1 ").Tables(0)

            If frm.b_all Then
                Dim wf As New DevExpress.Utils.WaitDialogForm("0/" + ds.Tables(0).Rows.Count.ToString(), "请稍后")
                Try
                    Dim i_acc As Integer = 0
                    For Each dr As DataRow In ds.Tables(0).Rows
                        ' A price row must equal the order on CUSTOMER, POL and DEL. The brand
                        ' clause accepts a price for the same brand or one with a null BRAND. When
                        ' the order's BRAND is blank, brand is not filtered at all.
                        Dim str_where As String = "CUSTOMER = '" + FilterText(dr("CUSTOMER")) + "'"
                        Dim str_lanch As String = " AND POL = '" + FilterText(dr("POL")) + "'"
                        Dim str_des As String = " AND DEL = '" + FilterText(dr("DEL")) + "'"
                        Dim str_brand As String = " AND (BRAND = '" + FilterText(dr("BRAND")) + "' OR BRAND is null )"
                        If dr("BRAND").ToString = "" Then
                            str_brand = ""
                        End If
                        ' An order with no matching price row keeps its current rates.
                        If dt.Select(str_where + str_lanch + str_des + str_brand).Length > 0 Then
                            ' A brand-specific price sorts before a blank-brand one.
                            Dim drow As DataRow = dt.Select(str_where + str_lanch + str_des + str_brand, If(str_brand = "", "", "BRAND DESC"))(0)
                            ' AR goes to UNIT_RATE, AP to UNIT_RATE_AP and SALARY to SALARY.
                            ' Nothing is saved here; the user must press save afterwards.
                            dr("UNIT_RATE") = drow("AR")
                            dr("UNIT_RATE_AP") = drow("AP")
                            dr("SALARY") = drow("SALARY")
                        End If
                        i_acc = i_acc + 1
                        wf.Caption = i_acc.ToString() + "/" + ds.Tables(0).Rows.Count.ToString()
                    Next
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                Finally
                    wf.Close()
                    wf.Dispose()
                End Try
            Else
                ' The progress total is always the full row count of ds. With 5 rows selected out
                ' of 100, the caption ends at 5/100.
                Dim wf As New DevExpress.Utils.WaitDialogForm("0/" + ds.Tables(0).Rows.Count.ToString(), "请稍后")
                Try
                    Dim i_acc As Integer = 0
                    Dim datarows As DataRow() = CommonHelper.GetMultiSelectedDataRow(Me.grdTrans)
                    ' Exit Sub inside the Try still runs the Finally block, so the wait dialog is
                    ' closed.
                    If datarows Is Nothing OrElse datarows.Length = 0 Then Exit Sub
                    For Each dr As DataRow In datarows
                        Dim str_where As String = "CUSTOMER = '" + FilterText(dr("CUSTOMER")) + "'"
                        Dim str_lanch As String = " AND POL = '" + FilterText(dr("POL")) + "'"
                        Dim str_des As String = " AND DEL = '" + FilterText(dr("DEL")) + "'"
                        Dim str_brand As String = " AND (BRAND = '" + FilterText(dr("BRAND")) + "' OR BRAND is null )"
                        If dr("BRAND").ToString = "" Then
                            str_brand = ""
                        End If
                        If dt.Select(str_where + str_lanch + str_des + str_brand).Length > 0 Then
                            Dim drow As DataRow = dt.Select(str_where + str_lanch + str_des + str_brand, If(str_brand = "", "", "BRAND DESC"))(0)
                            dr("UNIT_RATE") = drow("AR")
                            dr("UNIT_RATE_AP") = drow("AP")
                            dr("SALARY") = drow("SALARY")
                        End If
                        i_acc = i_acc + 1
                        wf.Caption = i_acc.ToString() + "/" + ds.Tables(0).Rows.Count.ToString()
                    Next
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                Finally
                    wf.Close()
                    wf.Dispose()
                End Try
            End If
        End If
    End Sub

    Private Sub CButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton3.Click
        ' Invoices are built from saved data only; any pending edit, import or rate fill must be
        ' saved or discarded by searching again.
        If Not ds Is Nothing AndAlso ds.HasChanges Then
            ShowAlertMsg("数据有改变，请先保存，或者重新检索一下")
            Exit Sub
        End If
        Dim frm = New frmSelectOrAll()
        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then

            If frm.b_all Then
                If Not ds Is Nothing Then
                    If ds.Tables(0).Rows.Count = 0 Then
                        Exit Sub
                    End If
                End If
                If Not ds Is Nothing AndAlso ds.Tables(0).Rows.Count > 0 Then
                    ' Checks the rows of the ACC_SHORT_ORDER table, which in this branch are all
                    ' the rows RefreshData loaded.
                    Dim str As String = Me.checkCustomerOneDs(ds)
                    If Not str = "" Then
                        ShowAlertMsg(str)
                        Exit Sub
                    End If

                    If MessageBox.Show("将当前界面所有小车生成上游结算发票，是否继续？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                        Dim frmTax = New frmTaxEdit
                        ' The all-rows path passes the whole dataset through dsRow, while the
                        ' selection path below passes the chosen rows through rows.
                        frmTax.b_db = True

                        frmTax.dsRow = ds
                        frmTax.ShowDialog()
                    End If
                End If
            Else
                Dim datarows As DataRow() = CommonHelper.GetMultiSelectedDataRow(Me.grdTrans)
                If Not datarows Is Nothing Then
                    If datarows.Length = 0 Then Exit Sub
                    If Not ds Is Nothing AndAlso ds.Tables(0).Rows.Count > 0 Then

                        ' All three checks in checkCustomerOne must pass before the confirmation
                        ' prompt appears.
                        Dim str As String = checkCustomerOne(datarows)
                        If Not str = "" Then
                            ShowAlertMsg(str)
                            Exit Sub
                        End If

                        If MessageBox.Show("将当前已选中的所有小车生成上游结算发票，是否继续？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                            Dim frmTax = New frmTaxEdit
                            frmTax.b_db = True

                            frmTax.rows = datarows
                            frmTax.ShowDialog()
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs three checks in order and returns the first failure message, or "" when all pass: every
    ''' row has the same CUSTOMER as the first, no UNIT_RATE is blank (0 is allowed), and no CAR_ID
    ''' already has a tax_id in the database. rows must hold at least one row.
    ''' </summary>
    Private Function checkCustomerOne(ByVal rows() As DataRow) As String
        Dim firstRow As DataRow = rows(0)

        For Each dr As DataRow In rows
            If dr("CUSTOMER").ToString <> firstRow("CUSTOMER").ToString Then
                Return "客户名称不相同（" + dr("CUSTOMER").ToString + " 和 " + firstRow("CUSTOMER").ToString + "），不能同时生成结算发票。"
            End If
        Next

        For Each drRow As DataRow In rows
            If drRow("UNIT_RATE").ToString = "" Then
                Return "发现有开票金额为空，不能生成结算发票（系统检测可以为0，但不能空着）。"
            End If
        Next
        Dim i_m As Integer = 0
        Dim i As Integer = 0
        Dim str As String = ""
        For Each drRow As DataRow In rows
            i_m = i_m + 1
            i = i + 1
            str = str + "," + SqlNumber(drRow("CAR_ID"))
            ' Batches are sent once i_m passes 990, so each holds at most 991 IDs, and the last
            ' batch is sent on the final row. For 2000 rows the queries cover 991, 991 and 18 IDs.
            If i_m > 990 OrElse i = rows.Length Then
                i_m = 0
                ' Drops the leading comma added before the first ID of the batch.
                str = str.Remove(0, 1)
                ' Val turns the returned count into a number. Any row already carrying a tax_id
                ' rejects the whole set.
                Dim dblCount As Double = Val(TMS.GUI.LogixConnector.UIProxy.GetSingleValBySQL("SELECT COUNT(*) FROM ACC_SHORT_ORDER WHERE CAR_ID IN (" + str + ") and tax_id is not null "))
                If dblCount > 0 Then
                    Return "存在已结算的车架号，不能再次生成结算发票。"
                End If

                ' Clears the list so the next batch starts empty.
                str = ""
            End If
        Next
        Return ""
    End Function

    Private Function checkCustomerOneDs(ByVal ds As DataSet) As String
        ' Same three checks as checkCustomerOne, applied to every row of the ACC_SHORT_ORDER
        ' table. The caller has refused pending changes, so no row here is in the Deleted state.
        ' The table needs at least one row, which the caller has checked.
        Dim firstRow As DataRow = ds.Tables("ACC_SHORT_ORDER").Rows(0)

        For Each dr As DataRow In ds.Tables("ACC_SHORT_ORDER").Rows
            If dr("CUSTOMER").ToString <> firstRow("CUSTOMER").ToString Then
                Return "客户名称不相同（" + dr("CUSTOMER").ToString + " 和 " + firstRow("CUSTOMER").ToString + "），不能同时生成结算发票。"
            End If
        Next

        For Each drRow As DataRow In ds.Tables("ACC_SHORT_ORDER").Rows
            If drRow("UNIT_RATE").ToString = "" Then
                Return "发现有开票金额为空，不能生成结算发票（系统检测可以为0，但不能空着）。"
            End If
        Next
        Dim i_m As Integer = 0
        Dim i As Integer = 0
        Dim str As String = ""
        For Each drRow As DataRow In ds.Tables("ACC_SHORT_ORDER").Rows
            i_m = i_m + 1
            i = i + 1
            str = str + "," + SqlNumber(drRow("CAR_ID"))
            If i_m > 990 OrElse i = ds.Tables("ACC_SHORT_ORDER").Rows.Count Then
                i_m = 0
                str = str.Remove(0, 1)
                Dim dblCount As Double = Val(TMS.GUI.LogixConnector.UIProxy.GetSingleValBySQL("SELECT COUNT(*) FROM ACC_SHORT_ORDER WHERE CAR_ID IN (" + str + ") and tax_id is not null "))
                If dblCount > 0 Then
                    Return "存在已结算的车架号，不能再次生成结算发票。"
                End If

                str = ""
            End If
        Next
        Return ""
    End Function

    Private Sub CButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton4.Click
        '生成下游结算发票
        If Not ds Is Nothing AndAlso ds.HasChanges Then
            ShowAlertMsg("数据有改变，请先保存，或者重新检索一下")
            Exit Sub
        End If
        Dim frm = New frmSelectOrAll()
        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then

            If frm.b_all Then
                If Not ds Is Nothing AndAlso ds.Tables(0).Rows.Count > 0 Then

                    ' Checks carrier, UNIT_RATE_AP and AP_id instead of customer, UNIT_RATE and
                    ' tax_id.
                    Dim str As String = checkSupplyDs(ds)
                    If Not str = "" Then

                        ShowAlertMsg(str)
                        Exit Sub
                    End If

                    If MessageBox.Show("将当前界面所有小车生成下游结算发票，是否继续？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                        Dim frmAP = New frmApEdit
                        ' The all-rows path passes the whole dataset through dsRow; the selection
                        ' path below passes the chosen rows through rows.
                        frmAP.b_db = True
                        frmAP.dsRow = ds

                        frmAP.ShowDialog()
                    End If
                End If
            Else
                Dim datarows As DataRow() = CommonHelper.GetMultiSelectedDataRow(Me.grdTrans)
                If Not datarows Is Nothing Then
                    If datarows.Length = 0 Then Exit Sub
                    If Not ds Is Nothing AndAlso ds.Tables(0).Rows.Count > 0 Then

                        ' Selected rows must pass checkSupply before the confirmation prompt
                        ' appears.
                        Dim str As String = checkSupply(datarows)
                        If Not str = "" Then
                            ShowAlertMsg(str)
                            Exit Sub
                        End If

                        If MessageBox.Show("将当前已选中的所有小车生成下游结算发票，是否继续？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                            Dim frmAP = New frmApEdit
                            frmAP.b_db = True

                            frmAP.rows = datarows
                            frmAP.ShowDialog()
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns the first failure message, or "": every row has the same carrier value as the first,
    ''' no UNIT_RATE_AP is blank (0 is allowed), and no CAR_ID already has an AP_id in the database.
    ''' It reads Tables(0) rather than the table by name.
    ''' </summary>
    Private Function checkSupplyDs(ByVal ds As DataSet) As String
        Dim firstRow As DataRow = ds.Tables(0).Rows(0)
        Dim str_group As String = "GROUP_NAME"
        ' The carrier column is GROUP_NAME when present, otherwise PRE_GROUP_NAME. When neither
        ' exists, GROUP_NAME is kept and reading it throws.
        If firstRow.Table.Columns.Contains("GROUP_NAME") Then
        ElseIf firstRow.Table.Columns.Contains("PRE_GROUP_NAME") Then
            str_group = "PRE_GROUP_NAME"
        End If
        For Each dr As DataRow In ds.Tables(0).Rows
            If dr(str_group).ToString <> firstRow(str_group).ToString Then
                Return "承运人不相同（" + dr(str_group).ToString + " 和 " + firstRow(str_group).ToString + "），不能同时生成承运商结算发票。"
            End If
        Next

        For Each drRow As DataRow In ds.Tables(0).Rows
            If drRow("UNIT_RATE_AP").ToString = "" Then
                Return "发现有下游开票金额为空，不能生成承运商结算发票（系统检测可以为0，但不能空着）。"
            End If
        Next
        Dim i_m As Integer = 0
        Dim i As Integer = 0
        Dim str As String = ""
        For Each drRow As DataRow In ds.Tables(0).Rows
            i_m = i_m + 1
            i = i + 1
            str = str + "," + SqlNumber(drRow("CAR_ID"))
            ' Uses the same batching as checkCustomerOne: at most 991 IDs per query, with the last
            ' batch sent on the final row.
            If i_m > 990 OrElse i = ds.Tables(0).Rows.Count Then
                i_m = 0
                str = str.Remove(0, 1)
                ' Counts rows that already have an AP_id; any such row rejects the whole set.
                Dim dblCount As Double = Val(TMS.GUI.LogixConnector.UIProxy.GetSingleValBySQL("SELECT COUNT(*) FROM ACC_SHORT_ORDER WHERE CAR_ID IN (" + str + ") and AP_id is not null "))
                If dblCount > 0 Then
                    Return "发现清单中有已结算的车架号，不能再次生成承运商结算发票。"
                End If

                str = ""
            End If
        Next
        Return ""
    End Function
    ''' <summary>
    ''' Selection version of checkSupplyDs. It takes the carrier column from the table that the
    ''' first selected row belongs to and assumes at least one row is given.
    ''' </summary>
    Private Function checkSupply(ByVal rows() As DataRow) As String
        Dim firstRow As DataRow = rows(0)
        Dim str_group As String = "GROUP_NAME"
        If firstRow.Table.Columns.Contains("GROUP_NAME") Then
        ElseIf firstRow.Table.Columns.Contains("PRE_GROUP_NAME") Then
            str_group = "PRE_GROUP_NAME"
        End If
        For Each dr As DataRow In rows
            If dr(str_group).ToString <> firstRow(str_group).ToString Then
                Return "承运人不相同（" + dr(str_group).ToString + " 和 " + firstRow(str_group).ToString + "），不能同时生成承运商结算发票。"
            End If
        Next

        For Each drRow As DataRow In rows
            If drRow("UNIT_RATE_AP").ToString = "" Then
                Return "发现有下游开票金额为空，不能生成承运商结算发票（系统检测可以为0，但不能空着）。"
            End If
        Next
        Dim i_m As Integer = 0
        Dim i As Integer = 0
        Dim str As String = ""
        For Each drRow As DataRow In rows
            i_m = i_m + 1
            i = i + 1
            str = str + "," + SqlNumber(drRow("CAR_ID"))
            ' The flush condition uses rows.Length, so the final partial batch is checked against
            ' the database too.
            If i_m > 990 OrElse i = rows.Length Then
                i_m = 0
                str = str.Remove(0, 1)
                Dim dblCount As Double = Val(TMS.GUI.LogixConnector.UIProxy.GetSingleValBySQL("SELECT COUNT(*) FROM ACC_SHORT_ORDER WHERE CAR_ID IN (" + str + ") and AP_id is not null "))
                If dblCount > 0 Then
                    Return "发现清单中有已结算的车架号，不能再次生成承运商结算发票。"
                End If

                str = ""
            End If
        Next
        Return ""
    End Function
End Class
