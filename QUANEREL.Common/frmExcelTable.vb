Imports System.Windows.Forms

Public Class frmExcelTable
    Public tbName As String
    Public ExcelTable As DataTable
    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdData.DoubleClick

        Dim dr As DataRow = CommonHelper.GetSelectDataRow(Me.grdData)
        ' No selected row leaves the dialog open.
        If dr Is Nothing Then Exit Sub
        tbName = dr("TABLE_NAME").ToString
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub frnExcelTable_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim dv As DataView = ExcelTable.DefaultView
        ' Hide the workbook's filter-range entry so it is never offered as a sheet.
        dv.RowFilter = "TABLE_NAME NOT LIKE '*_xlnm#_FilterDatabase*'"
        Me.grdData.DataSource = dv
        ' With only one sheet left, pick it and confirm without waiting for a double-click.
        If dv.ToTable.Rows.Count = 1 Then
            tbName = dv.ToTable.Rows(0).Item("TABLE_NAME").ToString
            DialogResult = Windows.Forms.DialogResult.OK
        End If


    End Sub
End Class
