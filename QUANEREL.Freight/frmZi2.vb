''' <summary>
''' Builds a form over the rows of ifm_truck_driver with extra blank per-row columns (selection
''' flag, customer, brand, car model, counts, load and destination places, date) that the user fills
''' in. Load and Refresh both fill the customer list and then call LoadData, which replaces the
''' shared ds and rebinds the grid. A chosen customer drives the brand and warehouse lists, both in
''' the editors above the grid and in the grid's cell lists for the focused row. Selection buttons
''' set B_SEL, the fill buttons copy editor values into all rows or only selected ones, and the
''' confirm button checks both dates before closing with OK.
''' </summary>
Public Class frmZi2
    ''' <summary>
    ''' Holds the grid's table; the selection and fill handlers do nothing while it is Nothing.
    ''' </summary>
    Public ds As DataSet


    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        '获得客户
        Dim dt As DataTable = TMS.GUI.LogixConnector.UIProxy.GetDataSet("S_ACCOUNTS", " and customer = 1 ").Tables(0)
        ' Uses a filter fragment beginning with " and ", while Load runs a full SELECT; both give
        ' the same short-name list.
        repCustomer.Items.Clear()
        For Each dr As DataRow In dt.Rows
            repCustomer.Items.Add(dr("ACCOUNTS_SNAME").ToString)
        Next

        LoadData()
    End Sub

    Public Sub LoadData()
        QUANEREL.Common.CommonHelper.InitTScomboBoxEdit(edtCustomer, edtCustomer.TypeCode)

        ' Placeholder columns start each row at B_SEL 0, empty text, NULL counts and the
        ' database's current date, so every reload drops earlier entries.
        Dim myHTSql As String = "select ifm_truck_driver.*,0 AS B_SEL,'' AS CUSTOMER,'' AS BRAND,'' AS CAR_MODEL,NULL AS CAR_NUM,NULL AS BAN_NUM,'' AS POL,'' AS DEL,SYSDATE AS TRANS_DATE from ifm_truck_driver order by seq_no"

        ds = TMS.GUI.LogixConnector.UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", myHTSql)
        grdData.DataSource = ds.Tables(0)

    End Sub

    Private Sub frmZi2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '获得客户
        repCustomer.Items.Clear()
        Dim dsD As DataSet = TMS.GUI.LogixConnector.UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", "SELECT ACCOUNTS_SNAME FROM S_ACCOUNTS where customer=1")

        For Each dr1 As DataRow In dsD.Tables(0).Rows
            repCustomer.Items.Add(dr1("ACCOUNTS_SNAME").ToString)
        Next

        LoadData()
    End Sub

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        If ds Is Nothing Then
            Exit Sub
        End If
        '全選'
        For i As Integer = 0 To Me.grvData.DataRowCount - 1
            ' Walks rows by view handle from 0 to DataRowCount - 1, so it touches the rows the
            ' view currently holds.
            Dim DataG As DataRow = Me.grvData.GetDataRow(i)
            DataG("B_SEL") = 1
        Next

    End Sub

    Private Sub CButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton2.Click
        If ds Is Nothing Then
            Exit Sub
        End If
        '反選'
        For i As Integer = 0 To Me.grvData.DataRowCount - 1
            Dim DataG As DataRow = Me.grvData.GetDataRow(i)
            ' Inverts the flag: 0 becomes 1, 1 becomes 0, and blank text gives Val 0, so it
            ' becomes 1.
            DataG("B_SEL") = 1 - Val(DataG("B_SEL").ToString)
        Next
    End Sub

    Private Sub CButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton3.Click
        If ds Is Nothing Then
            Exit Sub
        End If
        '全部不選'
        For i As Integer = 0 To Me.grvData.DataRowCount - 1
            Dim DataG As DataRow = Me.grvData.GetDataRow(i)
            DataG("B_SEL") = 0
        Next

    End Sub

    Private Sub CButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton6.Click
        ' Stops at the first empty date with a message and leaves the form open; only when both
        ' are filled does it close with OK.
        If Me.edtTransDate.Text = "" Then
            MessageBox.Show("运输日期必填")
            Exit Sub
        End If
        If Me.edtOrderDate.Text = "" Then
            MessageBox.Show("下单日期必填")
            Exit Sub
        End If
        '創建自裝派車單'
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub edtCustomer_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles edtCustomer.SelectedIndexChanged
        Dim wh As String
        ' The customer short name is placed inside SQL literals with each quote doubled, so
        ' O'Brien becomes 'O''Brien'.
        wh = edtCustomer.Text
        '改變客戶
        edtPol.Properties.Items.Clear()
        ' Lists are cleared first so a new customer's items do not pile onto the old ones; only
        ' the brand text is reset.
        edtDel.Properties.Items.Clear()
        edtBrand.Properties.Items.Clear()
        edtBrand.Text = ""

        For Each dr As DataRow In TMS.GUI.LogixConnector.UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", "select brand from s_accounts_brand where accounts_id = (select accounts_id from s_accounts where s_accounts.ACCOUNTS_SNAME = '" & wh.Replace("'", "''") & "' )").Tables(0).Rows
            edtBrand.Properties.Items.Add(dr("BRAND").ToString)
        Next

        ' The same ordered warehouse names fill both the load-place and destination lists.
        For Each dr1 As DataRow In TMS.GUI.LogixConnector.UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", "select WH_NAME from s_accounts_wh,s_accounts where s_accounts.accounts_id(+)=s_accounts_wh.accounts_id AND  s_accounts.ACCOUNTS_SNAME = '" & wh.Replace("'", "''") & "' order by wh_seq").Tables(0).Rows


            edtPol.Properties.Items.Add(dr1("WH_NAME").ToString)
            edtDel.Properties.Items.Add(dr1("WH_NAME").ToString)

        Next
    End Sub

    Private Sub CButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton4.Click
        '快速录入
        If ds Is Nothing Then
            Exit Sub
        End If
        ' Overwrites every row in the table regardless of B_SEL.
        For Each dr_i As DataRow In ds.Tables(0).Rows
            dr_i("CUSTOMER") = edtCustomer.EditValue
            dr_i("BRAND") = edtBrand.EditValue
            dr_i("CAR_MODEL") = edtCarModel.EditValue
            dr_i("POL") = edtPol.EditValue
            dr_i("DEL") = edtDel.EditValue
            dr_i("CAR_NUM") = edtcarNum.EditValue
            dr_i("BAN_NUM") = edtBanNum.EditValue
        Next
    End Sub

    Private Sub CButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton5.Click
        '快速录入
        If ds Is Nothing Then
            Exit Sub
        End If
        For Each dr_i As DataRow In ds.Tables(0).Rows
            ' Only rows whose flag text is exactly "1" are filled, which matches what the
            ' select-all and invert buttons write.
            If dr_i("B_SEL").ToString = "1" Then
                dr_i("CUSTOMER") = edtCustomer.EditValue
                dr_i("BRAND") = edtBrand.EditValue
                dr_i("CAR_MODEL") = edtCarModel.EditValue
                dr_i("POL") = edtPol.EditValue
                dr_i("DEL") = edtDel.EditValue
                dr_i("CAR_NUM") = edtcarNum.EditValue
                dr_i("BAN_NUM") = edtBanNum.EditValue
            End If
        Next
    End Sub

    Private Sub grvData_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles grvData.FocusedRowChanged

        ' Row and column focus changes both rebuild the cell lists, so they follow the focused
        ' row's customer.
        refreshGridRep()
    End Sub

    Private Sub grvData_FocusedColumnChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles grvData.FocusedColumnChanged
        refreshGridRep()
    End Sub
    ''' <summary>
    ''' Reloads the grid's brand list and the shared address list, used by both POL and DEL, from
    ''' the focused row's CUSTOMER, running two queries each time one of those columns is focused.
    ''' </summary>
    Sub refreshGridRep()
        Dim dr As DataRow
        Dim sFieldName As String
        Dim fld As DevExpress.XtraGrid.Columns.GridColumn
        Dim sCustomer As String
        dr = QUANEREL.Common.CommonHelper.GetSelectDataRow(grdData)
        ' Nothing to rebuild without a selected row.
        If dr Is Nothing Then
            Exit Sub
        End If
        fld = grvData.FocusedColumn
        sFieldName = fld.FieldName
        Select Case sFieldName
            Case "BRAND", "POL", "DEL"
                Dim dr1, dr2 As DataRow

                ' A blank CUSTOMER matches no account, so both lists come back empty.
                sCustomer = dr("CUSTOMER").ToString
                repBrand.Items.Clear()
                RepAddress.Items.Clear()
                For Each dr1 In TMS.GUI.LogixConnector.UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", "select brand from s_accounts_brand where accounts_id = (select accounts_id from s_accounts where s_accounts.ACCOUNTS_SNAME = '" & sCustomer.Replace("'", "''") & "' )").Tables(0).Rows
                    repBrand.Items.Add(dr1("BRAND").ToString)
                Next

                For Each dr2 In TMS.GUI.LogixConnector.UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", "select WH_NAME from s_accounts_wh,s_accounts where s_accounts.accounts_id(+)=s_accounts_wh.accounts_id AND  s_accounts.ACCOUNTS_SNAME = '" & sCustomer.Replace("'", "''") & "' order by wh_seq").Tables(0).Rows


                    RepAddress.Items.Add(dr2("WH_NAME").ToString)


                Next

            ' Other columns leave the lists as they were.
            Case Else

        End Select
        '获得装车地，目的地

    End Sub

    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        ' Closes without the date checks.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
