Imports System.Data
Imports TMS.GUI.LogixConnector
Imports QUANEREL.Common
Public Class frmSortCity
    ''' <summary>
    ''' Each field holds the current DataSet for one grid (ds for grdData, ds2 for grd2, ds3 for
    ''' grd3), and a refresh swaps in a new instance.
    ''' </summary>
    Dim ds As DataSet
    Dim ds2 As DataSet
    Dim ds3 As DataSet
    Private Sub CRefreshButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CRefreshButton1.Click
        ' The 1=1 condition is always true, so it adds no restriction to the rows fetched.
        ds = TMS.GUI.LogixConnector.UIProxy.GetDataSet("S_CITY_SORT", " AND 1=1 ")
        grdData.DataSource = ds.Tables(0)
    End Sub

    Private Sub CAddButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAddButton1.Click
        Dim drNew As DataRow = ds.Tables(0).NewRow()
        ' The key comes from GetPKID, not from the grid, so a new row has its id before the user
        ' types anything.
        drNew("SORT_ID") = TMS.GUI.LogixConnector.UIProxy.GetPKID()

        ds.Tables(0).Rows.Add(drNew)
    End Sub

    Private Sub CDeleteButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CDeleteButton1.Click
        Dim drSelect As DataRow = CommonHelper.GetSelectDataRow(grdData)
        If drSelect Is Nothing Then Exit Sub

        ' Delete marks a loaded row as Deleted so the save can remove it, but a row added since
        ' the last load or accept is dropped from the table at once.
        drSelect.Delete()
    End Sub

    ''' <summary>
    ''' All three updates are chained with AndAlso, so a False from one skips the later ones.
    ''' Each dataset's AcceptChanges runs as soon as its own update returns True; tables not saved
    ''' keep their pending state.
    ''' </summary>
    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        If SaveAndAccept(ds) AndAlso SaveAndAccept(ds2) AndAlso SaveAndAccept(ds3) Then
            MessageBox.Show("保存成功")
        Else
            MessageBox.Show("保存失败，请检查")
        End If
    End Sub

    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCloseButton1.Click
        Me.Close()
    End Sub

    Private Sub frmSortCity_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds = TMS.GUI.LogixConnector.UIProxy.GetDataSet("S_CITY_SORT", " AND 1=1 ")
        grdData.DataSource = ds.Tables(0)

        ds2 = TMS.GUI.LogixConnector.UIProxy.GetDataSet("S_BRAND_SORT", " AND 1=1 ")
        grd2.DataSource = ds2.Tables(0)

        ds3 = TMS.GUI.LogixConnector.UIProxy.GetDataSet("S_DEL_SORT", " AND 1=1 ")
        grd3.DataSource = ds3.Tables(0)
    End Sub

    Private Sub CRefreshButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CRefreshButton2.Click
        ds2 = TMS.GUI.LogixConnector.UIProxy.GetDataSet("S_BRAND_SORT", " AND 1=1 ")
        grd2.DataSource = ds2.Tables(0)
    End Sub

    Private Sub CAddButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAddButton2.Click
        Dim drNew As DataRow = ds2.Tables(0).NewRow()
        drNew("SORT_ID") = TMS.GUI.LogixConnector.UIProxy.GetPKID()

        ds2.Tables(0).Rows.Add(drNew)
    End Sub

    Private Sub CDeleteButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CDeleteButton2.Click
        Dim drSelect As DataRow = CommonHelper.GetSelectDataRow(grd2)
        If drSelect Is Nothing Then Exit Sub

        drSelect.Delete()
    End Sub

    Private Sub CRefreshButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CRefreshButton3.Click
        ds3 = TMS.GUI.LogixConnector.UIProxy.GetDataSet("S_DEL_SORT", " AND 1=1 ")
        grd3.DataSource = ds3.Tables(0)
    End Sub

    Private Sub CAddButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAddButton3.Click
        Dim drNew As DataRow = ds3.Tables(0).NewRow()
        ' This table's key column is ORDER_ID, unlike the SORT_ID used by the other two grids.
        drNew("ORDER_ID") = TMS.GUI.LogixConnector.UIProxy.GetPKID()

        ds3.Tables(0).Rows.Add(drNew)
    End Sub

    Private Sub CDeleteButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CDeleteButton3.Click
        Dim drSelect As DataRow = CommonHelper.GetSelectDataRow(grd3)
        If drSelect Is Nothing Then Exit Sub

        drSelect.Delete()
    End Sub
End Class
