Imports TMS.GUI
Imports TMS
Imports TMS.Model
Imports TMS.GUI.LogixConnector
Imports DevExpress.XtraGrid
Imports QUANEREL.Common

Partial Public Class frmApEdit
    Inherits TMS.GUI.Control.CBaseForm

    ''' <summary>
    '''  汇总金额
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RefreshAmount()

        ' Each row of grdList1's grid set is a column setting: COL_FIELD names an IFM_PRE_LIST
        ' column, and COL_SUM says whether its total is added ("+"), subtracted ("-") or left out
        ' (any other value).
        Dim dv1 As DataSet = grdList1.gridDs

        ' grd2's settings work the same way, but against the ACC_SHORT_ORDER table.
        Dim dv2 As DataSet = grd2.gridDs


        ' Running total of the configured extra columns only; the base freight from UNIT_RATE_AP
        ' is added on top further down.
        Dim sum As Decimal = 0

        For Each row As DataRow In dv1.Tables(0).Rows
            If row("COL_SUM").ToString = "+" Then
                ' Compute over an empty table or an all-null column gives DBNull, whose text is
                ' "", and Val turns that into 0, so such a column adds nothing.
                sum += Val(ds.Tables("IFM_PRE_LIST").Compute("SUM(" + row("COL_FIELD").ToString + ")", "1=1").ToString)
            ElseIf row("COL_SUM").ToString = "-" Then
                sum -= Val(ds.Tables("IFM_PRE_LIST").Compute("SUM(" + row("COL_FIELD").ToString + ")", "1=1").ToString)
            End If
        Next


        For Each row As DataRow In dv2.Tables(0).Rows
            If row("COL_SUM").ToString = "+" Then
                sum += Val(ds.Tables("ACC_SHORT_ORDER").Compute("SUM(" + row("COL_FIELD").ToString + ")", "1=1").ToString)
            ElseIf row("COL_SUM").ToString = "-" Then
                sum -= Val(ds.Tables("ACC_SHORT_ORDER").Compute("SUM(" + row("COL_FIELD").ToString + ")", "1=1").ToString)
            End If
        Next

        ' The original amount is the UNIT_RATE_AP totals of both tables plus the configured
        ' extras. Example: UNIT_RATE_AP totals of 1000 and 500, one "+" field summing 200 and one
        ' "-" field summing 50 give 1000 + 500 + 200 - 50 = 1650.
        ds.Tables("ACC_AP_INVOICE").Rows(0)("AMOUNT_ORI") = Val(ds.Tables("IFM_PRE_LIST").Compute("SUM(UNIT_RATE_AP)", "1=1").ToString) + Val(ds.Tables("ACC_SHORT_ORDER").Compute("SUM(UNIT_RATE_AP)", "1=1").ToString) + sum
        ' The invoiced amount is the original less the adjustment in BALANCE. With the 1650 above
        ' and a BALANCE of 100 it is 1550; an empty BALANCE counts as 0.
        ds.Tables("ACC_AP_INVOICE").Rows(0)("AMOUNT") = Val(ds.Tables("ACC_AP_INVOICE").Rows(0)("AMOUNT_ORI").ToString) - Val(ds.Tables("ACC_AP_INVOICE").Rows(0)("BALANCE").ToString)
    End Sub

    ''' <summary>
    ''' The import and removal buttons also call this directly, with Nothing arguments, so their
    ''' changes and the recomputed totals are written the same way.
    ''' </summary>
    Private Sub CSaveButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        ' A revoked invoice (B_REVOKE "1") cannot be saved; the approve, cancel and delete buttons
        ' check the same flag.
        If ds.Tables("ACC_AP_INVOICE").Rows(0)("B_REVOKE").ToString = "1" Then
            AlertControl1.Show(Me, "", "已作废，不能操作")
            Exit Sub
        End If

        ' A missing settlement number is built from today's date as yyyyMMdd, then the user name,
        ' then a new key; once saved it is kept.
        If ds.Tables("ACC_AP_INVOICE").Rows(0)("AP_INVOICE_NO").ToString = "" Then
            ds.Tables("ACC_AP_INVOICE").Rows(0)("AP_INVOICE_NO") = Date.Today.ToString("yyyyMMdd") + UserInfo.userName + UIProxy.GetPKID()
        End If
        ' Totals are recomputed before the checks below, so the form shows current amounts even
        ' when a check stops the save.
        Me.RefreshAmount()

        ' The invoice date, owner and settlement unit become required only once an invoice number
        ' (AP_NO) is entered.
        If ds.Tables("ACC_AP_INVOICE").Rows(0)("INVOICE_DATE").ToString = "" AndAlso ds.Tables("ACC_AP_INVOICE").Rows(0)("AP_NO").ToString <> "" Then
            AlertControl1.Show(Me, "", "请录入开票时间")
            Exit Sub
        End If

        ' The owner check applies only when b_owner is "ON", compared without case.
        If b_owner.ToUpper = "ON" Then
            If ds.Tables("ACC_AP_INVOICE").Rows(0)("OWNER").ToString = "" AndAlso ds.Tables("ACC_AP_INVOICE").Rows(0)("AP_NO").ToString <> "" Then
                MessageBox.Show("请录入开票主体")
                Exit Sub
            End If
        End If

        If ds.Tables("ACC_AP_INVOICE").Rows(0)("CUSTOMER_CODE").ToString = "" AndAlso ds.Tables("ACC_AP_INVOICE").Rows(0)("AP_NO").ToString <> "" Then
            AlertControl1.Show(Me, "", "请录入结算单位")
            Exit Sub
        End If

        ' The log is written from ds before the update, while its rows still carry their changes.
        LogHelper.SaveChargeLog(ds, "供应商发票保存")

        ' On success, AcceptChanges clears the row changes; the GetChanges checks in the other
        ' buttons rely on that.
        If UIProxy.UpdateDataSet(ds) Then
            ds.AcceptChanges()
            AlertControl1.Show(Me, "", "保存成功")
        Else
            MessageBox.Show("保存失败，请检查网络并重试")
        End If
    End Sub

    Private Sub CCloseButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CCloseButton1.Click
        Me.Close()
    End Sub

    Private Sub CButton12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CButton12.Click
        If edtTaxNo.Enabled Then
            ' The tax number field is filled with the cash-settlement text only when it is
            ' editable.
            edtTaxNo.Text = "现金结算"
        End If
    End Sub

    Private Sub CApproveButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CApproveButton1.Click
        ' Only unsaved changes to ACC_AP_INVOICE block approval; changes in the detail tables are
        ' not checked here.
        If ds.Tables("ACC_AP_INVOICE").GetChanges IsNot Nothing Then
            AlertControl1.Show(Me, "", "请先保存")
            Exit Sub
        End If

        If ds.Tables("ACC_AP_INVOICE").Rows(0)("B_REVOKE").ToString = "1" Then
            AlertControl1.Show(Me, "", "已作废，不能操作")
            Exit Sub
        End If

        Dim s = ds.Tables("ACC_AP_INVOICE").Rows(0)("AP_INVOICE_ID").ToString

        ' The server action CheckTax approves by invoice id. On success taxID takes that id and
        ' the form reloads; a failed call shows nothing.
        If UIProxy.ExecuteNonQuerySQL("ApTaxInvoice", "CheckTax", s) Then
            AlertControl1.Show(Me, "", "审核成功")
            taxID = s
            LoadData()
        End If

    End Sub

    Private Sub CButton11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CButton11.Click
        If ds.Tables("ACC_AP_INVOICE").Rows(0)("B_REVOKE").ToString = "1" Then
            AlertControl1.Show(Me, "", "已作废，不能操作")
            Exit Sub
        End If

        Dim s = ds.Tables("ACC_AP_INVOICE").Rows(0)("AP_INVOICE_ID").ToString
        If MessageBox.Show("请问确定要取消审核吗？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            ' The server may refuse, for example for an invoice already written off, and the
            ' message covers both cases.
            If UIProxy.ExecuteNonQuerySQL("ApTaxInvoice", "CancelCheckTax", s) Then
                AlertControl1.Show(Me, "", "已取消")
                LoadData()
            Else
                MessageBox.Show("取消失败或者已经核销过的数据就不可操作")
            End If
        End If
    End Sub

    Private Sub CDeleteButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CDeleteButton1.Click
        If ds.Tables("ACC_AP_INVOICE").Rows(0)("B_REVOKE").ToString = "1" Then
            AlertControl1.Show(Me, "", "已作废，不能操作")
            Exit Sub
        End If

        Dim s = ds.Tables("ACC_AP_INVOICE").Rows(0)("AP_INVOICE_ID").ToString
        Dim row = ds.Tables("ACC_AP_INVOICE").Rows(0)
        ' B_CHECK is read through Val, so an empty value counts as 0 (not approved) and the delete
        ' goes on.
        If Val(row("B_CHECK").ToString) = 1 Then
            AlertControl1.Show(Me, "", "已审核的发票不能删除")
            Exit Sub
        End If

        If MessageBox.Show("确定删除这张发票吗？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            ' The row is logged before the server delete runs, so the log entry exists whether or
            ' not the delete succeeds.
            LogHelper.SaveDeleteRow(row, "删除供应商发票")

            ' The form closes only when the DelTax result converts to True.
            If UIProxy.ExecuteScalar("ApTaxInvoice", "DelTax", row("AP_INVOICE_ID").ToString) Then
                Me.Close()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Unlike the other actions, this one does not check B_REVOKE first; only an approved invoice
    ''' is refused.
    ''' </summary>
    Private Sub CRevokeButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CRevokeButton1.Click
        Dim s = ds.Tables("ACC_AP_INVOICE").Rows(0)("AP_INVOICE_ID").ToString
        Dim row = ds.Tables("ACC_AP_INVOICE").Rows(0)
        If Val(row("B_CHECK").ToString) = 1 Then
            AlertControl1.Show(Me, "", "已审核的发票不能作废")
            Exit Sub
        End If

        If MessageBox.Show("作废后将不能还原，请问确定要作废吗？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            If UIProxy.ExecuteNonQuerySQL("ApTaxInvoice", "RevokeTax", row("AP_INVOICE_ID").ToString) Then
                AlertControl1.Show(Me, "", "已作废")
                LoadData()
            Else
                AlertControl1.Show(Me, "", "作废失败或者已经核销过的数据就不可操作")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the attachment menu cm at the attachment button; its items are the view and upload
    ''' handlers below.
    ''' </summary>
    Private Sub btnAttachment_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAttachment.Click
        CommonHelper.MenuButtonClick(Me.btnAttachment, Me.cm)
    End Sub

    Private Sub miLook_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miLook.Click
        Dim id As String = ds.Tables("ACC_AP_INVOICE").Rows(0)("AP_INVOICE_ID").ToString
        Dim frmAttachment As New frmCarAttachment2
        frmAttachment.Text = "查看附件"
        ' The viewer is keyed by the invoice id, the same id the upload stores as the owner of
        ' each file.
        frmAttachment.ItemId = id
        frmAttachment.ShowDialog()
    End Sub

    Private Sub miMenul_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miMenul.Click
        Dim id As String = ds.Tables("ACC_AP_INVOICE").Rows(0)("AP_INVOICE_ID").ToString

        Dim od As New System.Windows.Forms.OpenFileDialog

        If od.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim path As String = od.FileName

            Dim fileName As String = System.IO.Path.GetFileName(path)

            ' The stored file is named by a new key plus the original extension, so uploads with
            ' the same file name get distinct paths. A file without an extension is stored as the
            ' key plus a trailing dot.
            Dim fileID As String = UIProxy.GetPKID()
            Dim n As String = System.IO.Path.GetFileNameWithoutExtension(fileName)
            Dim suffix As String = System.IO.Path.GetExtension(fileName).TrimStart("."c)

            If UIProxy.UploadFile(path, "\Attachment\" + fileID + "." + suffix) Then
                ' The row holds the file key, invoice id, name without extension and extension, in
                ' the table's column order, with quotes doubled. It is written only after the
                ' upload succeeded.
                If UIProxy.ExecuteNonQuerySQL("CommonBiz", "ExeSql", "insert into ifm_car_attachment values('" + fileID + "','" + id.Replace("'", "''") + "','" + n.Replace("'", "''") + "','" + suffix.Replace("'", "''") + "')") Then
                    AlertControl1.Show(Me, "", "上传完成")
                Else
                    MessageBox.Show("数据库写入失败", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If
            Else
                MessageBox.Show("上传失败", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
        End If
    End Sub

    Private Sub CButton1_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles CButton1.Click
        ' Unsaved invoice edits stop the import, since the import ends by saving.
        If ds.Tables("ACC_AP_INVOICE").GetChanges IsNot Nothing Then
            MessageBox.Show("请先保存")
            Exit Sub
        End If

        Dim dia As New frmTaxAdd2()
        If dia.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim strIds As String = ""
            Dim count As Integer = 0
            Dim flag As Integer = 0
            ' dia.ids is a comma-separated list of car ids. A batch is flushed once it passes 950
            ' ids, and again at the last id, so 2000 ids give queries of 951, 951 and 98 ids. This
            ' keeps each IN list under the 1000-item limit Oracle places on one list.
            For Each car_id As String In dia.ids.Split(","c)
                strIds += "," + car_id
                count += 1
                flag += 1
                If count > 950 Or flag = dia.ids.Split(","c).Length Then
                    ' Each id was added with a leading comma, so the first character is dropped.
                    strIds = strIds.Remove(0, 1)
                    Dim dsTemp As DataSet = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", grdList1.SQL + " AND IFM_PRE_LIST.CAR_ID IN (" + strIds + ")")
                    ' Renaming the table to IFM_PRE_LIST lets Merge match it to the form's table
                    ' of that name.
                    dsTemp.Tables(0).TableName = "IFM_PRE_LIST"
                    ' Update Ap_Id
                    For Each row As DataRow In dsTemp.Tables(0).Rows
                        ' Setting AP_ID ties each car to this invoice and marks the row modified,
                        ' so the save after the loop writes it.
                        row("AP_ID") = ds.Tables("ACC_AP_INVOICE").Rows(0)("AP_INVOICE_ID")
                    Next
                    ds.Tables("IFM_PRE_LIST").Merge(dsTemp.Tables(0))
                    strIds = ""
                    count = 0
                End If
            Next
            ' The save also reruns RefreshAmount, so the imported cars enter the totals.
            Me.CSaveButton1_Click(Nothing, Nothing)
        End If

    End Sub

    Private Sub CButton5_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles CButton5.Click
        If ds.Tables("ACC_AP_INVOICE").GetChanges IsNot Nothing Then
            MessageBox.Show("请先保存")
            Exit Sub
        End If

        Dim whereId As String = ""
        Dim count As Integer = 0
        Dim flag As Integer = 0
        ' A Nothing result ends the action before any update.
        Dim rows As DataRow() = CommonHelper.GetMultiSelectedDataRow(grdList1)
        If rows Is Nothing Then Exit Sub

        For Each row As DataRow In rows
            whereId += "," + row("CAR_ID").ToString
            count += 1
            flag += 1
            If flag = rows.Length Or count > 950 Then
                whereId = whereId.Remove(0, 1)
                ' AP_ID is cleared in the database at once, not through the later save. The
                ' batches match the import's, at most 951 ids each.
                UIProxy.ExeSql("update IFM_PRE_LIST set AP_ID = null where car_id in (" + whereId + ")")
                count = 0
                whereId = ""
            End If
        Next

        ' Delete followed by AcceptChanges drops the rows from the local table for good, so the
        ' save below sends no deletes for them. The database rows stay, with AP_ID cleared.
        For i As Integer = rows.Length - 1 To 0 Step -1
            rows(i).Delete()
        Next

        ds.Tables("IFM_PRE_LIST").AcceptChanges()
        ' Saving recomputes the totals without the removed cars and writes them.
        Me.CSaveButton1_Click(Nothing, Nothing)
    End Sub

    Private Sub CButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CButton2.Click
        Dim sql As String
        ' The export query is kept as text in grid_biz_type; if no such row exists, Rows(0)
        ' throws.
        sql = "select biz_sql from grid_biz_type where biz_type='供应商结算明细-导出账单'"
        sql = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", sql).Tables(0).Rows(0)(0)


        ' The stored query's {AP_ID} placeholder takes taxID, the invoice id that approval also
        ' sets.
        sql = sql.Replace("{AP_ID}", taxID)

        Dim dt As DataTable = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", sql).Tables(0)

        Dim ofd As New SaveFileDialog
        ofd.FileName = ds.Tables("ACC_AP_INVOICE").Rows(0)("AP_INVOICE_NO").ToString

        ofd.Filter = "Excel文件(*.xlsx)|*.xlsx"
        If ofd.ShowDialog = Windows.Forms.DialogResult.OK Then

            Dim fileName As String = ofd.FileName

            Dim book As New Aspose.Cells.Workbook()
            Dim sheet As Aspose.Cells.Worksheet = book.Worksheets(0)

            Dim style1 As Aspose.Cells.Style = book.CreateStyle()
            style1.Font.Size = 20
            style1.HorizontalAlignment = Aspose.Cells.TextAlignmentType.Center
            style1.VerticalAlignment = Aspose.Cells.TextAlignmentType.Center

            Dim style2 As Aspose.Cells.Style = book.CreateStyle()
            style2.ForegroundColor = Drawing.Color.Silver
            style2.Pattern = Aspose.Cells.BackgroundType.Solid
            style2.HorizontalAlignment = Aspose.Cells.TextAlignmentType.Center

            Dim style3 As Aspose.Cells.Style = book.CreateStyle()
            style3.HorizontalAlignment = Aspose.Cells.TextAlignmentType.Center

            Dim style4 As Aspose.Cells.Style = book.CreateStyle()
            style4.HorizontalAlignment = Aspose.Cells.TextAlignmentType.Center
            style4.ForegroundColor = Drawing.Color.Yellow
            style4.Pattern = Aspose.Cells.BackgroundType.Solid

            ' Each query column gets a width of 22.
            For i As Integer = 0 To dt.Columns.Count - 1
                sheet.Cells.SetColumnWidth(i, 22)
            Next


            ' Row 0 is a title merged across columns 0 to 8, the nine columns the header block
            ' uses.
            sheet.Cells(0, 0).PutValue("承运商运费结算单")
            sheet.Cells(0, 0).SetStyle(style1)
            sheet.Cells.Merge(0, 0, 1, 9)
            sheet.Cells.SetRowHeight(0, 40)

            ' Rows 1 to 4 hold label and value pairs at columns 0/1, 3/4 and 6/7; each value is
            ' later merged with the cell to its right.
            sheet.Cells(1, 0).PutValue("发票名称")
            sheet.Cells(1, 1).PutValue(ds.Tables("ACC_AP_INVOICE").Rows(0)("TAX_NAME").ToString)

            sheet.Cells(1, 3).PutValue("原始金额")
            sheet.Cells(1, 4).PutValue(ds.Tables("ACC_AP_INVOICE").Rows(0)("AMOUNT_ORI").ToString)

            sheet.Cells(1, 6).PutValue("联系人")
            sheet.Cells(1, 7).PutValue(ds.Tables("ACC_AP_INVOICE").Rows(0)("CREATE_BY").ToString)


            sheet.Cells(2, 0).PutValue("发票号码")
            sheet.Cells(2, 1).PutValue(ds.Tables("ACC_AP_INVOICE").Rows(0)("AP_NO").ToString)

            sheet.Cells(2, 3).PutValue("调整金额")
            sheet.Cells(2, 4).PutValue(ds.Tables("ACC_AP_INVOICE").Rows(0)("BALANCE").ToString)

            sheet.Cells(2, 6).PutValue("备注")
            sheet.Cells(2, 7).PutValue(ds.Tables("ACC_AP_INVOICE").Rows(0)("REMARK").ToString)


            sheet.Cells(3, 0).PutValue("结算单位名称")
            sheet.Cells(3, 1).PutValue(ds.Tables("ACC_AP_INVOICE").Rows(0)("CUSTOMER_NAME").ToString)

            sheet.Cells(3, 3).PutValue("实际开票金额")
            sheet.Cells(3, 4).PutValue(ds.Tables("ACC_AP_INVOICE").Rows(0)("AMOUNT").ToString)

            sheet.Cells(4, 0).PutValue("下游结算单号")
            sheet.Cells(4, 1).PutValue(ds.Tables("ACC_AP_INVOICE").Rows(0)("AP_INVOICE_NO").ToString)

            sheet.Cells(4, 3).PutValue("结算日期")
            sheet.Cells(4, 4).PutValue(If(ds.Tables("ACC_AP_INVOICE").Rows(0)("INVOICE_DATE").ToString <> "", Convert.ToDateTime(ds.Tables("ACC_AP_INVOICE").Rows(0)("INVOICE_DATE")).ToString("yyyy-MM-dd"), ""))

            ' The centred style covers the whole header block. The two cells of the actual
            ' invoiced amount are restyled yellow afterwards, so that colour wins.
            For i As Integer = 1 To 4
                For j As Integer = 0 To 8
                    sheet.Cells(i, j).SetStyle(style3)
                Next
            Next

            sheet.Cells(3, 3).SetStyle(style4)
            sheet.Cells(3, 4).SetStyle(style4)

            sheet.Cells.Merge(1, 1, 1, 2)
            sheet.Cells.Merge(1, 4, 1, 2)
            sheet.Cells.Merge(1, 7, 1, 2)

            sheet.Cells.Merge(2, 1, 1, 2)
            sheet.Cells.Merge(2, 4, 1, 2)
            sheet.Cells.Merge(2, 7, 1, 2)

            sheet.Cells.Merge(3, 1, 1, 2)
            sheet.Cells.Merge(3, 4, 1, 2)

            sheet.Cells.Merge(4, 1, 1, 2)
            sheet.Cells.Merge(4, 4, 1, 2)

            ' Row 5 holds the query's column captions; data starts at row 6.
            For j As Integer = 0 To dt.Columns.Count - 1
                sheet.Cells(5, j).PutValue(dt.Columns(j).Caption)
                sheet.Cells(5, j).SetStyle(style2)
            Next

            Dim count As Integer = 0
            Dim countFee As Decimal = 0

            For i As Integer = 0 To dt.Rows.Count - 1
                For j As Integer = 0 To dt.Columns.Count - 1
                    sheet.Cells(i + 6, j).PutValue(dt.Rows(i)(j))
                    sheet.Cells(i + 6, j).SetStyle(style3)

                    ' Counting only at column 0 makes count equal the number of data rows.
                    If j = 0 Then
                        count += 1
                    End If

                    ' The fee column is found by its caption, and CDec needs a numeric value there
                    ' in every row.
                    If dt.Columns(j).Caption = "承运商运费" Then
                        countFee += CDec(dt.Rows(i)(j))
                    End If
                Next
            Next

            ' Totals go right after the data. With 3 data rows in rows 6 to 8, the car count lands
            ' in row 9 and the fee total in row 10.
            sheet.Cells(count + 6, 0).PutValue("总台数")
            sheet.Cells(count + 6, 1).PutValue(count)
            sheet.Cells(count + 6, 0).SetStyle(style2)
            sheet.Cells(count + 6, 1).SetStyle(style2)

            sheet.Cells(count + 7, 0).PutValue("总金额")
            sheet.Cells(count + 7, 1).PutValue(countFee)
            sheet.Cells(count + 7, 0).SetStyle(style2)
            sheet.Cells(count + 7, 1).SetStyle(style2)


            book.Save(fileName, Aspose.Cells.SaveFormat.Xlsx)

            AlertControl1.Show(Me, "", "已导出" + fileName)

        End If
    End Sub

    ''' <summary>
    ''' Opens the same attachment menu at btnAttachment.
    ''' </summary>
    Private Sub CDropDownButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        CommonHelper.MenuButtonClick(Me.btnAttachment, Me.cm)
    End Sub

    Private Sub CRefreshButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CRefreshButton1.Click
        Me.GetHx()
    End Sub


    Private Sub GetHx()
        Dim strsql As String
        Dim AccPayId As String
        ' pay_id is read from the database rather than from ds, so the grid follows the stored
        ' payment link.
        strsql = "select pay_id from ACC_AP_INVOICE where ap_invoice_id ='" & ds.Tables("ACC_AP_INVOICE").Rows(0)("AP_INVOICE_ID").ToString & "'"
        AccPayId = UIProxy.GetSingleValBySQL(strsql)
        If AccPayId <> "" Then
            strsql = "select ACC_PAY.*,acc_pay_history.create_by pay_by,acc_pay_history.create_date pay_date,acc_pay_history.amount pay_amount,acc_pay_history.pay_method,acc_pay_history.REAL_PAY_FOR  from ACC_PAY,acc_pay_history  where ACC_PAY.pay_id(+) =acc_pay_history.pay_id and ACC_PAY.pay_id =  " + AccPayId
            ' This local ds hides the form's ds, so the invoice data is not touched.
            Dim ds As DataSet = QUANEREL.Common.CommonHelper.GetDataBySql(strsql, "t1")
            ' The grid shows one row per payment history entry of that pay_id, with its payer,
            ' date, amount, method and REAL_PAY_FOR under their aliases.
            grdHX.DataSource = ds.Tables(0)
        Else
            grdHX.DataSource = Nothing
        End If
    End Sub


    Private Sub CButton3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CButton3.Click
        If ds.Tables("ACC_AP_INVOICE").GetChanges IsNot Nothing Then
            MessageBox.Show("请先保存")
            Exit Sub
        End If

        ' Works like the IFM_PRE_LIST import above, in the same batches, but loads ACC_SHORT_ORDER
        ' rows through grd2's query.
        Dim dia As frmTaxAdd2Daoku = New frmTaxAdd2Daoku()
        If dia.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim strwhereIds As String = ""
            Dim count As Integer = 0
            Dim flag As Integer = 0
            For Each car_id As String In dia.ids.Split(","c)
                strwhereIds += "," + car_id
                count += 1
                flag += 1
                If count > 950 Or flag = dia.ids.Split(","c).Length Then
                    strwhereIds = strwhereIds.Remove(0, 1)

                    Dim dtTemp As DataSet = CommonHelper.getGridData(Me.grd2.SQL, " " + " AND ACC_SHORT_ORDER.CAR_ID IN (" + strwhereIds + ")", "ACC_SHORT_ORDER")
                    For Each row As DataRow In dtTemp.Tables(0).Rows
                        row("AP_ID") = ds.Tables("ACC_AP_INVOICE").Rows(0)("AP_INVOICE_ID")
                    Next
                    ds.Tables("ACC_SHORT_ORDER").Merge(dtTemp.Tables(0))
                    strwhereIds = ""
                    count = 0
                End If
            Next

            Me.CSaveButton1_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub CButton4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CButton4.Click
        If ds.Tables("ACC_AP_INVOICE").GetChanges IsNot Nothing Then
            MessageBox.Show("请先保存")
            Exit Sub
        End If

        Dim whereId As String = ""
        Dim count As Integer = 0
        Dim flag As Integer = 0
        ' Works like the IFM_PRE_LIST removal above, clearing AP_ID in ACC_SHORT_ORDER instead.
        Dim rows As DataRow() = CommonHelper.GetMultiSelectedDataRow(grd2)
        If rows Is Nothing Then Exit Sub

        For Each row As DataRow In rows
            whereId += "," + row("CAR_ID").ToString
            count += 1
            flag += 1
            If flag = rows.Length Or count > 950 Then
                whereId = whereId.Remove(0, 1)
                UIProxy.ExeSql("update ACC_SHORT_ORDER set AP_ID = null where car_id in (" + whereId + ")")
                count = 0
                whereId = ""
            End If
        Next

        For i As Integer = rows.Length - 1 To 0 Step -1
            rows(i).Delete()
        Next

        ds.Tables("ACC_SHORT_ORDER").AcceptChanges()
        Me.CSaveButton1_Click(Nothing, Nothing)
    End Sub

End Class
