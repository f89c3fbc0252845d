' Shows the first table of a caller-supplied DataSet in a grid and saves edits back through
' UIProxy.UpdateDataSet, closing with OK after a successful save or Cancel when cancelled. The
' caller must set ds, and optionally b_test, before the form loads.
Imports TMS.GUI.LogixConnector

Public Class frmArRes
    Public ds As DataSet
    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' When True, Load disables the save button; set it before showing the form.
    ''' </summary>
    Public b_test As Boolean = False
    Private Sub frmArRes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ds must already hold at least one table here.
        grdData.DataSource = ds.Tables(0)
        If b_test Then
            CSaveButton1.Enabled = False
        End If
    End Sub

    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        If UIProxy.UpdateDataSet(ds) Then
            ' Runs only after a successful update; if the update returns False, pending changes
            ' stay marked and the dialog remains open.
            ds.AcceptChanges()
            MessageBox.Show("已保存")
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub
End Class
