' Lists the tax applications recorded against one invoice and lets the user add or withdraw them.
' The shared dataset is loaded by RefreshData, changed by either button, sent whole to
' SaveDataTMS, and reloaded only when the save reports success. InvoiceID and title must be set
' before the form loads.
Imports TMS.GUI.Control
Imports TMS.GUI.LogixConnector
Imports TMS.Model
Public Class frmTaxApply
    Public InvoiceID As String = ""
    ''' <summary>
    ''' Holds the current application rows; both buttons edit its first table in place before
    ''' saving.
    ''' </summary>
    Dim ds As DataSet
    Public title As String = ""
    Private Sub frmAmount_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RefreshData()
        edtTitle.EditValue = title
        QUANEREL.Common.CommonHelper.InitComboBoxEdit(Me)
    End Sub

    Private Sub RefreshData()
        ' Single quotes are doubled, so an ID like A'1 becomes A''1 inside the quoted filter.
        ds = UIProxy.ExecuteQuery("TaxApply", "GetListTMS", " AND INVOICE_ID = '" + Replace(InvoiceID, "'", "''") + "'")
        grdData.DataSource = ds.Tables(0)
    End Sub
    Private Sub btnCancelApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelApply.Click
        Dim row As DataRow
        row = QUANEREL.Common.CommonHelper.GetSelectDataRow(grdData)
        If row Is Nothing Then
            Exit Sub
        End If
        ' A row whose B_TAX is "1" is kept; any other value, including empty, allows removal.
        If row("B_TAX").ToString = "1" Then
            MessageBox.Show("已开票，无法撤销")
            Exit Sub
        End If
        ' Delete only marks the row, and the following save carries the deletion.
        row.Delete()
        If UIProxy.ExecuteNonQueryDS("CommonBiz", "SaveDataTMS", ds) Then
            RefreshData()
            MessageBox.Show("撤销成功")
        End If
    End Sub

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        ' Val yields 0 for blank or non-numeric text, so such amounts, zero or negatives do
        ' nothing and show no message.
        If Val(edtAmount.EditValue) > 0 Then
            If edtTitle.Text.Length = 0 Then
                MessageBox.Show("请录入开票抬头")
                Exit Sub
            End If
            If edtTaxType.Text.Length = 0 Then
                MessageBox.Show("请录入发票类型")
                Exit Sub
            End If

            Dim row As DataRow
            row = ds.Tables(0).NewRow
            ' The key comes from GetPKID and the date from the application server's clock.
            row("TAX_APPLY_ID") = UIProxy.GetPKID()
            row("INVOICE_ID") = Me.InvoiceID
            row("CREATE_BY") = UserInfo.userName
            row("CREATE_DATE") = UIProxy.GetAppServerDateTime()
            row("APPLY_AMOUNT") = edtAmount.EditValue
            row("REMARK") = edtRemark.EditValue
            row("TITLE") = edtTitle.EditValue
            row("UNIT_CODE") = edtUnitCode.EditValue
            row("UNIT_NAME") = edtUnitName.EditValue
            row("TAX_TYPE") = edtTaxType.EditValue
            row("TAX_CONTENT") = edtContent.EditValue
            ds.Tables(0).Rows.Add(row)
            If UIProxy.ExecuteNonQueryDS("CommonBiz", "SaveDataTMS", ds) Then
                RefreshData()
                MessageBox.Show("申请成功")
            End If
        End If
    End Sub

    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCloseButton1.Click
        Me.Close()
    End Sub
End Class
