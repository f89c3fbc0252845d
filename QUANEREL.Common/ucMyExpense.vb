Imports TMS.GUI.Control
Imports TMS.GUI.LogixConnector.UIProxy
Public Class ucMyExpense

    ''' <summary>
    ''' Holds the most recent query result; its first table is bound to the grid by LoadData.
    ''' </summary>
    Public ds As DataSet
    Public expenseTypeID As String = ""
    Public expenseTypeName As String = ""
    ''' <summary>
    ''' Search-panel condition text, rebuilt on each search and appended to the grid's own SQL.
    ''' </summary>
    Private slimit As String

    Private Sub CSearchButton1_Click(sender As System.Object, e As System.EventArgs) Handles CSearchButton1.Click
        LoadData()
    End Sub

    Private Sub ucMyReport_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        CommonHelper.InitSearchPanel(Parent.Text, FlowLayoutPanel1)
        CommonHelper.InitComboBoxEdit(Me)
        ' Looks up the expense ID whose EXPENSE_TYPE matches the host's title, doubling single
        ' quotes so a title such as O'Neil becomes O''Neil inside the literal.
        expenseTypeID = GetSingleValBySQL("SELECT EXPENSE_ID FROM GRID_EXPENSE WHERE EXPENSE_TYPE = '" + Parent.Text.Replace("'", "''") + "'")
        grdList.BizType = Parent.Text
        expenseTypeName = grdList.BizType
        grdList.InitGrid()
    End Sub

    Public Sub LoadData()
        slimit = CommonHelper.getSearchPnlSlimit(FlowLayoutPanel1)
        ' The grid's base SQL and the panel condition are joined by plain concatenation.
        ds = ExecuteQuery("CommonBiz", "GetDataBySql", grdList.SQL & slimit)
        grdList.DataSource = ds.Tables(0)
    End Sub

    Private Sub CResetButton1_Click(sender As System.Object, e As System.EventArgs) Handles CResetButton1.Click
        ' Only clears the panel; the grid keeps its rows until the next search.
        CommonHelper.resetSearchPnl(FlowLayoutPanel1)
    End Sub

    Private Sub CAddButton1_Click(sender As System.Object, e As System.EventArgs) Handles CAddButton1.Click
        Dim f As New frmMyExpense
        f.expenseTypeID = expenseTypeID
        f.expenseTypeName = expenseTypeName
        f.ShowDialog()
        ' The list is not reloaded after the dialog closes.
        f.Dispose()
    End Sub

    Private Sub grdList_DoubleClick(sender As Object, e As System.EventArgs) Handles grdList.DoubleClick
        Dim row As DataRow = CommonHelper.GetSelectDataRow(grdList)
        If row Is Nothing Then Exit Sub
        Dim f As New frmMyExpense
        f.expenseTypeID = expenseTypeID
        f.expenseTypeName = expenseTypeName
        ' Unlike the add path, the dialog also receives the selected row's EXP_ID.
        f.expID = row("EXP_ID").ToString
        f.ShowDialog()
        f.Dispose()
    End Sub
End Class
