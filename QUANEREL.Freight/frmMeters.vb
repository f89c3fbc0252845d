''' <summary>
''' Loads the meters record for the pol and del values set by the caller, adding a new keyed row
''' when none exists, and binds it to the form; saving stamps the first row with the user and server
''' time, then sends the changes back.
''' </summary>
Public Class frmMeters

    Private ds As DataSet
    Public pol As String
    Public del As String

    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCloseButton1.Click
        Me.Close()
    End Sub

    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        ' Save does nothing until Load has filled ds.
        If ds Is Nothing Then Return
        If ds.HasChanges Then
            ds.Tables(0).Rows(0)("UPDATE_BY") = TMS.Model.UserInfo.userName
            ds.Tables(0).Rows(0)("UPDATE_DATE") = TMS.GUI.LogixConnector.UIProxy.GetAppServerDateTime
            If TMS.GUI.LogixConnector.UIProxy.UpdateDataSet(ds) Then
                ' Changes are accepted only after a successful update, so a failed save leaves
                ' them pending.
                ds.AcceptChanges()
            End If
        End If
    End Sub

    Private Sub frmMeters_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Single quotes are doubled so the values stay inside their quoted filter text.
        ds = TMS.GUI.LogixConnector.UIProxy.GetDataSet("S_METERS", " AND POL='" & pol.Trim.Replace("'", "''") & "' AND DEL = '" & del.Trim.Replace("'", "''") & "'")
        ' The added row makes HasChanges true, so the first Save inserts it.
        If ds.Tables(0).Rows.Count <= 0 Then
            Dim row As DataRow = ds.Tables(0).NewRow
            row("INTER_ID") = TMS.GUI.LogixConnector.UIProxy.GetPKID
            row("POL") = pol.Trim
            row("DEL") = del.Trim
            ds.Tables(0).Rows.Add(row)
        End If
        Me.BindFields(Me, ds)
    End Sub
End Class
