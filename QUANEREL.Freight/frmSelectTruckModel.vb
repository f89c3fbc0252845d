' Shows the S_TRUCK_OIL data set in a grid, filled on load and on refresh; double-clicking a row
' stores it in selRow and closes the dialog with OK.
Imports TMS.GUI.LogixConnector
Imports QUANEREL.Common
Imports TMS.GUI.Control

Public Class frmSelectTruckModel
    Dim ds As DataSet

    ''' <summary>
    ''' Set only when the dialog closes with OK, otherwise left Nothing.
    ''' </summary>
    Public selRow As DataRow

    Private Sub CRefreshButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CRefreshButton1.Click
        ds = UIProxy.GetDataSet("S_TRUCK_OIL", " AND 1=1 ")
        grdData.DataSource = ds.Tables(0)
    End Sub

    Private Sub frmChaoqi_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ds = UIProxy.GetDataSet("S_TRUCK_OIL", " AND 1=1 ")
        grdData.DataSource = ds.Tables(0)

    End Sub

    Private Sub grdData_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdData.DoubleClick
        Dim row As DataRow = CommonHelper.GetSelectDataRow(grdData)
        ' With no selected row, the dialog stays open.
        If row Is Nothing Then Exit Sub
        Me.selRow = row
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

End Class
