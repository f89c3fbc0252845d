Imports TMS.GUI.Control

Imports TMS.GUI.LogixConnector
Imports QUANEREL.Common
''' <summary>
''' A dialog that collects a customer and a brand and can prefill POL and from-city before the
''' caller reads its DialogResult. The public customer field is copied into the customer editor on
''' load. Each change of the customer text reloads the brand list from s_accounts_brand via the
''' customer's short name. Choosing a brand looks up that customer-brand row to fill POL and
''' from-city. OK insists on both customer and brand unless chk1 is checked.
''' </summary>
Public Class frmImpZhen
    Inherits TMS.GUI.Control.CBaseForm
    ''' <summary>
    ''' Must be set before the form loads; it only seeds the editor and is not updated from later
    ''' edits.
    ''' </summary>
    Public customer As String = ""
    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click

        ' With chk1 checked, both checks are skipped and OK is returned even with empty fields.
        If chk1.Checked = False Then

            If Me.edtCustomer.Text = "" Then

                MessageBox.Show("请录入客户名称")
                Exit Sub
            ElseIf Me.edtBrand.Text = "" Then
                MessageBox.Show("请录入品牌")
                Exit Sub
            End If
   
        End If
        DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmImpZhen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        CommonHelper.InitComboBoxEdit(Me)

        ' Assigning the text can raise edtCustomer's change handler, which fills the brand list
        ' for this customer.
        If customer <> "" Then
            Me.edtCustomer.Text = customer
        End If



    End Sub

    Private Sub edtCustomer_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edtCustomer.EditValueChanged
        InitBrand()
    End Sub
    Private Sub InitBrand()
        Dim customer As String
        customer = edtCustomer.Text
        ' The brand text is emptied too, so a brand from the previous customer never survives a
        ' customer change.
        edtBrand.Properties.Items.Clear()
        edtBrand.Text = ""
        ' Single quotes are doubled for the SQL literal, e.g. O'Neil becomes O''Neil.
        Dim dtBrand As DataTable = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", New Object() {"select brand from s_accounts_brand where accounts_id = (select accounts_id from s_accounts where s_accounts.ACCOUNTS_SNAME = '" & Replace(customer, "'", "''") & "' )"}).Tables(0)
        For Each r As DataRow In dtBrand.Rows
            edtBrand.Properties.Items.Add(r("BRAND").ToString)
        Next
    End Sub

    Private Sub edtBrand_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edtBrand.SelectedIndexChanged
        Dim customer As String
        Dim BRAND As String
        customer = edtCustomer.Text
        BRAND = edtBrand.Text
        Dim dt As DataTable = UIProxy.GetDataSet("s_accounts_brand", " and  accounts_id = (select accounts_id from s_accounts where s_accounts.ACCOUNTS_SNAME = '" & Replace(customer, "'", "''") & "' ) and brand = '" & Replace(BRAND, "'", "''") & "'").Tables(0)
        ' Only the first matching row is used; with no match, POL and from-city keep their earlier
        ' values.
        If dt.Rows.Count > 0 Then
            edtPol.Text = dt.Rows(0).Item("POL").ToString
            edtFromCity.Text = dt.Rows(0).Item("FROM_CITY").ToString
        End If

    End Sub
End Class
