' Stand-in for the application server's business objects TaxApply, TaxInvoice (sales invoices) and ApTaxInvoice (purchase invoices).
Namespace TMS.GUI.LogixConnector.Server
    Friend NotInheritable Class TaxApply
        ''' <summary>Invoice applications (ACC_TAX_APPLY) matching where, with B_TAX 1 once an invoice was made for them.</summary>
        Public Shared Function GetListTMS(where As String) As DataSet
            Return CommonBiz.Pack(Db.Keyed(Db.Query("SELECT ACC_TAX_APPLY.*, CASE WHEN TAX_INVOICE_ID IS NULL THEN 0 ELSE 1 END AS B_TAX FROM ACC_TAX_APPLY WHERE 1=1 " & where, "ACC_TAX_APPLY")))
        End Function
    End Class

    ''' <summary>Approve, un-approve, void and delete an invoice. Un-approve and void need an invoice nothing has been
    ''' cleared against; delete needs one not approved, and frees the cars and applications it covered.</summary>
    Friend MustInherit Class Invoices
        Protected Shared Function Check(table As String, key As String, id As String, setOnCheck As String) As Boolean
            Return Change(table, key, id, "B_CHECK = 1, " & setOnCheck, "nvl(B_CHECK, 0) <> 1 AND nvl(B_REVOKE, 0) <> 1")
        End Function

        Protected Shared Function Change(table As String, key As String, id As String, setClause As String, condition As String) As Boolean
            Return Db.InTransaction(Function(cn, tx) Db.Run(cn, tx, "UPDATE " & table & " SET " & setClause & " WHERE " & key & " = @p0 AND " & condition, id) > 0)
        End Function

        Protected Shared Function Delete(table As String, key As String, id As String, releases As String()) As Boolean
            Return Db.InTransaction(Function(cn, tx)
                                        If Db.Run(cn, tx, "DELETE FROM " & table & " WHERE " & key & " = @p0 AND nvl(B_CHECK, 0) <> 1", id) = 0 Then Return False
                                        For Each r In releases
                                            Db.Run(cn, tx, r, id)
                                        Next
                                        Return True
                                    End Function)
        End Function

    End Class

    Friend NotInheritable Class TaxInvoice
        Inherits Invoices
        Private Const Uncleared As String = "nvl(B_REVOKE, 0) <> 1 AND nvl(CLEAR_AMOUNT, 0) = 0 AND NOT EXISTS (SELECT 1 FROM ACC_CLEAR_HISTORY H WHERE H.TAX_INVOICE_ID = ACC_TAX_INVOICE.TAX_INVOICE_ID)"

        Public Shared Function CheckTax(id As String) As Boolean
            Return Check("ACC_TAX_INVOICE", "TAX_INVOICE_ID", id, "CLEAR_AMOUNT = nvl(CLEAR_AMOUNT, 0), NO_CLEAR_AMOUNT = nvl(AMOUNT, 0) - nvl(CLEAR_AMOUNT, 0), CLEAR_STATUS = nvl(CLEAR_STATUS, '未核销')")
        End Function

        Public Shared Function CancelCheckTax(id As String) As Boolean
            Return Change("ACC_TAX_INVOICE", "TAX_INVOICE_ID", id, "B_CHECK = 0", "B_CHECK = 1 AND " & Uncleared)
        End Function

        Public Shared Function RevokeTax(id As String) As Boolean
            Return Change("ACC_TAX_INVOICE", "TAX_INVOICE_ID", id, "B_REVOKE = 1", "nvl(B_CHECK, 0) <> 1 AND " & Uncleared)
        End Function

        Public Shared Function DelTax(id As String) As Boolean
            Return Delete("ACC_TAX_INVOICE", "TAX_INVOICE_ID", id, {"UPDATE IFM_PRE_LIST SET TAX_ID = NULL WHERE TAX_ID = @p0",
                                                                   "UPDATE ACC_SHORT_ORDER SET TAX_ID = NULL WHERE TAX_ID = @p0",
                                                                   "UPDATE D_VIN_CHARGE SET TAX_ID = NULL WHERE TAX_ID = @p0",
                                                                   "UPDATE ACC_TAX_APPLY SET TAX_INVOICE_ID = NULL WHERE TAX_INVOICE_ID = @p0"})
        End Function
    End Class

    Friend NotInheritable Class ApTaxInvoice
        Inherits Invoices
        Private Const Uncleared As String = "nvl(B_REVOKE, 0) <> 1 AND nvl(CLEAR_STATUS, '未付款') = '未付款'"

        Public Shared Function CheckTax(id As String) As Boolean
            Return Check("ACC_AP_INVOICE", "AP_INVOICE_ID", id, "CLEAR_STATUS = nvl(CLEAR_STATUS, '未付款')")
        End Function

        Public Shared Function CancelCheckTax(id As String) As Boolean
            Return Change("ACC_AP_INVOICE", "AP_INVOICE_ID", id, "B_CHECK = 0", "B_CHECK = 1 AND " & Uncleared)
        End Function

        Public Shared Function RevokeTax(id As String) As Boolean
            Return Change("ACC_AP_INVOICE", "AP_INVOICE_ID", id, "B_REVOKE = 1", "nvl(B_CHECK, 0) <> 1 AND " & Uncleared)
        End Function

        Public Shared Function DelTax(id As String) As Boolean
            Return Delete("ACC_AP_INVOICE", "AP_INVOICE_ID", id, {"UPDATE IFM_PRE_LIST SET AP_ID = NULL WHERE AP_ID = @p0",
                                                                 "UPDATE ACC_SHORT_ORDER SET AP_ID = NULL WHERE AP_ID = @p0"})
        End Function
    End Class
End Namespace
