' A dialog form that closes with an OK or Cancel DialogResult and exposes the public pol field,
' which holds a value for whoever opened it.
Imports TMS.GUI.Control
Imports DevExpress.XtraGrid.Columns
Imports TMS.Model.Query
Imports TMS.Model
Imports System.Data.SqlClient
Public Class frmHuiConfig
    Dim ds As DataSet
    Public pol As String = ""
    Private Sub CRefreshButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CRefreshButton1.Click

    End Sub
    
    Private Sub frmChaoqi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
       
    End Sub


    ''' <summary>
    ''' Calls confirm, the same routine as the confirm button, so a grid double-click acts as a
    ''' confirm.
    ''' </summary>
    Private Sub grdData_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        confirm()
    End Sub

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Clears pol before closing with OK, so this exit returns OK with an empty pol.
        pol = ""
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click
       confirm()
    End Sub

    Sub confirm()
       
    End Sub
    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        ' Closes with Cancel and leaves pol as it was.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
