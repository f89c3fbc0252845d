''' <summary>
''' Dialog that searches a grid of rows, lets the user pick some, and returns their CAR_ID values
''' joined by commas in ids with DialogResult OK. Searching fills ds from the grid's SQL, filtered
''' by the search panel and the data role for the same list key. Confirming reads the selected rows
''' from grdList1, so a search must run first for there to be anything to pick. The caller reads ids
''' after OK.
''' </summary>
Public Class frmTaxAdd1
    Public ds As DataSet
    Public ids As String

    Private Sub CSearchButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSearchButton1.Click
        Dim strSlimit As String = GetSlimit()
        ds = Common.CommonHelper.getGridData(grdList1.SQL, strSlimit, "IFM_PRE_LIST")
        grdList1.DataSource = ds.Tables(0)
    End Sub
    Private Function GetSlimit() As String
        Return Common.CommonHelper.getSearchPnlSlimit(Me.FlowLayoutPanel1) + Common.CommonHelper.GetDataRole("IFM_PRE_LIST")
    End Function
    Private Sub frmTaxAdd1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Common.CommonHelper.InitSearchPanel("客户结算加入小车", Me.FlowLayoutPanel1)
        Common.CommonHelper.InitComboBoxEdit(Me) '下拉框初始化
    End Sub

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        Me.gvList.SelectAll()
    End Sub

    Private Sub CButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.gvList.CancelSelection()
    End Sub

    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click
        Dim sr() As DataRow
        If ds IsNot Nothing Then
            ' Marks pending edits as accepted before the selection is read; skipped if no search
            ' has run yet.
            ds.AcceptChanges()
        End If
        sr = Common.CommonHelper.GetMultiSelectedDataRow(grdList1)
        ' With no selection, ids and DialogResult stay unchanged, so the dialog stays open.
        If sr Is Nothing Then
            Exit Sub
        End If
        If sr.Length = 0 Then
            Exit Sub
        End If
        ids = ""
        For Each d As DataRow In sr
            ids = ids & "," & d("CAR_ID").ToString
        Next

        ' Each ID is prefixed with a comma, so the first character is dropped; IDs 5 and 9 give
        ' ",5,9", then "5,9".
        ids = ids.Remove(0, 1)
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub CResetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CResetButton1.Click
        Common.CommonHelper.resetSearchPnl(Me.FlowLayoutPanel1)
    End Sub

    Private Sub CButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton5.Click
        Dim i As Integer
        For i = 0 To Me.gvList.RowCount - 1 Step 1
            ' Val yields 0 for empty or non-numeric text, so those rows are skipped; matching rows
            ' are added to any existing selection.
            If Val(Me.gvList.GetDataRow(i)("UNIT_RATE").ToString) <> 0 Then
                Me.gvList.SelectRow(i)
            End If
        Next
    End Sub
End Class
