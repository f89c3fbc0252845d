' Lists settlement records from the IFM_JS table in the grid grdJS, filtered by conditions read
' from the search panel, and lets the user open, create, print or delete them. A search fills the
' shared field ds, which the save and delete handlers reuse, so a search has to run before either
' of them. Editing happens in the modal form frmJS, and afterwards the selected grid row is
' refreshed by re-reading the database. Printing passes the selected record ids to a report
' selection form.
Imports TMS.GUI.LogixConnector

Public Class ucQuan
    Dim ds As DataSet
    Private Sub ucQuan_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        QUANEREL.Common.CommonHelper.InitSearchPanel("司机结算圈", FlowLayoutPanel1)
    End Sub

    Private Sub CSearchButton1_Click(sender As System.Object, e As System.EventArgs) Handles CSearchButton1.Click
        Dim sqlSlimit As String = QUANEREL.Common.CommonHelper.getSearchPnlSlimit(FlowLayoutPanel1)
        ' The grid's own SQL is combined with the condition text built from the panel, and the
        ' first table of the result becomes the grid source.
        ds = QUANEREL.Common.CommonHelper.getGridData(grdJS.SQL, sqlSlimit, "IFM_JS")
        grdJS.DataSource = ds.Tables(0)
    End Sub

    Private Sub CResetButton1_Click(sender As System.Object, e As System.EventArgs) Handles CResetButton1.Click
        QUANEREL.Common.CommonHelper.resetSearchPnl(FlowLayoutPanel1)
    End Sub

    Private Sub CSaveButton1_Click(sender As System.Object, e As System.EventArgs)
        ' AcceptChanges runs only after the update succeeds, so a failed save leaves the pending
        ' changes to be sent again.
        If UIProxy.UpdateDataSet(ds) Then
            ds.AcceptChanges()
            Me.ShowAlertMsg("已保存")
        End If
    End Sub

    Private Sub grdJS_DoubleClick(sender As System.Object, e As System.EventArgs) Handles grdJS.DoubleClick
        Dim drtest As DataRow = QUANEREL.Common.CommonHelper.GetSelectDataRow(grdJS)
        If drtest Is Nothing Then
            Exit Sub
        End If
        Dim frm As New frmJS
        frm.jsid = drtest("JS_ID").ToString()
        frm.ShowDialog()

        ' CLng turns the id into a whole number before it is joined into the SQL text. The row is
        ' re-read because the dialog may have changed or removed it.
        Dim dt As DataTable = QUANEREL.Common.CommonHelper.GetDataBySql("SELECT * FROM IFM_JS WHERE JS_ID=" & CLng(drtest("JS_ID")).ToString, "IFM_JS").Tables(0)
        If dt.Rows.Count = 0 Then
            ' The record no longer exists, so the grid row is marked deleted.
            drtest.Delete()
        Else
            Dim dr As DataRow = dt.Rows(0)
            drtest("METERS") = dr("METERS")
            drtest("METERS_Z") = dr("METERS_Z")
            drtest("METERS_K") = dr("METERS_K")
            drtest("START_DATE") = dr("START_DATE")
            drtest("JS_NO") = dr("JS_NO")
            drtest("END_DATE") = dr("END_DATE")
            drtest("SALARY_Z") = dr("SALARY_Z")
            drtest("SALARY_K") = dr("SALARY_K")
            drtest("METERS_BY") = dr("METERS_BY")
            drtest("APPROVE_BY") = dr("APPROVE_BY")
            drtest("APPROVE_DATE") = dr("APPROVE_DATE")
            drtest("BX_ALL") = dr("BX_ALL")
            ' Copied values are accepted so the row does not appear as a pending change to a later
            ' save.
            drtest.AcceptChanges()
        End If

    End Sub

    Private Sub CButton1_Click(sender As System.Object, e As System.EventArgs) Handles CButton1.Click
        Dim frm As New frmJS
        frm.ShowDialog()
    End Sub

    Private Sub CButton2_Click(sender As System.Object, e As System.EventArgs) Handles CButton2.Click
        '选择行
        Dim drs() As DataRow = QUANEREL.Common.CommonHelper.GetMultiSelectedDataRow(grdJS)
        If drs Is Nothing Then
            Exit Sub
        End If
        '批量 打印
        Dim str As String = ""
        ' Builds a comma-separated id list; for ids 5 and 9 the result is "5,9".
        For Each dr As DataRow In drs
            If str = "" Then
                str = dr("JS_ID").ToString
            Else
                str = str & "," & dr("JS_ID").ToString
            End If
        Next

        Dim frm As New QUANEREL.Common.frmReportSelect
        frm.SourceName = "司机结算单"
        frm.rowID = str
        frm.ShowDialog()
    End Sub

    Private Sub CDeleteButton1_Click(sender As System.Object, e As System.EventArgs) Handles CDeleteButton1.Click
        '选择行
        Dim dr As DataRow = QUANEREL.Common.CommonHelper.GetSelectDataRow(grdJS)
        If dr Is Nothing Then
            Exit Sub
        End If
        ' Deletion is refused once an approver or a meter confirmer is recorded, or when the
        ' current user did not create the record.
        If dr("APPROVE_BY").ToString <> "" Then
            MessageBox.Show("已审核，不能删除")
            Exit Sub
        End If
        If dr("METERS_BY").ToString <> "" Then
            MessageBox.Show("已确认里程，不能删除")
            Exit Sub
        End If
        If dr("CREATE_BY").ToString <> TMS.Model.UserInfo.userName Then
            MessageBox.Show("不是本人制作，不能删除")
            Exit Sub
        End If
        If MessageBox.Show("确定删除该结算单吗？", "提示", MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.Yes Then

            ' Detail rows are removed before their IFM_JS header row.
            UIProxy.ExeSql("DELETE FROM IFM_JS_INFO WHERE JS_ID =" & CLng(dr("JS_ID")).ToString)

            UIProxy.ExeSql("DELETE FROM IFM_JS WHERE JS_ID =" & CLng(dr("JS_ID")).ToString)

            dr.Delete()
            ds.AcceptChanges()
        End If
    End Sub

End Class
