' Adds, completes and imports order rows in the shared DataSet ds that backs grdList and grvList.
' Each handler edits rows in memory and then saves through UIProxy.UpdateDataSet, and changes are
' accepted only when that save succeeds. The Excel import checks every customer name first, then
' builds rows in a separate dataset by matching sheet headers to grid captions. It saves only
' after the user confirms in frmImport, and merges the saved rows into ds.
Imports QUANEREL.Common

Partial Public Class ucSan
    Inherits TMS.GUI.Control.CUserControl

    Private Sub CAddButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAddButton1.Click

        Dim dRow As DataRow

        ' The row takes table 0's schema but is only added at the end, so its defaults are set
        ' first.
        dRow = ds.Tables(0).NewRow

        dRow("CAR_ID") = TMS.GUI.LogixConnector.UIProxy.GetPKID
        ' VIN_ID starts as the same generated ID as CAR_ID.
        dRow("VIN_ID") = dRow("CAR_ID")

        dRow("CREATE_BY") = TMS.Model.UserInfo.userName
        dRow("TRANS_BY") = TMS.Model.UserInfo.userName

        dRow("SALES") = TMS.Model.UserInfo.userName


        ' Dates come from the application server clock; each is a separate call.
        dRow("CREATE_DATE") = TMS.GUI.LogixConnector.UIProxy.GetAppServerDateTime
        dRow("PLAN_DATE") = TMS.GUI.LogixConnector.UIProxy.GetAppServerDateTime
        dRow("ORDER_DATE") = TMS.GUI.LogixConnector.UIProxy.GetAppServerDateTime
        dRow("B_SAN") = 1

        ds.Tables(0).Rows.Add(dRow)



    End Sub
    '导入EXCEL计划
    Private Sub CButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton9.Click
        Me.ImportPlan2()


    End Sub

    Private Sub CButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton5.Click

        ' Nothing selected, or an empty selection, leaves the data unchanged.
        Dim drs As DataRow() = CommonHelper.GetMultiSelectedDataRow(grdList)


        If drs Is Nothing Then Exit Sub
        If drs.Length = 0 Then Exit Sub

        Dim frm As New frmGetDate("完结日期", "完结日期", Date.Today)

        ' Cancelling the date dialog exits before any row is touched.
        If frm.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub

        For Each dr As DataRow In drs
            dr("FJZT") = "完结"
            ' Empty date text stores DBNull. IIf evaluates both branches, so DateTime is still
            ' read.
            dr("DEP_DATE") = IIf(frm.edtDate.Text = "", DBNull.Value, frm.edtDate.DateTime)
        Next

        ' The log is written before the update, so it is recorded even if the save fails.
        LogHelper.SaveChargeLog(ds, "订单管理-散车完结")

        ' The whole of ds is sent, including any other pending edits in it.
        If TMS.GUI.LogixConnector.UIProxy.UpdateDataSet(ds) Then
            ds.AcceptChanges()
            MessageBox.Show("保存成功")
        Else
            ' On failure, a copy keeps only Added rows. The loop runs backwards because Remove
            ' shifts later indexes, and ds itself keeps its pending changes.
            Dim dsTmp As DataSet = ds.Copy
            For i As Integer = dsTmp.Tables(0).Rows.Count - 1 To 0 Step -1
                If dsTmp.Tables(0).Rows(i).RowState <> DataRowState.Added Then
                    dsTmp.Tables(0).Rows.Remove(dsTmp.Tables(0).Rows(i))
                End If
            Next
            If dsTmp.Tables(0).Rows.Count > 0 Then
                ' The backup name is the user name followed by a yyyyMMdd_HHmmss stamp.
                Dim path As String = System.IO.Path.Combine(Application.StartupPath & "\散车保存备份", TMS.Model.UserInfo.userName & System.DateTime.Now.ToString("yyyyMMdd_HHmmss") & ".xml")
                Me.SaveDataSetToFile(dsTmp, path)
            End If

            MessageBox.Show("请注意，保存失败！请检查录入字段是否有超长，修改的数据如果已被其他同事更改，也会保存失败，可刷新后重新修改；如有新增数据可先导出excel，重新进入模块后重试")
        End If

    End Sub

    '导入EXCEL计划
    Sub ImportPlan2()
        ' One server time string stamps CREATE_DATE and TRANS_BY_DATE on every imported row.
        Dim strDate As String = TMS.GUI.LogixConnector.UIProxy.GetAppServerDateTime
        ' The always-false filter returns an empty IFM_PRE_LIST table with its schema, ready for
        ' new rows.
        Dim ds As DataSet = TMS.GUI.LogixConnector.UIProxy.GetDataSet("IFM_PRE_LIST", " AND 1=0 ")
        Dim dtClient As DataTable
        Dim dtExcel As DataTable = CommonHelper.GetExcelDataTable("1=1")
        If dtExcel Is Nothing Then Exit Sub
        If dtExcel.Rows.Count = 0 Then
            MessageBox.Show("模板没有数据可以导入")
            Exit Sub

        End If


        ' The first data row is reported as row 2, one past the header row.
        Dim rowIndex As Integer = 2

        dtClient = TMS.GUI.LogixConnector.UIProxy.GetDataSet("S_ACCOUNTS", " and customer = 1").Tables(0)
        Dim CompanyName As String = CommonHelper.GetGmConfig(GmConfig.car_CompanyName).ToUpper


        Dim f As New DevExpress.Utils.WaitDialogForm("导入中...", "请稍后")
        Try

            Dim configSaveMoney As String = QUANEREL.Common.CommonHelper.GetGmConfig(GmConfig.amount_save_money)

            For Each dr1 As DataRow In dtExcel.Rows
                ' Every row is checked before any is built, so one unknown customer aborts the
                ' whole import. Quotes are doubled for the Select filter, and the Finally block
                ' still closes the wait dialog.
                If dtClient.Select("ACCOUNTS_SNAME='" & dr1("客户名称").ToString.Replace("'", "''") & "'").Length = 0 Then
                    MessageBox.Show("第 " & rowIndex.ToString & " 行的[客户名称]不在系统维护项（客户简称）中，请仔细检查后重新导入")
                    Exit Sub
                End If
                rowIndex = rowIndex + 1

            Next

            Dim i As Integer = 0
            Dim cnt As Integer = dtExcel.Rows.Count
            Dim cntStr As String = cnt.ToString
            For Each dr1 As DataRow In dtExcel.Rows
                i = i + 1
                f.Caption = i.ToString & "/" & cntStr
                Dim dr As DataRow = ds.Tables("IFM_PRE_LIST").NewRow
                dr("CAR_ID") = TMS.GUI.LogixConnector.UIProxy.GetPKID
                dr("VIN_ID") = dr("CAR_ID")
                dr("B_CONFIRM") = 1
                dr("B_SAN") = 1
                ' Sheet headers are matched to grid captions and written to the column's
                ' FieldName. Columns missing from the sheet keep their defaults, blank cells
                ' become DBNull, strings are trimmed, and other types are copied as they are.
                For Each col As DevExpress.XtraGrid.Columns.GridColumn In grvList.Columns
                    ' A failure on one column, such as a type conversion, leaves that field unset
                    ' and moves on.
                    Try
                        If dr1.Table.Columns.Contains(col.Caption) Then
                            If dr1(col.Caption).ToString.Trim = "" Then
                                dr(col.FieldName) = DBNull.Value
                            Else
                                If dr1.Table.Columns(col.Caption).DataType.Name.ToUpper = "STRING" Then
                                    dr(col.FieldName) = dr1(col.Caption).ToString.Trim
                                Else
                                    dr(col.FieldName) = dr1(col.Caption)
                                End If
                            End If

                        End If
                    Catch ex As Exception

                    End Try
                Next
                dr("CREATE_BY") = TMS.Model.UserInfo.userName
                dr("CREATE_DATE") = strDate
                ' A TRANS_BY value from the sheet is kept; only an empty one is filled with the
                ' current user and time.
                If dr("TRANS_BY").ToString = "" Then
                    dr("TRANS_BY") = TMS.Model.UserInfo.userName
                    dr("TRANS_BY_DATE") = strDate
                End If
                ds.Tables("IFM_PRE_LIST").Rows.Add(dr)

            Next
            ' The wait dialog is closed before the modal preview and closed again in Finally.
            f.Close()
            Dim fm As New frmImport
            fm.dv = New DataView(ds.Tables("IFM_PRE_LIST"))
            If fm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                If TMS.GUI.LogixConnector.UIProxy.UpdateDataSet(ds) Then
                    ds.AcceptChanges()
                    ' Rows are merged only after a save and AcceptChanges, so they enter ds as
                    ' Unchanged.
                    Me.ds.Merge(ds)
                    Me.ShowAlert("导入成功")
                Else
                    MessageBox.Show("保存失败，请检查字段录入长度和网络情况，并重试")
                End If
            Else
                ' Declining discards the rows built here and saves nothing.
                ds.RejectChanges()
                MessageBox.Show("已取消导入")
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            f.Close()
            f.Dispose()
        End Try


    End Sub

End Class
