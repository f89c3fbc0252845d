''' <summary>
''' Shows the first table of a DataSet supplied by the caller in a grid, and the button closes the
''' form.
''' </summary>
Public Class frmAPnoPrice

    ''' <summary>
    ''' Must be set, with at least one table, before the form loads.
    ''' </summary>
    Public ds As DataSet

    Private Sub frmArRes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.grdData.DataSource = Me.ds.Tables(0)
    End Sub

    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCloseButton1.Click
        Me.Close()
    End Sub


End Class
