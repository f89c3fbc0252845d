' Loads one vehicle record by its numeric id, binds it to the form's controls, and lets the user
' fill its POL and DEL address columns from a customer address picker. All edits go into the
' single row of the public dtVin table. Save and close only set the dialog result, so the caller
' reads dtVin afterwards.
Imports TMS.GUI.LogixConnector
Imports TMS.GUI.Control
Public Class frmFenDuan
    Public vin_id As String = ""
    Public dtVin As DataTable
    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCloseButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        ' Nothing is written here; the edited row remains in dtVin.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub frmFenDuan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim vinKey As Long
        ' The record is fetched only when vin_id parses as a Long, and the parsed number, not the
        ' raw text, is added to the filter; otherwise dtVin stays unset.
        If vin_id <> "" AndAlso Long.TryParse(vin_id, vinKey) Then
            dtVin = UIProxy.GetDataSet("d_vin", " AND vin_id=" & vinKey.ToString()).Tables(0)
            Dim row As DataRow = dtVin.Rows(0)
            BindFields(Me, dtVin.DataSet)
        End If
    End Sub

    Private Sub CButtonEdit1_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles CButtonEdit1.ButtonClick
        Dim obj As New frmSelectCustomerAddress
        ' The picker is limited to the row's CUSTOMER, which needs Load to have filled dtVin.
        obj.sname = dtVin.Rows(0)("CUSTOMER").ToString()
        If obj.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim row As DataRow = dtVin.Rows(0)
            ' All seven POL columns are replaced together from the picker's selection.
            row("POL") = obj.selAddress
            row("POL_SHEN") = obj.selShen
            row("POL_CITY") = obj.selCity
            row("POL_QU") = obj.selQu
            row("POL_ADDRESS") = obj.selDesc
            row("POL_MAN") = obj.selMan
            row("POL_TEL") = obj.selTel

        End If
    End Sub

    Private Sub CButtonEdit2_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles CButtonEdit2.ButtonClick
        Dim obj As New frmSelectCustomerAddress
        obj.sname = dtVin.Rows(0)("CUSTOMER").ToString()
        If obj.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim row As DataRow = dtVin.Rows(0)
            ' Mirrors the POL handler, filling the DEL columns instead.
            row("DEL") = obj.selAddress
            row("DEL_SHEN") = obj.selShen
            row("DEL_CITY") = obj.selCity
            row("DEL_QU") = obj.selQu
            row("DEL_ADDRESS") = obj.selDesc
            row("DEL_MAN") = obj.selMan
            row("DEL_TEL") = obj.selTel
        End If
    End Sub

End Class
