' Maintains three sort tables in one form, each shown in its own grid from the first table of a
' data set fetched by name with the filter " AND 1=1 ". Add and delete only change the in-memory
' tables, and nothing is sent until Save pushes the three sets in a fixed order. Load must run
' before any add, because the add handlers use the data set fields without a null check.
Imports TMS.GUI
Imports QUANEREL.Common

Public Class frmSortCity2

    ''' <summary>
    ''' Replaced by load and by refresh, so the add and delete handlers always work on whichever set
    ''' was fetched last.
    ''' </summary>
    Dim ds As DataSet
    Dim ds2 As DataSet
    Dim ds3 As DataSet

    Private Sub CRefreshButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CRefreshButton1.Click
        ' Fetching a new set drops any adds and deletes in this grid that have not been saved.
        ds = LogixConnector.UIProxy.GetDataSet("S_CITY_SORT2", " AND 1=1 ")
        grdData.DataSource = ds.Tables(0)
    End Sub

    Private Sub CAddButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAddButton1.Click
        Dim dr As DataRow
        ' NewRow takes the table's columns. Only the key is filled here, and the other columns
        ' keep their defaults until edited in the grid.
        dr = ds.Tables(0).NewRow
        dr("SORT_ID") = LogixConnector.UIProxy.GetPKID()
        ds.Tables(0).Rows.Add(dr)
    End Sub

    Private Sub CDeleteButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CDeleteButton1.Click
        ' With no row selected, the handler returns and leaves the table unchanged.
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(grdData)
        If dr Is Nothing Then
            Return
        End If
        ' A row loaded from the server is only marked Deleted so that the save can send it. A row
        ' added since the last accept is removed at once.
        dr.Delete()
    End Sub

    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        ' AndAlso stops at the first set that fails to save, so the later sets are not sent. Each
        ' set is accepted as soon as its own save succeeds; sets not saved keep their pending edits.
        If SaveAndAccept(ds) AndAlso SaveAndAccept(ds2) AndAlso SaveAndAccept(ds3) Then
            ' Shown only when all three sets saved in turn.
            System.Windows.Forms.MessageBox.Show("保存成功")
        Else
            System.Windows.Forms.MessageBox.Show("保存失败，请检查")
        End If

    End Sub

    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCloseButton1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' All three sets are fetched here, so each grid has a table before its buttons are used.
    ''' </summary>
    Private Sub frmSortCity_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ds = LogixConnector.UIProxy.GetDataSet("S_CITY_SORT2", " AND 1=1 ")
        grdData.DataSource = ds.Tables(0)

        ds2 = LogixConnector.UIProxy.GetDataSet("S_BRAND_SORT2", " AND 1=1 ")
        grd2.DataSource = ds2.Tables(0)

        ds3 = LogixConnector.UIProxy.GetDataSet("S_DEL_SORT2", " AND 1=1 ")
        grd3.DataSource = ds3.Tables(0)
    End Sub

    Private Sub CRefreshButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CRefreshButton2.Click
        ds2 = LogixConnector.UIProxy.GetDataSet("S_BRAND_SORT2", " AND 1=1 ")
        grd2.DataSource = ds2.Tables(0)
    End Sub

    Private Sub CAddButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAddButton2.Click
        Dim dr As DataRow
        dr = ds2.Tables(0).NewRow
        dr("SORT_ID") = LogixConnector.UIProxy.GetPKID()
        ds2.Tables(0).Rows.Add(dr)
    End Sub

    Private Sub CDeleteButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CDeleteButton2.Click
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(grd2)
        If dr Is Nothing Then
            Return
        End If
        dr.Delete()
    End Sub

    Private Sub CRefreshButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CRefreshButton3.Click
        ds3 = LogixConnector.UIProxy.GetDataSet("S_DEL_SORT2", " AND 1=1 ")
        grd3.DataSource = ds3.Tables(0)
    End Sub

    Private Sub CAddButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAddButton3.Click
        Dim dr As DataRow
        dr = ds3.Tables(0).NewRow
        ' This table is keyed by ORDER_ID, not SORT_ID like the other two.
        dr("ORDER_ID") = LogixConnector.UIProxy.GetPKID()
        ds3.Tables(0).Rows.Add(dr)
    End Sub

    Private Sub CDeleteButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CDeleteButton3.Click
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(grd3)
        If dr Is Nothing Then
            Return
        End If
        dr.Delete()
    End Sub

End Class
