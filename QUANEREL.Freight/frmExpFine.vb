''' <summary>
''' Shows the first table of ds in grdLIst, keeping rows whose FINE_BY does or doesn't contain a
''' fixed text depending on chk1, and re-filters on load and on any change to chk1 or chk2.
''' </summary>
Public Class frmExpFine
    ''' <summary>
    ''' Must be assigned before the form loads, because RefreshData reads its first table.
    ''' </summary>
    Public ds As DataSet
    Private Sub frmExpFine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RefreshData()
    End Sub

    Private Sub chk1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk1.CheckedChanged
        RefreshData()
    End Sub
    ''' <summary>
    ''' The filter depends only on chk1, so this change just re-applies the current filter.
    ''' </summary>
    Private Sub chk2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk2.CheckedChanged
        RefreshData()
    End Sub
    Private Sub RefreshData()
        If chk1.Checked Then
            ' Setting RowFilter on DefaultView changes the table's shared default view, so
            ' anything else bound to that view sees the same filter.
            Dim dv As DataView = ds.Tables(0).DefaultView
            dv.RowFilter = "FINE_BY NOT LIKE '%公安局%'"
            grdLIst.DataSource = dv
        Else
            Dim dv As DataView = ds.Tables(0).DefaultView
            dv.RowFilter = "FINE_BY LIKE '%公安局%'"
            grdLIst.DataSource = dv
        End If
    End Sub
End Class
