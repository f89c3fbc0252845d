''' <summary>
''' Shows the first table of a caller-supplied DataSet in a grid, closing on button click.
''' </summary>
Public Class frmARnoPrice
    Public ds As DataSet

    Private Sub frmArRes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The caller must set ds, with at least one table, before the form loads.
        grdData.DataSource = ds.Tables(0)
    End Sub

    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCloseButton1.Click
        Me.Close()
    End Sub
End Class
