''' <summary>
''' A selection dialog that fills grdList1 by running the grid's SQL with the search-panel filters
''' plus a data-role condition, and keeps the result in the public ds field. The user can select all
''' rows, or only rows with a nonzero UNIT_RATE. On confirm, the selected rows' CAR_ID values are
''' joined into the public ids string and the dialog closes with OK, so the caller reads ids
''' afterwards.
''' </summary>
Public Class frmTaxAddDaoku
    Public ds As DataSet

    Public ids As String


    Private Sub CSearchButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSearchButton1.Click
        Dim where = GetSlimit()
        ' Each search replaces ds, so confirm reads only the latest result.
        ds = QUANEREL.Common.CommonHelper.getGridData(CType(Me.grdList1, TMS.GUI.Control.CGridControl).SQL, where, "ACC_SHORT_ORDER")
        CType(Me.grdList1, TMS.GUI.Control.CGridControl).DataSource = ds.Tables(0)
      
    End Sub
    ''' <summary>
    ''' The filter is the panel conditions with the "IFM_PRE_LIST" data-role condition appended.
    ''' </summary>
    Private Function GetSlimit() As String
        Return QUANEREL.Common.CommonHelper.getSearchPnlSlimit(FlowLayoutPanel1) + QUANEREL.Common.CommonHelper.GetDataRole("IFM_PRE_LIST")
    End Function

    Private Sub frmTaxAdd1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        QUANEREL.Common.CommonHelper.InitSearchPanel("客户结算加入小车短驳", Me.FlowLayoutPanel1)
        QUANEREL.Common.CommonHelper.InitComboBoxEdit(Me)
    End Sub

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        Me.gvList.SelectAll()
    End Sub

    Private Sub CButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.gvList.CancelSelection()
    End Sub

    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click

        '将修改数据AcceptChanges
        If ds IsNot Nothing Then
            ds.AcceptChanges()
        End If
        ' 获取选中的多行记录
        Dim selects As DataRow() = QUANEREL.Common.CommonHelper.GetMultiSelectedDataRow(CType(Me.grdList1, DevExpress.XtraGrid.GridControl))
        ' Leaving without setting DialogResult keeps the dialog open when nothing is selected.
        If selects Is Nothing Then
            Exit Sub
        End If
        If selects.Length = 0 Then
            Exit Sub
        End If
        ids = ""

        For Each row As DataRow In selects
          
            ids += "," + row("CAR_ID").ToString
           
        Next
        ' This drops the leading comma: CAR_IDs 5 and 7 build ",5,7", which becomes "5,7".
        ids = ids.Remove(0, 1)

        '成功后，关闭dialog
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel 
    End Sub
 
    Private Sub CResetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CResetButton1.Click
        ' 重置页面查询条件
        QUANEREL.Common.CommonHelper.resetSearchPnl(FlowLayoutPanel1)
    End Sub

    Private Sub CButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton5.Click
        For i As Integer = 0 To Me.gvList.RowCount - 1
            ' Val gives 0 for an empty or non-numeric UNIT_RATE, so those rows are skipped;
            ' existing selections are not cleared.
            If Val(gvList.GetDataRow(i)("UNIT_RATE").ToString) <> 0 Then

                Me.gvList.SelectRow(i)
            End If
        Next
    End Sub
End Class
