' Stand-in for the application server's business objects Trans (dispatch sheets), Car (car search) and Expense (expense claims).
Namespace TMS.GUI.LogixConnector.Server
    Friend NotInheritable Class Trans
        ''' <summary>One dispatch sheet: IFM_JOB_TRANS, its cars IFM_PRE_LIST, its route IFM_TRANS_LINE, ZHUAN (the legs its
        ''' cars were transferred to, with the sheet each leg is on) and ACC_CHARGE. "-99" gives the empty tables for a new sheet.</summary>
        Public Shared Function getTransData(transId As String, userCode As String) As DataSet
            Dim zhuan = Db.Query("SELECT Z.*, T.TRANS_NO, T.TRUCK_NO, T.DRIVER FROM IFM_PRE_LIST Z LEFT JOIN IFM_JOB_TRANS T ON T.TRANS_ID = Z.TRANS_ID " &
                                 "WHERE Z.PARENT_ID IN (SELECT CAR_ID FROM IFM_PRE_LIST WHERE TRANS_ID = @p0) AND Z.CAR_ID <> Z.PARENT_ID AND (Z.TRANS_ID IS NULL OR Z.TRANS_ID <> @p0) ORDER BY Z.PARENT_ID, Z.SEQ_NO", "ZHUAN", transId)
            Return CommonBiz.Pack(Db.TableData("IFM_JOB_TRANS", " AND TRANS_ID = @p0", transId),
                                  Db.TableData("IFM_PRE_LIST", " AND TRANS_ID = @p0 ORDER BY SEQ_NO, CAR_ID", transId),
                                  Db.TableData("IFM_TRANS_LINE", " AND TRANS_ID = @p0 ORDER BY LINE_SEQ", transId),
                                  zhuan,
                                  Db.TableData("ACC_CHARGE", " AND TRANS_ID = @p0", transId))
        End Function

        ''' <summary>Deletes a dispatch sheet with its route and charges. Its cars without a VIN are deleted, the others go
        ''' back to the pool of cars not yet dispatched.</summary>
        Public Shared Function DelTrans(transId As String) As Boolean
            Return Db.InTransaction(Function(cn, tx)
                                        Db.Run(cn, tx, "DELETE FROM IFM_PRE_LIST WHERE TRANS_ID = @p0 AND VIN IS NULL", transId)
                                        Db.Run(cn, tx, "UPDATE IFM_PRE_LIST SET TRANS_ID = NULL WHERE TRANS_ID = @p0", transId)
                                        Db.Run(cn, tx, "DELETE FROM IFM_TRANS_LINE WHERE TRANS_ID = @p0", transId)
                                        Db.Run(cn, tx, "DELETE FROM ACC_CHARGE WHERE TRANS_ID = @p0", transId)
                                        Db.Run(cn, tx, "DELETE FROM IFM_JOB_TRANS WHERE TRANS_ID = @p0", transId)
                                        Return True
                                    End Function)
        End Function
    End Class

    Friend NotInheritable Class Car
        ''' <summary>Cars with the sheet they are on; where is a filter on IFM_PRE_LIST and IFM_JOB_TRANS (" AND IFM_PRE_LIST.VIN LIKE …").</summary>
        Public Shared Function GetAllCarData(where As String) As DataSet
            Return CommonBiz.Pack(Db.Query("SELECT IFM_PRE_LIST.*, IFM_JOB_TRANS.TRANS_NO, IFM_JOB_TRANS.TRUCK_NO, IFM_JOB_TRANS.DRIVER FROM IFM_PRE_LIST " &
                                           "LEFT JOIN IFM_JOB_TRANS ON IFM_JOB_TRANS.TRANS_ID = IFM_PRE_LIST.TRANS_ID WHERE 1=1 " & where & " ORDER BY IFM_PRE_LIST.CAR_ID DESC", "IFM_PRE_LIST"))
        End Function
    End Class

    Friend NotInheritable Class Expense
        ''' <summary>An expense claim: ACC_EXPENSE (first) and its charges ACC_CHARGE.</summary>
        Public Shared Function GetExpense(expenseId As String) As DataSet
            Return CommonBiz.Pack(Db.TableData("ACC_EXPENSE", " AND EXPENSE_ID = @p0", expenseId),
                                  Db.TableData("ACC_CHARGE", " AND EXPENSE_ID = @p0", expenseId))
        End Function
    End Class
End Namespace
