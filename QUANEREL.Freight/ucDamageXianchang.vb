' Lets the user filter records into a grid, edit them and save them back. The refresh handler
' builds a filter from the search panel and loads a DataSet, which the save handler later writes
' back.
Imports TMS.GUI.Control
Imports QUANEREL.Common
Imports TMS.GUI.LogixConnector
Imports QUANEREL.Common.CommonHelper

Public Class ucDamageXianchang
    Private ds As DataSet
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        Dim sqlSearch As String = getSearchPnlSlimit(Me.FlowLayoutPanel1)
        ' An empty filter stops the query, so the grid is never filled without at least one
        ' condition.
        If sqlSearch = "" Then
            ShowAlertMsg("请至少设置一个查询条件")
            Return
        End If

        ' The DataSet is kept in a field so that saving writes back the same rows the grid shows.
        ds = getGridData(Me.grdData.SQL, sqlSearch, "IFM_PRE_LIST")
        Me.grdData.DataSource = ds.Tables(0)
    End Sub

    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        If UIProxy.UpdateDataSet(ds) Then
            ShowNormalMsg("保存成功")
            ' Changes are accepted only after a successful update, so a failed save keeps them
            ' pending for another try.
            ds.AcceptChanges()
        End If
    End Sub

    Private Sub ucDamageXianchang_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitSearchPanel("现场出库记录", FlowLayoutPanel1)
        InitComboBoxEdit(Me)
    End Sub

    Private Sub CResetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CResetButton1.Click
        resetSearchPnl(FlowLayoutPanel1)
    End Sub
End Class
