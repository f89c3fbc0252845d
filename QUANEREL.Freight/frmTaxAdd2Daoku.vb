' Lets the user search records from ACC_SHORT_ORDER into a grid, pick rows, and return their
' CAR_ID values to the caller. Each search builds its filter from the search panel plus a
' data-role condition, then replaces the public ds that the grid shows. Confirming joins the
' chosen CAR_IDs into the public ids string and closes with OK, so callers should read ids only
' after an OK result.
Imports QUANEREL.Common.CommonHelper

Public Class frmTaxAdd2Daoku
    Public ds As DataSet
    Public ids As String
 

    Private Sub CSearchButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSearchButton1.Click
        Dim sLimit As String = GetSlimit()
        ds = getGridData(grdList1.SQL, sLimit, "ACC_SHORT_ORDER")
        grdList1.DataSource = ds.Tables(0)

    End Sub

    Private Function GetSlimit() As String
        ' The search-panel condition comes first and the data-role condition for IFM_PRE_LIST is
        ' appended directly, with no separator added here.
        Return getSearchPnlSlimit(FlowLayoutPanel1) + GetDataRole("IFM_PRE_LIST")
    End Function

    Private Sub frmTaxAdd1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitSearchPanel("承运商结算加入小车短驳", FlowLayoutPanel1)
        InitComboBoxEdit(Me)

    End Sub

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        gvList.SelectAll()
    End Sub

    Private Sub CButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        gvList.CancelSelection()
    End Sub

    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click
        If ds IsNot Nothing Then ds.AcceptChanges()
        Dim rows() As DataRow
        rows = GetMultiSelectedDataRow(grdList1)
        If rows IsNot Nothing Then
            ' When no rows are selected the dialog stays open and ids keeps its previous value.
            If rows.Length <> 0 Then
                ids = ""
                For Each row As DataRow In rows
                    ids = ids + "," + row.Item("CAR_ID").ToString
                Next
                ' Drops the leading comma: CAR_IDs 5 and 9 build ",5,9", which becomes "5,9".
                ids = ids.Remove(0, 1)
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        End If
    End Sub

    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub


    Private Sub CResetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CResetButton1.Click
        resetSearchPnl(FlowLayoutPanel1)
    End Sub

    Private Sub CButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton5.Click
        Dim i As Integer
        For i = 0 To gvList.RowCount - 1
            ' Val yields 0 for a blank or non-numeric rate, so those rows are not selected. This
            ' loop only adds to the selection and never clears rows that were already selected.
            If Val(gvList.GetDataRow(i)("UNIT_RATE_AP").ToString()) <> 0 Then
                gvList.SelectRow(i)
            End If
        Next
    End Sub
End Class
