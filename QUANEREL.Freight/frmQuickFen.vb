' Dialog that only reports the user's choice: confirming closes it with OK, cancelling closes it
' with Cancel, and loading does nothing.
Imports TMS.GUI.Control, TMS.Base
Imports System.Web.Script.Serialization

Public Class frmQuickFen

#Region "事件"
    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click
        ' With the form shown through ShowDialog, setting DialogResult closes it and gives the
        ' caller this value as the result.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
#End Region

    Private Sub frmValue_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
End Class
