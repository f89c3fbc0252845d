' Lists in the grid the tax invoices tied, via tax applications, to the invoice given by
' invoiceId.
Imports TMS.GUI.LogixConnector

Public Class frmTaxInvoice
    ''' <summary>
    ''' Callers set this before showing the form, since Load reads it only once.
    ''' </summary>
    Public invoiceId As String = ""
    Dim ds As DataSet
    '============================================================================
    '描    述：页面初始化数据加载。
    '============================================================================
    Private Sub frmTaxInvoice_Load(ByVal sender As System.Object, _
                                   ByVal e As System.EventArgs) Handles MyBase.Load
        ' Doubling single quotes keeps the id inside the SQL string literal.
        Dim sql As String = "SELECT ACC_TAX_APPLY.TAX_TYPE,ACC_TAX_INVOICE.TAX_INVOICE_NO,ACC_TAX_INVOICE.AMOUNT,ACC_TAX_INVOICE.CLEAR_AMOUNT " & _
        "FROM ACC_TAX_APPLY,ACC_TAX_INVOICE " & _
        "WHERE ACC_TAX_APPLY.TAX_INVOICE_ID=ACC_TAX_INVOICE.TAX_INVOICE_ID " & _
        "AND ACC_TAX_APPLY.INVOICE_ID='" & Replace(Me.invoiceId & "", "'", "''") & "'"
        ds = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySqlTMS", sql)
        ' Only the first table of the result is bound.
        grdList.DataSource = ds.Tables(0)
    End Sub

End Class
