' Modal picker that searches rows for one expense type and returns the keys of the rows the user
' selects. The caller sets expenseTypeID and expenseTypeName before showing it. Loading reads the
' expense's configuration row and builds the search panel and grid, searching fills the grid, and
' confirming joins the selected keys into ids and closes with OK.
Imports TMS.GUI.LogixConnector
Imports TMS.GUI.Control

Public Class frmExpenseAdd

    Public expID As String = ""
    Public expenseTypeID As String = ""
    Public expenseTypeName As String = ""
    Dim drExp As DataRow
    Public ds As DataSet
    Private slimit As String
    Public ids As String = ""

    Private Sub frmExpenseAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitControl()
    End Sub
    Public Sub InitControl()
        ' Rows(0) throws if no expense row matches expenseTypeID.
        drExp = UIProxy.GetDataSet("GRID_EXPENSE", " AND EXPENSE_ID= " & expenseTypeID).Tables(0).Rows(0)
        CommonHelper.InitSearchPanel(expenseTypeName & "-添加明细", FlowLayoutPanel1)
        grdList.BizType = expenseTypeName & "-添加明细"
        grdList.InitGrid()

    End Sub
    Private Sub CSearchButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSearchButton1.Click
        slimit = CommonHelper.getSearchPnlSlimit(FlowLayoutPanel1)
        ds = CommonHelper.getGridData(grdList.SQL, slimit, "table1")
        grdList.DataSource = ds.Tables(0)
    End Sub

    Private Sub CResetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CResetButton1.Click
        CommonHelper.resetSearchPnl(FlowLayoutPanel1)
    End Sub

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        grvList.SelectAll()
    End Sub

    Private Sub CButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton2.Click
        grvList.ClearSelection()
    End Sub

    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click
        If ds IsNot Nothing Then
            ds.AcceptChanges()
        End If
        Dim dr() As DataRow = CommonHelper.GetMultiSelectedDataRow(Me.grdList)
        ' With nothing selected, the dialog stays open and ids keeps its previous value.
        If dr Is Nothing OrElse dr.Length = 0 Then
            Exit Sub
        End If
        ids = ""
        For Each drs As DataRow In dr
            ' The expense row's KEY_ID value names the grid column that holds each row's key.
            ids = ids & "," & drs(drExp("KEY_ID").ToString).ToString
        Next
        ' Drops the leading comma, so keys 7 and 9 give "7,9".
        ids = ids.Remove(0, 1)
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
