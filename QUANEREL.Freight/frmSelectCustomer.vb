Imports TMS.GUI.LogixConnector
Imports QUANEREL.Common
Public Class frmSelectCustomer
    ''' <summary>
    ''' Holds the last loaded accounts data; LoadData replaces it, and the save handler writes it
    ''' back, so both work on the same table the grid shows.
    ''' </summary>
    Dim ds As New DataSet
    Public selCus As String
    Public b_mutiCus As Boolean = False
    Private Sub frmTruckStaff_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadData()
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        LoadData()
    End Sub

    Private Sub LoadData()
        ' Reloads only rows matching the extra condition CUSTOMER = 1, replacing ds, so any
        ' unsaved grid edits are dropped.
        ds = UIProxy.GetDataSet("S_ACCOUNTS", " AND CUSTOMER= 1")
        gcData.DataSource = ds.Tables(0)
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Rows are marked accepted only after UpdateDataSet reports success.
        If UIProxy.UpdateDataSet(ds) Then
            ds.AcceptChanges()
            MessageBox.Show("已保存", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub gcData_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcData.DoubleClick
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(gcData)
        ' A double-click with no row selected leaves the dialog open.
        If dr Is Nothing Then
            Return
        End If
        selCus = dr("ACCOUNTS_SNAME").ToString

        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        ' Closes with OK without setting selCus, so the caller must check b_mutiCus to tell this
        ' path from a single pick.
        b_mutiCus = True
        DialogResult = Windows.Forms.DialogResult.OK

    End Sub
End Class
