' A dialog that collects a transport date, an order date, a driver and a batch of vehicle rows,
' and returns them to the caller through the public dtNew and app_user_id fields. Choosing a
' customer reloads its brand and warehouse choices from the database. Choosing a driver fills in
' the driver, truck and group fields. Confirm returns OK only when both dates are set and dtNew
' holds at least one row.
Imports TMS.GUI.LogixConnector
Imports QUANEREL.Common

Public Class frmZi

    Dim dtTruck As DataTable = UIProxy.GetDataSet("IFM_TRUCK_DRIVER", " AND 1=1 ").Tables(0)
    ''' <summary>
    ''' Loaded once when the form is built, so drivers added later stay unseen until the form is
    ''' reopened. B_APP is worked out in SQL from app_user_id &gt; 0. The lookup below searches this
    ''' table by INTER_ID.
    ''' </summary>
    Dim dtDriverList As DataTable = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", "select ifm_truck_driver.*,case when app_user_id>0 then '已绑定' else '' end B_APP from ifm_truck_driver order by seq_no ").Tables(0)
    ''' <summary>
    ''' Public so the caller can read the vehicle rows after the dialog returns OK. Columns added by
    ''' name alone are String, so edit values are stored as text.
    ''' </summary>
    Public dtNew As DataTable

    ''' <summary>
    ''' Empty means the selected driver has no app user. It is set only when APP_USER_ID parses
    ''' above zero.
    ''' </summary>
    Public app_user_id As String = ""
    Dim groupName As String = CommonHelper.GetGmConfig(GmConfig.派单群聊名)
    ''' <summary>
    ''' InitDt must run before any add or delete handler touches dtNew.
    ''' </summary>
    Private Sub frmZi_Load(sender As Object, e As EventArgs) Handles Me.Load
        InitControl()
        InitDt()
        CommonHelper.InitTScomboBoxEdit(edtCustomer, edtCustomer.TypeCode)
    End Sub

    Private Sub InitControl()

        Dim dtDriver As DataTable = dtDriverList
        edtSelDriver.Properties.DataSource = dtDriver
        edtTransDate.EditValue = Date.Today
        edtOrderDate.EditValue = Date.Today
    End Sub

    Sub InitDt()
        ' Each call replaces the table, dropping any rows already added.
        dtNew = New DataTable
        dtNew.Columns.Add("CUSTOMER")
        dtNew.Columns.Add("BRAND")
        dtNew.Columns.Add("DEL")
        dtNew.Columns.Add("CAR_MODEL")
        dtNew.Columns.Add("POL")
        ' DO holds the link text shown in the grid's delete column.
        dtNew.Columns.Add("DO")

    End Sub

    Private Sub CCancelButton1_Click(sender As Object, e As EventArgs) Handles CCancelButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub CConfirmButton1_Click(sender As Object, e As EventArgs) Handles CConfirmButton1.Click
        ' Each failed check returns without setting DialogResult, so the dialog stays open.
        If edtTransDate.Text = "" Then
            MessageBox.Show("请录入运输日期")
            Return
        End If
        If edtOrderDate.Text = "" Then
            MessageBox.Show("请录入客户下单日期")
            Return
        End If
        If dtNew.Rows.Count = 0 Then
            MessageBox.Show("请加入商品车")
            Return
        End If
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub CButton3_Click(sender As Object, e As EventArgs) Handles btnAddCar.Click
        If edtCustomer.Text = "" Then
            MessageBox.Show("请填写客户名称")
            Return
        End If
        ' Val gives 0 for blank or non-numeric text, so no rows are added; "3" runs i = 0 to 2 and
        ' adds three identical rows.
        If Val(edtNum.Text) > 0 Then
            For i As Integer = 0 To Val(edtNum.Text) - 1
                Dim drr As DataRow = dtNew.NewRow
                drr("CUSTOMER") = edtCustomer.EditValue
                drr("DO") = "删除"
                drr("BRAND") = edtBrand.EditValue
                drr("DEL") = edtDel.EditValue
                drr("CAR_MODEL") = edtCarModel.EditValue
                drr("POL") = edtPol.EditValue
                dtNew.Rows.Add(drr)
            Next
        End If

        ' Rows are committed here so that a later Delete followed by AcceptChanges removes them
        ' from the table outright.
        dtNew.AcceptChanges()
        grdList.DataSource = dtNew

    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        ' Neither button sets a bound, so minus can go to zero or below, and the add button then
        ' adds nothing.
        edtNum.EditValue = Val(edtNum.Text) + 1
    End Sub

    Private Sub btnMinus_Click(sender As Object, e As EventArgs) Handles btnMinus.Click
        edtNum.EditValue = Val(edtNum.Text) - 1
    End Sub

    Private Sub RepositoryItemHyperLinkEdit1_Click(sender As Object, e As EventArgs) Handles RepositoryItemHyperLinkEdit1.Click
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(grdList)
        If dr Is Nothing Then
            Return
        End If
        ' Delete marks the committed row as Deleted, and AcceptChanges then removes it from dtNew.
        dr.Delete()
        dtNew.AcceptChanges()
    End Sub

    Private Sub edtCustomer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles edtCustomer.SelectedIndexChanged
        Dim custom As String = edtCustomer.Text

        ' Cleared first so the lists show only the newly chosen customer's values.
        edtPol.Properties.Items.Clear()
        edtDel.Properties.Items.Clear()
        edtBrand.Properties.Items.Clear()
        edtBrand.Text = ""
        ' Single quotes are doubled so the customer name stays inside the SQL literal.
        Dim dt_brand As DataTable = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", "select brand from s_accounts_brand where accounts_id = (select accounts_id from s_accounts where s_accounts.ACCOUNTS_SNAME = '" & custom.Replace("'", "''") & "' )").Tables(0)
        For Each itembrand As DataRow In dt_brand.Rows
            edtBrand.Properties.Items.Add(itembrand("BRAND").ToString)
        Next

        ' The (+) is Oracle outer-join syntax. The same warehouse list, ordered by wh_seq, fills
        ' both the POL and DEL choices.
        Dim dt As DataTable = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", "select WH_NAME from s_accounts_wh,s_accounts where s_accounts.accounts_id(+)=s_accounts_wh.accounts_id AND  s_accounts.ACCOUNTS_SNAME = '" & custom.Replace("'", "''") & "' order by wh_seq").Tables(0)
        For Each item As DataRow In dt.Rows
            edtPol.Properties.Items.Add(item("WH_NAME").ToString)
            edtDel.Properties.Items.Add(item("WH_NAME").ToString)
        Next

    End Sub

    Sub RefreshAppStatus()
        If app_user_id <> "" Then
            lblApp.Visible = True
        Else
            lblApp.Visible = False
        End If
    End Sub

    Private Sub edtSelDriver_EditValueChanged(sender As Object, e As EventArgs) Handles edtSelDriver.EditValueChanged
        ' A blank value or one with no matching INTER_ID goes to the Else branch, which clears
        ' every driver field.
        If edtSelDriver.EditValue IsNot Nothing AndAlso edtSelDriver.EditValue.ToString <> "" AndAlso dtDriverList.Select("INTER_ID='" & edtSelDriver.EditValue.ToString & "'").Length > 0 Then
            Dim dr_row As DataRow = dtDriverList.Select("INTER_ID='" & edtSelDriver.EditValue.ToString & "'")(0)
            edtDriver.EditValue = dr_row("DRIVER_NAME").ToString
            edtTruck.EditValue = dr_row("TRUCK_NO").ToString
            ' ORDER_TYPE "1" uses the supplier name; any other value uses the configured
            ' groupName.
            edtGroupName.EditValue = IIf(dr_row("ORDER_TYPE").ToString = "1", dr_row("SUPPLIER_NAME").ToString, groupName)
            edtTruckModel.EditValue = dr_row("TRUCK_MODEL").ToString
            app_user_id = If(Val(dr_row("APP_USER_ID").ToString) > 0, dr_row("APP_USER_ID").ToString, "")
        Else
            edtDriver.EditValue = ""
            edtTruck.EditValue = ""
            edtGroupName.EditValue = ""
            edtTruckModel.EditValue = ""
            app_user_id = ""
        End If
        ' Runs after both branches so lblApp always matches app_user_id.
        RefreshAppStatus()

    End Sub
End Class
