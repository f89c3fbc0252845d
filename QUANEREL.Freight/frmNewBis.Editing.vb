' Edits one vehicle record held as the first row of the D_VIN table in the shared dataset ds, with
' its pre-list legs, trades and extra charges merged in as further named tables. EditData loads an
' existing record and NewData builds a blank one, and one of them must run before the form loads,
' because Load calls BindData, which reads D_VIN row 0. Picker dialogs write customer, contact,
' address and tax values straight into that row. Save normalises the VIN, checks required fields
' and sends the whole dataset, while the two split actions build separate datasets of pre-list
' rows.
Imports TMS.GUI.LogixConnector
Imports TMS.Model

Partial Public Class frmNewBis
    Inherits TMS.GUI.Control.CBaseForm

    ''' <summary>
    ''' InitControl fills the brand list and BindData sets edtBrand's value, so refreshCarModel runs
    ''' last to read that bound brand.
    ''' </summary>
    Private Sub frmChaoqi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitControl()
        BindData()
        refreshCarModel()
    End Sub

    Private Sub InitControl()
        ' Clearing first stops repeated calls from duplicating brands, and the list is read from
        ' dtBrand, so that table must already be filled.
        edtBrand.Properties.Items.Clear()
        For Each Dr As DataRow In dtBrand.Rows
            edtBrand.Properties.Items.Add(Dr("BRAND").ToString)
        Next
        QUANEREL.Common.CommonHelper.InitComboBoxEdit(XtraTabPage1)
    End Sub

    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCloseButton1.Click
        Me.Close()
    End Sub

    Public Sub EditData(ByVal id As String)

        ' id is placed unquoted into every filter and query below, so it has to be a bare numeric
        ' key.
        ds = UIProxy.GetDataSet("D_VIN", " and VIN_ID = " + id)

        ' The Oracle (+) outer join keeps pre-list rows that have no transport job yet, leaving
        ' the job columns null for them.
        Dim sql As String = "select ifm_job_trans.trans_date,ifm_job_trans.truck_no,ifm_job_trans.trans_no ,IFM_JOB_TRANS.STATUS,IFM_JOB_TRANS.APPROVE_STATUS,ifm_job_trans.driver ,ifm_pre_list.* " & _
                    "from ifm_pre_list,ifm_job_trans where ifm_pre_list.trans_id = ifm_job_trans.trans_id(+) " & _
                    "AND ifm_pre_list.vin_id = " + id
        ' Merging under the name IFM_PRE_LIST gives the table that refreshTrans later removes and
        ' reloads.
        ds.Merge(QUANEREL.Common.CommonHelper.GetDataBySql(sql, "IFM_PRE_LIST"))
        ds.Merge(UIProxy.GetDataSet("ACC_TRADE", " and VIN_ID=" & id))
        ' The same outer join keeps charges that have no tax invoice, with INVOICE_NO and
        ' CLEAR_STATUS left null.
        sql = "select D_VIN_CHARGE.*,ACC_TAX_INVOICE.INVOICE_NO,ACC_TAX_INVOICE.CLEAR_STATUS from D_VIN_CHARGE,ACC_TAX_INVOICE " & _
                    "WHERE  D_VIN_CHARGE.TAX_ID =ACC_TAX_INVOICE.TAX_INVOICE_ID(+) AND D_VIN_CHARGE.VIN_ID = " + id
        ds.Merge(QUANEREL.Common.CommonHelper.GetDataBySql(sql, "D_VIN_CHARGE"))
    End Sub
    Public Sub NewData()
        ' The always-false filter returns no rows but brings the D_VIN columns, so a new row can
        ' be built from the schema.
        ds = UIProxy.GetDataSet("D_VIN", " and 1=0")
        Dim dr As DataRow = ds.Tables(0).NewRow
        dr("CREATE_BY") = UserInfo.userName
        dr("CREATE_DATE") = UIProxy.GetAppServerDateTime
        dr("VIN_ID") = UIProxy.GetPKID()
        dr("ORDER_DATE") = UIProxy.GetAppServerDateTime
        ' ORDER_NO is the client date as eight yyyyMMdd digits followed by the new key, so a key
        ' of 1234 gives those eight digits and then 1234.
        dr("ORDER_NO") = Date.Now.ToString("yyyyMMdd") & dr("VIN_ID").ToString
        ds.Tables(0).Rows.Add(dr)
        ' Querying with the new key yields an empty IFM_PRE_LIST table with the joined columns, so
        ' the grid and refreshTrans find the table they expect.
        Dim sql As String = "select ifm_job_trans.trans_date,ifm_job_trans.truck_no,ifm_job_trans.trans_no,IFM_JOB_TRANS.STATUS,IFM_JOB_TRANS.APPROVE_STATUS ,ifm_job_trans.driver ,ifm_pre_list.* " & _
            "from ifm_pre_list,ifm_job_trans where ifm_pre_list.trans_id = ifm_job_trans.trans_id(+) " & _
            "AND ifm_pre_list.vin_id = " + dr("VIN_ID").ToString
        ds.Merge(QUANEREL.Common.CommonHelper.GetDataBySql(sql, "IFM_PRE_LIST"))
        ' An empty D_VIN_CHARGE table lets RefreshHuizong's Compute run for a new record;
        ' ACC_TRADE is not loaded on this path.
        ds.Merge(UIProxy.GetDataSet("D_VIN_CHARGE", " and 1=0"))
    End Sub
    Public Sub BindData()

        ' BindFields ties the controls to ds, so edits made in the form change the D_VIN row that
        ' Save checks.
        BindFields(Me, ds)
        If ds.Tables("D_VIN").Rows(0).Item("CREATE_BY").ToString <> UserInfo.userName Then
        End If

        RefreshHuizong()

    End Sub

    Private Sub RefreshHuizong()
        ' With no charge rows, SUM gives DBNull and the second amount shows as empty text.
        lblRes.Text = "应收运费：" & ds.Tables("D_VIN").Rows(0).Item("AMOUNT").ToString & "元，其他应收费用：" & ds.Tables("D_VIN_CHARGE").Compute("SUM(AMOUNT)", "1=1").ToString

    End Sub
    Private Sub CButtonEdit3_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles edtCustomer.ButtonClick
        Dim fm As New QUANEREL.Common.frmSelectAccounts
        ' Only accounts flagged as customers are offered, and only a Yes result sets the name and
        ' then copies that account's tax fields.
        fm.Limit = " and customer = 1 "
        If fm.ShowDialog = Windows.Forms.DialogResult.Yes Then
            edtCustomer.EditValue = fm.AccountsSName
            RefreshTax()
        End If
    End Sub


    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        ds.Tables("D_VIN").Rows(0).Item("VIN") = ds.Tables("D_VIN").Rows(0).Item("VIN").ToString.ToUpper.Replace("O", "0").Replace("I", "1")

        If ds.Tables("D_VIN").Rows(0).Item("CUSTOMER").ToString = "" Then
            MessageBox.Show("客户信息为空，不能保存")
            Exit Sub
        End If
        If ds.Tables("D_VIN").Rows(0).Item("VIN").ToString.Trim = "" Then
            MessageBox.Show("车架号为空，不能保存")
            Exit Sub
        End If
        ' UpdateDataSet sends every table in ds, and AcceptChanges runs only on success, so a
        ' failed save keeps the rows marked changed for another try.
        If UIProxy.UpdateDataSet(ds) Then
            ds.AcceptChanges()
            AlertControl1.Show(Me, "", "保存成功")
            RefreshHuizong()
        End If
    End Sub

    Private Sub CButtonEdit3_ButtonClick_1(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles edtCusMan.ButtonClick
        ' The contact picker is keyed by the customer name, so nothing opens while that field is
        ' blank.
        If edtCustomer.Text.Trim = "" Then Exit Sub
        Dim fm As New frmSelectCustomerContact
        fm.sname = edtCustomer.Text
        If fm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            edtCusMan.EditValue = fm.selMan
            edtCusTel.EditValue = fm.selTel
        End If
    End Sub

    Private Sub RefreshTax()
        If edtCustomer.Text = "" Then Exit Sub
        ' Quotes in the name are doubled to keep it inside the SQL literal, and rownum = 1 picks a
        ' single account when several share the short name; its TAX_RATE is stored as TAX_NUM.
        Dim tax As DataTable = UIProxy.GetDataSet("S_ACCOUNTS", " AND accounts_id = (select accounts_id from s_accounts where accounts_sname = '" & edtCustomer.Text.Replace("'", "''") & "' and rownum = 1)  ").Tables(0)
        Dim dr_vin As DataRow = tax.Rows(0)
        ds.Tables("D_VIN").Rows(0).Item("HUI_TYPE") = dr_vin("HUI_TYPE")
        ds.Tables("D_VIN").Rows(0).Item("TAX_NUM") = dr_vin("TAX_RATE")
        ds.Tables("D_VIN").Rows(0).Item("TAX_TYPE") = dr_vin("TAX_TYPE")
    End Sub

    Private Sub CButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton2.Click
        refreshTrans()
    End Sub

    Private Sub refreshTrans()
        ' Removing the old table first matters because merging into it would combine the fresh
        ' rows with the stale ones instead of replacing them.
        Dim sql As String = "select ifm_job_trans.trans_date,ifm_job_trans.truck_no,ifm_job_trans.trans_no,IFM_JOB_TRANS.STATUS,IFM_JOB_TRANS.APPROVE_STATUS ,ifm_job_trans.driver ,ifm_pre_list.* " & _
        "from ifm_pre_list,ifm_job_trans where ifm_pre_list.trans_id = ifm_job_trans.trans_id(+) " & _
        "AND ifm_pre_list.vin_id = " + ds.Tables("D_VIN").Rows(0).Item("VIN_ID").ToString & " order by ifm_pre_list.order_date "
        ds.Tables.Remove("IFM_PRE_LIST")
        ds.Merge(QUANEREL.Common.CommonHelper.GetDataBySql(sql, "IFM_PRE_LIST"))
        ' The grid is rebound because the merge created a new table object.
        grdVin.DataSource = ds.Tables("IFM_PRE_LIST")
    End Sub

    '拆返程
    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        ' The vehicle row must be saved (Unchanged) so the values copied into the new job match
        ' what the database holds.
        If ds.Tables("D_VIN").Rows(0).RowState <> DataRowState.Unchanged Then
            MessageBox.Show("数据有变动，请先保存")
            Exit Sub
        End If

        Dim dr_vin As DataRow = ds.Tables("D_VIN").Rows(0)
        Dim new_trans_id As String = UIProxy.GetPKID
        Dim ds_new As New DataSet
        Dim f As New frmTransEdit
        f.Show()
        f.BindData(ds_new)

        ' The job and pre-list rows are built from ds_new's IFM_JOB_TRANS and IFM_PRE_LIST tables,
        ' so f.BindData has to have created both.
        Dim dr_trans As DataRow = ds_new.Tables("IFM_JOB_TRANS").NewRow
        dr_trans("TRANS_ID") = new_trans_id
        dr_trans("CREATE_DATE") = UIProxy.GetAppServerDateTime
        dr_trans("CREATE_BY") = UserInfo.userName
        dr_trans("TRANS_DATE") = UIProxy.GetAppServerDateTime
        dr_trans("STATUS") = "未发送"
        ds_new.Tables("IFM_JOB_TRANS").Rows.Add(dr_trans)



        ' The pre-list row joins the new job through new_trans_id and the vehicle through VIN_ID,
        ' taking route, VIN and dates from the vehicle, with freight AMOUNT as UNIT_RATE and
        ' REQ_SEND_DATE as REQ_ARRIVE_DATE.
        Dim dr As DataRow = ds_new.Tables("IFM_PRE_LIST").NewRow
        dr("CAR_ID") = UIProxy.GetPKID
        dr("TRANS_ID") = new_trans_id
        dr("VIN_ID") = dr_vin("VIN_ID")
        dr("CUSTOMER") = dr_vin("CUSTOMER")
        dr("BRAND") = dr_vin("BRAND")
        dr("CAR_MODEL") = dr_vin("CAR_MODEL")

        dr("POL") = dr_vin("POL")
        dr("VIN") = dr_vin("VIN")
        dr("FROM_CITY") = dr_vin("POL_CITY")
        dr("DEL") = dr_vin("DEL")
        dr("TO_CITY") = dr_vin("DEL_CITY")

        dr("MANUAL_CREATE_DATE") = UIProxy.GetAppServerDateTime
        dr("B_CONFIRM") = -1

        dr("ORDER_DATE") = dr_vin("ORDER_DATE")
        dr("WORK_NO") = dr_vin("WORK_NO")
        dr("UNIT_RATE") = dr_vin("AMOUNT")
        dr("REQ_ARRIVE_DATE") = dr_vin("REQ_SEND_DATE")
        dr("CREATE_BY") = UserInfo.userName

        ds_new.Tables("IFM_PRE_LIST").Rows.Add(dr)

    End Sub

    '分段
    Private Sub CButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Unsaved edits stop the split, so the segment is based on the stored vehicle values.
        If ds.Tables("D_VIN").Rows(0).RowState <> DataRowState.Unchanged Then
            MessageBox.Show("数据有变动，请先保存")
            Exit Sub
        End If

        Dim vin_id As String = ds.Tables("D_VIN").Rows(0).Item("VIN_ID").ToString
        Dim f As New frmFenDuan
        f.vin_id = vin_id
        ' Only an OK result creates a segment: route and order date come from the first row of
        ' f.dtVin, while customer and brand come from the vehicle row.
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim dr_vin As DataRow = ds.Tables("D_VIN").Rows(0)
            Dim dr_fenduan As DataRow = f.dtVin.Rows(0)

            ' The empty query supplies the IFM_PRE_LIST schema for a standalone segment row saved
            ' apart from ds.
            Dim ds_new As DataSet = UIProxy.GetDataSet("IFM_PRE_LIST", " and 1=0")

            Dim dr As DataRow = ds_new.Tables("IFM_PRE_LIST").NewRow
            dr("CAR_ID") = UIProxy.GetPKID
            dr("VIN_ID") = dr_vin("VIN_ID")
            dr("CUSTOMER") = dr_vin("CUSTOMER")
            dr("BRAND") = dr_vin("BRAND")

            dr("POL") = dr_fenduan("POL")
            dr("FROM_CITY") = dr_fenduan("POL_CITY")
            dr("DEL") = dr_fenduan("DEL")
            dr("TO_CITY") = dr_fenduan("DEL_CITY")


            dr("MANUAL_CREATE_DATE") = UIProxy.GetAppServerDateTime
            dr("B_CONFIRM") = -1

            dr("ORDER_DATE") = dr_fenduan("ORDER_DATE")
            dr("CREATE_BY") = UserInfo.userName

            ds_new.Tables("IFM_PRE_LIST").Rows.Add(dr)

            ' A failed save shows a message and leaves the form unchanged; on success the legs tab
            ' opens and refreshTrans reloads so the new segment appears.
            If Not UIProxy.UpdateDataSet(ds_new) Then
                MessageBox.Show("保存失败，请检查网络情况，并重试")
                Exit Sub
            End If
            ds_new.AcceptChanges()
            AlertControl1.Show(Me, "", "已创建分段指令")
            XtraTabControl1.SelectedTabPage = XtraTabPage2
            refreshTrans()

        End If
    End Sub


    Private Sub CButtonEdit1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles CButtonEdit1.ButtonClick
        If edtCustomer.Text = "" Then Exit Sub
        Dim f As New frmSelectCustomerAddress
        f.sname = edtCustomer.Text
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then
            With ds.Tables("D_VIN").Rows(0)
                .Item("POL") = f.selAddress
                .Item("POL_SHEN") = f.selShen
                .Item("POL_CITY") = f.selCity
                .Item("POL_QU") = f.selQu
                .Item("POL_ADDRESS") = f.selDesc
                .Item("POL_MAN") = f.selMan
                .Item("POL_TEL") = f.selTel
            End With
        End If
    End Sub

    Private Sub CButtonEdit2_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles CButtonEdit2.ButtonClick
        If edtCustomer.Text = "" Then Exit Sub

        Dim f As New frmSelectCustomerAddress
        f.sname = edtCustomer.Text
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then
            With ds.Tables("D_VIN").Rows(0)
                .Item("DEL") = f.selAddress
                .Item("DEL_SHEN") = f.selShen
                .Item("DEL_CITY") = f.selCity
                .Item("DEL_QU") = f.selQu
                .Item("DEL_ADDRESS") = f.selDesc
                .Item("DEL_MAN") = f.selMan
                .Item("DEL_TEL") = f.selTel
            End With
        End If
    End Sub

    Private Sub CButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The row comes from grdVin, whose source is ds's IFM_PRE_LIST, so saving ds sends the
        ' delete to the database.
        Dim dr As DataRow = QUANEREL.Common.CommonHelper.GetSelectDataRow(grdVin)
        If dr Is Nothing Then Exit Sub
        If MessageBox.Show("要删除所选" & dr("DEL").ToString & "分段吗？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            ' Only a segment not yet tied to a transport job is deleted; a row with TRANS_ID set
            ' is left alone after the confirmation.
            If dr("TRANS_ID").ToString = "" Then
                dr.Delete()
                If UIProxy.UpdateDataSet(ds) Then
                    ds.AcceptChanges()
                    AlertControl1.Show(Me, "", "已删除")
                End If
            End If
        End If
    End Sub

    Private Sub edtBrand_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edtBrand.EditValueChanged
        refreshCarModel()
    End Sub

    Private Sub refreshCarModel()
        ' Clearing first leaves the model list empty for a blank or unknown brand; a known brand's
        ' INTER_ID, with quotes doubled, selects its models.
        edtCarModel.Properties.Items.Clear()
        If edtBrand.Text = "" Then Exit Sub
        If dtBrand.Select("BRAND='" & edtBrand.Text.Replace("'", "''") & "'").Length > 0 Then
            Dim brand_id As String = dtBrand.Select("BRAND='" & edtBrand.Text.Replace("'", "''") & "'")(0).Item("INTER_ID").ToString
            Dim dt As DataTable = UIProxy.GetDataSet("S_BRAND_MODEL", " and BRAND_ID='" & brand_id.Replace("'", "''") & "'").Tables(0)
            For Each dr As DataRow In dt.Rows
                edtCarModel.Properties.Items.Add(dr("CAR_MODEL").ToString)
            Next
        End If
    End Sub
End Class
