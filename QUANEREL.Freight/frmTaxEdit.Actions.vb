Partial Public Class frmTaxEdit
    Inherits TMS.GUI.Control.CBaseForm

    ''' <summary>
    ''' Sets the editors and buttons from the single ACC_TAX_INVOICE header row. A checked invoice
    ''' (B_CHECK "1") or a voided one (B_REVOKE "1") is locked. Any other B_CHECK or B_REVOKE value,
    ''' including empty, leaves it editable.
    ''' </summary>
    Private Sub SetControlCheckStatus()
        If ds.Tables("ACC_TAX_INVOICE").Rows(0).Item("B_CHECK").ToString = "1" OrElse ds.Tables("ACC_TAX_INVOICE").Rows(0).Item("B_REVOKE").ToString = "1" Then
            ' edtTaxNo stays editable in both branches, so the invoice number can still be entered
            ' after checking.
            edtTaxNo.Properties.ReadOnly = False
            CTextEdit2.Properties.ReadOnly = True
            edtTaxName.Properties.ReadOnly = True
            edtTaxTitle.Properties.ReadOnly = True
            CDateEdit3.Properties.ReadOnly = True
            CButtonEditSelectAccounts1.Properties.ReadOnly = True
            CTextEdit7.Properties.ReadOnly = True
            CDateEdit2.Properties.ReadOnly = True
            ' These buttons add and remove detail rows, fill the tax number, delete and void.
            ' Turning them off here is what keeps a checked or voided invoice from being voided
            ' again from the UI.
            CButton1.Enabled = False
            CButton3.Enabled = False
            CButton4.Enabled = False
            CButton5.Enabled = False
            CButton12.Enabled = False
            CDeleteButton1.Enabled = False
            CRevokeButton1.Enabled = False
            CComboBoxEdit1.Properties.ReadOnly = True
            CTextEdit10.Properties.ReadOnly = True
            CMemoEdit1.Properties.ReadOnly = True
        Else
            edtTaxNo.Properties.ReadOnly = False
            CTextEdit2.Properties.ReadOnly = False
            edtTaxName.Properties.ReadOnly = False
            edtTaxTitle.Properties.ReadOnly = False
            CDateEdit3.Properties.ReadOnly = False
            CButtonEditSelectAccounts1.Properties.ReadOnly = False
            CTextEdit7.Properties.ReadOnly = False
            CDateEdit2.Properties.ReadOnly = False
            CButton1.Enabled = True
            CButton3.Enabled = True
            CButton4.Enabled = True
            CButton5.Enabled = True
            CButton12.Enabled = True
            CDeleteButton1.Enabled = True
            CRevokeButton1.Enabled = True
            CComboBoxEdit1.Properties.ReadOnly = False
            CTextEdit10.Properties.ReadOnly = False
            CMemoEdit1.Properties.ReadOnly = False
        End If
    End Sub

    ''' <summary>
    ''' Recomputes AMOUNT_ORI and AMOUNT on the header row. The column setup rows of grdList1 and
    ''' grdDaoku come from gridDs. Each setup row marked "+" adds the sum of its COL_FIELD column,
    ''' and each marked "-" subtracts it. Any other COL_SUM value is ignored.
    ''' </summary>
    Private Sub RefreshAmount()
        Dim yufei As Decimal
        Dim masterds As DataSet = grdList1.gridDs
        Dim slaveds As DataSet = grdDaoku.gridDs
        yufei = 0

        For Each dr As DataRow In masterds.Tables(0).Rows
            If dr("COL_SUM").ToString = "+" Then
                ' Compute returns DBNull when the table has no rows. ToString then gives "" and
                ' Val gives 0, so an empty detail table adds nothing.
                yufei += Val(ds.Tables("IFM_PRE_LIST").Compute("SUM(" & dr("COL_FIELD").ToString & ")", "1=1").ToString)
            ElseIf dr("COL_SUM").ToString = "-" Then
                yufei -= Val(ds.Tables("IFM_PRE_LIST").Compute("SUM(" & dr("COL_FIELD").ToString & ")", "1=1").ToString)
            End If
        Next

        For Each sdr As DataRow In slaveds.Tables(0).Rows
            If sdr("COL_SUM").ToString = "+" Then
                yufei += Val(ds.Tables("ACC_SHORT_ORDER").Compute("SUM(" & sdr("COL_FIELD").ToString & ")", "1=1").ToString)
            ElseIf sdr("COL_SUM").ToString = "-" Then
                yufei -= Val(ds.Tables("ACC_SHORT_ORDER").Compute("SUM(" & sdr("COL_FIELD").ToString & ")", "1=1").ToString)
            End If
        Next

        ' Example: UNIT_RATE sums to 1000 and 200, a "+" column sums to 50 and a "-" column sums
        ' to 30. Then yufei is 20 and AMOUNT_ORI is 1220.
        ds.Tables("ACC_TAX_INVOICE").Rows(0)("AMOUNT_ORI") = Val(ds.Tables("IFM_PRE_LIST").Compute("SUM(UNIT_RATE)", "1=1").ToString) + Val(ds.Tables("ACC_SHORT_ORDER").Compute("SUM(UNIT_RATE)", "1=1").ToString) + yufei
        ' BALANCE is added on top, so a BALANCE of -20 turns AMOUNT_ORI 1220 into AMOUNT 1200. An
        ' empty BALANCE counts as 0.
        ds.Tables("ACC_TAX_INVOICE").Rows(0)("AMOUNT") = Val(ds.Tables("ACC_TAX_INVOICE").Rows(0)("AMOUNT_ORI").ToString) + Val(ds.Tables("ACC_TAX_INVOICE").Rows(0)("BALANCE").ToString)
    End Sub

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        ' Only pending header edits block this. The saves that follow would otherwise push those
        ' edits together with the new detail rows.
        If ds.Tables("ACC_TAX_INVOICE").GetChanges() IsNot Nothing Then
            AlertControl1.Show(Me, "", "请先保存")
            Return
        End If

        Dim _frm As New frmTaxAdd1
        If _frm.ShowDialog() = DialogResult.OK Then
            Dim newT As DataSet
            Dim tempstr As String = ""
            Dim tempcounter As Integer = 0
            Dim _idx As Integer = 0

            ' The chosen ids are sent in batches. The counter check fires on the 951st id, which
            ' keeps each IN list under Oracle's 1000-item limit. Example: 2000 ids are queried as
            ' 951, 951 and 98.
            For Each selid As String In _frm.ids.Split(",")

                tempstr += "," & selid
                tempcounter += 1
                _idx += 1
                If tempcounter > 950 Or _idx = _frm.ids.Split(",").Length Then
                    ' Drops the leading comma that each appended id brings with it.
                    tempstr = tempstr.Remove(0, 1)
                    newT = TMS.GUI.LogixConnector.UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", grdList1.SQL & " AND IFM_PRE_LIST.CAR_ID IN (" & tempstr & ")")
                    newT.Tables(0).TableName = "IFM_PRE_LIST"
                    For Each dr As DataRow In newT.Tables(0).Rows
                        ' Setting TAX_ID marks each fetched row as changed. After the merge, the
                        ' save below writes the link to this invoice.
                        dr("TAX_ID") = ds.Tables("ACC_TAX_INVOICE").Rows(0).Item("TAX_INVOICE_ID")
                    Next
                    ds.Tables("IFM_PRE_LIST").Merge(newT.Tables(0))

                    tempstr = ""
                    tempcounter = 0
                End If
            Next

            ' Saving at once persists the new links and recomputes the amounts through
            ' RefreshAmount.
            CSaveButton1_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Also runs with Nothing arguments after detail rows are added or removed, so every path here
    ''' must work without a real sender.
    ''' </summary>
    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click

        If ds.Tables("ACC_TAX_INVOICE").Rows(0).Item("B_REVOKE").ToString = "1" Then
            AlertControl1.Show(Me, "", "已作废，不能操作")
            Exit Sub
        End If

        If ds.Tables("ACC_TAX_INVOICE").Rows(0).Item("INVOICE_NO").ToString = "" Then
            ' An empty invoice number becomes today's date as yyyyMMdd, followed by the user name
            ' and a new key from GetPKID.
            ds.Tables("ACC_TAX_INVOICE").Rows(0).Item("INVOICE_NO") = DateTime.Today.ToString("yyyyMMdd") & TMS.Model.UserInfo.userName & TMS.GUI.LogixConnector.UIProxy.GetPKID
        End If

        ' Runs before the checks below. A save stopped by them still leaves the recomputed amounts
        ' as pending changes in ds.
        RefreshAmount()

        ' The invoice date is required only once a tax number has been entered.
        If ds.Tables("ACC_TAX_INVOICE").Rows(0).Item("INVOICE_DATE").ToString = "" AndAlso ds.Tables("ACC_TAX_INVOICE").Rows(0).Item("TAX_NO").ToString <> "" Then
            MessageBox.Show("请录入开票时间")
            Exit Sub
        End If

        ' The owner check applies only when b_owner is "ON" in any letter case, and only when a
        ' tax number is set.
        If b_owner.ToUpper = "ON" AndAlso ds.Tables("ACC_TAX_INVOICE").Rows(0).Item("OWNER").ToString = "" AndAlso ds.Tables("ACC_TAX_INVOICE").Rows(0).Item("TAX_NO").ToString <> "" Then
            MessageBox.Show("请录入开票主体")
            Exit Sub
        End If

        QUANEREL.Common.LogHelper.SaveChargeLog(ds, "发票保存")

        If TMS.GUI.LogixConnector.UIProxy.UpdateDataSet(ds) Then
            ' Marks everything unchanged. The GetChanges checks in the other buttons depend on
            ' this before they let the user continue.
            ds.AcceptChanges()
            AlertControl1.Show(Me, "", "保存成功")
        Else
            MessageBox.Show("保存失败，请检查网络并重试")
        End If

    End Sub

    Private Sub CButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton5.Click
        If ds.Tables("ACC_TAX_INVOICE").GetChanges() IsNot Nothing Then
            AlertControl1.Show(Me, "", "请先保存")
            Return
        End If

        Dim tempstr As String = ""
        Dim tempcounter As Integer = 0
        Dim _idx As Integer = 0
        ' CAR_ID values are quoted here with single quotes doubled. The add path puts the chosen
        ' ids in unquoted.
        Dim drs As DataRow() = QUANEREL.Common.CommonHelper.GetMultiSelectedDataRow(grdList1)
        If drs Is Nothing Then Return
        For Each dr As DataRow In drs
            tempstr += ",'" & dr("CAR_ID").ToString.Replace("'", "''") & "'"
            tempcounter += 1
            _idx += 1
            If _idx = drs.Length Or tempcounter > 950 Then
                tempstr = tempstr.Remove(0, 1)
                ' Unlinks the cars in the database directly, in batches of up to 951 as in
                ' CButton1_Click.
                TMS.GUI.LogixConnector.UIProxy.ExeSql("update IFM_PRE_LIST set tax_id = null where car_id in (" & tempstr & ")")
                tempcounter = 0
                tempstr = ""
            End If
        Next
        For index As Integer = drs.Length - 1 To 0 Step -1
            drs(index).Delete()
        Next
        ' Deleted rows leave the table on AcceptChanges. The save that follows therefore does not
        ' carry them as pending deletions, and the cars stay in IFM_PRE_LIST with only their
        ' tax_id cleared.
        ds.Tables("IFM_PRE_LIST").AcceptChanges()


        CSaveButton1_Click(Nothing, Nothing)
    End Sub


    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCloseButton1.Click
        Me.Close()
    End Sub

    Private Sub CButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton12.Click
        ' Fills the fixed cash-settlement text, and only while the editor is enabled.
        If edtTaxNo.Enabled Then edtTaxNo.Text = "现金结算"
    End Sub


    Private Sub CApproveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CApproveButton1.Click
        If ds.Tables("ACC_TAX_INVOICE").GetChanges() IsNot Nothing Then
            AlertControl1.Show(Me, "", "请先保存")
            Return
        End If

        If ds.Tables("ACC_TAX_INVOICE").Rows(0).Item("B_REVOKE").ToString = "1" Then
            AlertControl1.Show(Me, "", "已作废，不能操作")
            Exit Sub
        End If

        Dim invoiceid As String = ds.Tables("ACC_TAX_INVOICE").Rows(0).Item("TAX_INVOICE_ID").ToString

        ' Checking runs on the server through TaxInvoice/CheckTax. On failure nothing is shown and
        ' the form keeps its data.
        If TMS.GUI.LogixConnector.UIProxy.ExecuteNonQuerySQL("TaxInvoice", "CheckTax", invoiceid) Then
            AlertControl1.Show(Me, "", "审核成功")
            ' taxID tells LoadData which invoice to reload, so the form shows the new check state.
            taxID = invoiceid
            LoadData()
        End If

    End Sub


    ''' <summary>
    ''' Unlike checking, cancelling does not require saved data first. LoadData afterwards reloads
    ''' the invoice.
    ''' </summary>
    Private Sub CButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton11.Click
        If ds.Tables("ACC_TAX_INVOICE").Rows(0).Item("B_REVOKE").ToString = "1" Then
            AlertControl1.Show(Me, "", "已作废，不能操作")
            Exit Sub
        End If
        Dim invoiceid As String = ds.Tables("ACC_TAX_INVOICE").Rows(0).Item("TAX_INVOICE_ID").ToString
        If MessageBox.Show("请问确定要取消审核吗？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            If TMS.GUI.LogixConnector.UIProxy.ExecuteNonQuerySQL("TaxInvoice", "CancelCheckTax", invoiceid) Then
                AlertControl1.Show(Me, "", "已取消")
                LoadData()
            Else
                ' The message covers both a failed call and an invoice that has already been
                ' cleared.
                AlertControl1.Show(Me, "", "取消失败或者已经核销过的数据就不可操作")
            End If
        End If

    End Sub

    Private Sub CDeleteButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CDeleteButton1.Click

        If ds.Tables("ACC_TAX_INVOICE").Rows(0).Item("B_REVOKE").ToString = "1" Then
            AlertControl1.Show(Me, "", "已作废，不能操作")
            Exit Sub
        End If

        Dim invoiceid As String = ds.Tables("ACC_TAX_INVOICE").Rows(0).Item("TAX_INVOICE_ID").ToString
        Dim taxdata As DataRow = ds.Tables("ACC_TAX_INVOICE").Rows(0)

        ' Val treats an empty B_CHECK as 0, so an unchecked invoice passes.
        If Val(taxdata("B_CHECK").ToString) = 1 Then
            AlertControl1.Show(Me, "", "已审核的发票不能删除")
            Return
        End If

        If MessageBox.Show("确定删除这张发票吗？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            ' The row is logged before the server delete, so the log entry exists even if the
            ' delete fails.
            QUANEREL.Common.LogHelper.SaveDeleteRow(taxdata, "发票删除")
            ' The scalar returned by DelTax is used as the success flag. The form closes only when
            ' it is true.
            If TMS.GUI.LogixConnector.UIProxy.ExecuteScalar("TaxInvoice", "DelTax", taxdata("TAX_INVOICE_ID").ToString) Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub CRevokeButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CRevokeButton1.Click

        Dim invoiceid As String = ds.Tables("ACC_TAX_INVOICE").Rows(0).Item("TAX_INVOICE_ID").ToString
        Dim taxdata As DataRow = ds.Tables("ACC_TAX_INVOICE").Rows(0)

        ' A checked invoice must have its check cancelled before it can be voided.
        If Val(taxdata("B_CHECK").ToString) = 1 Then
            AlertControl1.Show(Me, "", "已审核的发票不能作废")
            Return
        End If

        If MessageBox.Show("作废后将不能还原，请问确定要作废吗？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            If TMS.GUI.LogixConnector.UIProxy.ExecuteNonQuerySQL("TaxInvoice", "RevokeTax", taxdata("TAX_INVOICE_ID").ToString) Then
                AlertControl1.Show(Me, "", "发票已作废")
                LoadData()
            Else
                AlertControl1.Show(Me, "", "作废失败或者已经核销过的数据就不可操作")
            End If
        End If
    End Sub


    Private Sub btnAttachment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAttachment.Click
        QUANEREL.Common.CommonHelper.MenuButtonClick(btnAttachment, cm)
    End Sub

    Private Sub miLook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miLook.Click
        Dim _itemid As String = ds.Tables("ACC_TAX_INVOICE").Rows(0).Item("TAX_INVOICE_ID").ToString
        Dim thefrm As New frmCarAttachment2
        thefrm.Text = "查看附件"
        thefrm.ItemId = _itemid
        thefrm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Uploads a file as an attachment of this invoice. Example: "report.pdf" is stored as
    ''' \Attachment\&lt;new id&gt;.pdf. It is recorded with name "report" and type "pdf".
    ''' </summary>
    Private Sub miMenul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miMenul.Click
        Dim _itemid As String = ds.Tables("ACC_TAX_INVOICE").Rows(0).Item("TAX_INVOICE_ID").ToString
        Dim dlg As New OpenFileDialog
        Dim fpath As String
        Dim fname As String
        Dim newid As String
        Dim f1name As String
        Dim ftype As String

        If dlg.ShowDialog = DialogResult.OK Then
            fpath = dlg.FileName
            fname = IO.Path.GetFileName(fpath)
            newid = TMS.GUI.LogixConnector.UIProxy.GetPKID()
            f1name = IO.Path.GetFileNameWithoutExtension(fname)
            ftype = IO.Path.GetExtension(fname).TrimStart("."c)

            ' The same new id names both the stored file and the ifm_car_attachment row, which
            ' links the two.
            If TMS.GUI.LogixConnector.UIProxy.UploadFile(fpath, "\Attachment\" & newid & "." & ftype) Then
                If TMS.GUI.LogixConnector.UIProxy.ExecuteNonQuerySQL("CommonBiz", "ExeSql", "insert into ifm_car_attachment values('" & newid.Replace("'", "''") & "','" & _itemid.Replace("'", "''") & "','" & f1name.Replace("'", "''") & "','" & ftype.Replace("'", "''") & "')") Then
                    AlertControl1.Show(Me, "", "上传完成")
                Else
                    MessageBox.Show("数据库写入失败", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                MessageBox.Show("上传失败", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    Private Sub CRefreshButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CRefreshButton1.Click
        GetHx()
    End Sub

    Private Sub GetHx()
        Dim condition As String = ""
        Dim invoiceTaxId As String = ds.Tables("ACC_TAX_INVOICE").Rows(0).Item("TAX_INVOICE_ID").ToString

        If invoiceTaxId <> "" Then
            ' The (+) outer join keeps clearing-history rows that have no matching acc_receive
            ' row. Their receipt columns then come back empty.
            condition = "select acc_receive.apply_no,acc_receive.create_by,acc_receive.create_date,acc_receive.receive_date,acc_receive.amount,ACC_CLEAR_HISTORY.tax_amount," & _
                             "ACC_CLEAR_HISTORY.clear_amount,ACC_CLEAR_HISTORY.clear_date,ACC_CLEAR_HISTORY.clear_by " & _
                    "from  acc_receive,ACC_CLEAR_HISTORY " & _
                     "where acc_receive.receive_id(+) = ACC_CLEAR_HISTORY.receive_id and acc_clear_history.tax_invoice_id= '" & invoiceTaxId.Replace("'", "''") & "'"
            Dim tempds As DataSet = QUANEREL.Common.CommonHelper.GetDataBySql(condition, "t1")

            grdHX.DataSource = tempds.Tables(0)
        Else
            ' An invoice without an id has no clearing history, so the grid is emptied.
            grdHX.DataSource = Nothing
        End If

    End Sub


    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The apply-for-invoice text is filled only when the tax number is still empty, so it
        ' never overwrites an entered number.
        If edtTaxNo.Enabled And edtTaxNo.Text = "" Then edtTaxNo.Text = "申请开票"
    End Sub

    Private Sub CButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton2.Click
        Dim thisid As String = ds.Tables("ACC_TAX_INVOICE").Rows(0).Item("TAX_INVOICE_ID").ToString
        Dim idLiteral As String = "'" & thisid.Replace("'", "''") & "'"

        ' Recomputes the cleared and uncleared totals from acc_clear_history. An invoice with no
        ' history gets 0 cleared and its full amount uncleared.
        TMS.GUI.LogixConnector.UIProxy.ExeSql("update acc_tax_invoice set clear_amount = (select nvl(sum(clear_amount),0) from acc_clear_history where tax_invoice_id = acc_tax_invoice.tax_invoice_id), no_clear_amount = amount - (select nvl(sum(clear_amount),0) from acc_clear_history where tax_invoice_id = acc_tax_invoice.tax_invoice_id)  where acc_tax_invoice.tax_invoice_id  = " & idLiteral)
        ' These two updates read NO_CLEAR_AMOUNT as written just above, so they must run after it.
        ' Example: amount 1000 with 1000 cleared gives 0, fully cleared. With 400 cleared it gives
        ' 600, not cleared.
        TMS.GUI.LogixConnector.UIProxy.ExeSql("update acc_tax_invoice  set clear_status = '全部核销' where NO_CLEAR_AMOUNT =0 and acc_tax_invoice.tax_invoice_id  = " & idLiteral)
        ' nvl makes an empty uncleared amount count as 0, so that row gets neither status. A
        ' negative amount keeps its old status too. ds is not reloaded here.
        TMS.GUI.LogixConnector.UIProxy.ExeSql("update acc_tax_invoice  set clear_status = '未核销' where nvl(NO_CLEAR_AMOUNT,0) >0 and acc_tax_invoice.tax_invoice_id  = " & idLiteral)
    End Sub

    Private Sub CButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton3.Click
        If ds.Tables("ACC_TAX_INVOICE").GetChanges() IsNot Nothing Then
            AlertControl1.Show(Me, "", "请先保存")
            Return
        End If

        ' Same flow as CButton1_Click, but for ACC_SHORT_ORDER rows chosen in frmTaxAddDaoku.
        Dim _frm As New frmTaxAddDaoku
        If _frm.ShowDialog() = DialogResult.OK Then
            Dim newT As DataSet
            Dim tempstr As String = ""
            Dim tempcounter As Integer = 0
            Dim _idx As Integer = 0

            For Each selid As String In _frm.ids.Split(",")

                tempstr += "," & selid
                tempcounter += 1
                _idx += 1
                If tempcounter > 950 Or _idx = _frm.ids.Split(",").Length Then
                    tempstr = tempstr.Remove(0, 1)
                    ' getGridData takes the table name directly, so no renaming is needed before
                    ' the merge.
                    newT = QUANEREL.Common.CommonHelper.getGridData(grdDaoku.SQL, " AND ACC_SHORT_ORDER.CAR_ID IN (" & tempstr & ")", "ACC_SHORT_ORDER")
                    For Each dr As DataRow In newT.Tables(0).Rows
                        dr("TAX_ID") = ds.Tables("ACC_TAX_INVOICE").Rows(0).Item("TAX_INVOICE_ID")
                    Next
                    ds.Tables("ACC_SHORT_ORDER").Merge(newT.Tables(0))

                    tempstr = ""
                    tempcounter = 0
                End If
            Next

            CSaveButton1_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Same flow as CButton5_Click, but for the selected ACC_SHORT_ORDER rows of grdDaoku.
    ''' </summary>
    Private Sub CButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton4.Click
        If ds.Tables("ACC_TAX_INVOICE").GetChanges() IsNot Nothing Then
            AlertControl1.Show(Me, "", "请先保存")
            Return
        End If

        Dim tempstr As String = ""
        Dim tempcounter As Integer = 0
        Dim _idx As Integer = 0
        Dim drs As DataRow() = QUANEREL.Common.CommonHelper.GetMultiSelectedDataRow(grdDaoku)
        If drs Is Nothing Then Return
        For Each dr As DataRow In drs
            tempstr += ",'" & dr("CAR_ID").ToString.Replace("'", "''") & "'"
            tempcounter += 1
            _idx += 1
            If _idx = drs.Length Or tempcounter > 950 Then
                tempstr = tempstr.Remove(0, 1)
                TMS.GUI.LogixConnector.UIProxy.ExeSql("update ACC_SHORT_ORDER set tax_id = null where car_id in (" & tempstr & ")")
                tempcounter = 0
                tempstr = ""
            End If
        Next
        For index As Integer = drs.Length - 1 To 0 Step -1
            drs(index).Delete()
        Next
        ' Drops the deleted rows without turning them into deletions for the save below.
        ds.Tables("ACC_SHORT_ORDER").AcceptChanges()

        CSaveButton1_Click(Nothing, Nothing)
    End Sub
End Class
