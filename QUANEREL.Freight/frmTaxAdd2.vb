' A selection dialog that searches a list, lets the user pick rows and hands back their CAR_ID
' values in ids as a comma-separated string with DialogResult OK. Searching fills ds and binds the
' grid to its first table. Confirm does nothing until a search has filled ds, and the caller reads
' ids once the dialog closes with OK.
Imports QUANEREL.Common
Public Class frmTaxAdd2
    Public ds As DataSet
    Public ids As String
    Private Sub CSearchButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSearchButton1.Click
        Dim skey As String
        skey = GetSlimit()
        ds = CommonHelper.getGridData(grdList1.SQL, skey, "IFM_PRE_LIST")
        grdList1.DataSource = ds.Tables(0)
    End Sub
    Private Function GetSlimit() As String
        ' The panel's filter text and the data-role text for IFM_PRE_LIST are joined directly, so
        ' the role restriction is added to every search.
        Return QUANEREL.Common.CommonHelper.getSearchPnlSlimit(FlowLayoutPanel1) + QUANEREL.Common.CommonHelper.GetDataRole("IFM_PRE_LIST")
    End Function
    Private Sub frmTaxAdd1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CommonHelper.InitSearchPanel("供应商结算加入小车", FlowLayoutPanel1)
        CommonHelper.InitComboBoxEdit(Me)
    End Sub

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        gvList.SelectAll()
    End Sub

    Private Sub CButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        gvList.CancelSelection()
    End Sub

    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click
        If ds Is Nothing Then Exit Sub
        ds.AcceptChanges()
        Dim nrows() As DataRow = QUANEREL.Common.CommonHelper.GetMultiSelectedDataRow(grdList1)
        If Not nrows Is Nothing Then
            ' An empty selection leaves ids and DialogResult unchanged, so the dialog stays open.
            If nrows.Length = 0 Then Exit Sub
            ids = ""
            For Each nrow As DataRow In nrows
                ids = ids & "," & nrow("CAR_ID").ToString

            Next
            ' For CAR_IDs 7 and 9 the loop builds ",7,9", and removing the first character gives
            ' "7,9".
            ids = ids.Remove(0, 1)

            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub


    Private Sub CResetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CResetButton1.Click
        QUANEREL.Common.CommonHelper.resetSearchPnl(FlowLayoutPanel1)
    End Sub

    Private Sub CButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton5.Click
        For i As Integer = 0 To gvList.RowCount() - 1
            Dim nrow As DataRow = gvList.GetDataRow(i)
            ' Val gives 0 for empty or non-numeric text, so such rows are not selected, and rows
            ' already selected stay selected.
            If Val(nrow("UNIT_RATE").ToString) <> 0 Then
                gvList.SelectRow(i)
            End If
        Next
    End Sub
End Class
