' Payment-details dialog that binds its fields to the caller-supplied DataSet on load and
' pre-fills the payer with the current user and the date with app-server time. It lists the banks
' from S_BANK, with selection enabled only when the bank-flow config is ON; Confirm returns OK,
' and Cancel blanks the fields first.
Imports TMS.GUI.LogixConnector
Imports TMS.Model
Public Class frmExpPay
    ''' <summary>
    ''' Must be set before the form is shown, because Load binds to it.
    ''' </summary>
    Public ds As DataSet
    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub frmHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        BindFields(Me, ds)
        edtPAY_BY.EditValue = TMS.Model.UserInfo.userName
        edtPAY_DATE.EditValue = UIProxy.GetAppServerDateTime

        edtBank.Properties.Items.Clear()
        Dim dt As DataTable = UIProxy.GetDataSet("S_BANK", " AND 1=1 ").Tables(0)
        For Each dr As DataRow In dt.Rows
            ' BANK_NAME and BANK_NO are joined with no separator, then a space and COMPANY_NAME;
            ' the item's value is BANK_NO alone.
            Dim bankFull As String = dr.Item("BANK_NAME").ToString & dr.Item("BANK_NO").ToString & " " & dr.Item("COMPANY_NAME").ToString
            edtBank.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem(bankFull, dr.Item("BANK_NO").ToString))
        Next
        Try
            Dim bank As String = CommonHelper.GetGmConfig(GmConfig.启用银行流水)
            ' ToUpper makes "on" or "On" match too; any other value disables the bank list.
            If bank.ToUpper = "ON" Then
                edtBank.Enabled = True
            Else
                edtBank.Enabled = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        ' Date, number and payer are reset to DBNull before the dialog closes.
        edtPAY_DATE.EditValue = DBNull.Value
        edtPAY_NO.EditValue = DBNull.Value
        edtPAY_BY.EditValue = DBNull.Value
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
