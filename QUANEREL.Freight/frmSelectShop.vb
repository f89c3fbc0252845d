Imports TMS.GUI.LogixConnector

Public Class frmSelectShop
    ''' <summary>
    ''' Comma-separated RULE_ID values: the caller can preset it to preselect rows, and it holds the
    ''' chosen IDs after OK.
    ''' </summary>
    Public IDlist As String = ""
    Public dtList As DataTable

    Private Sub frmSelectShop_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

        ' The query adds B_SEL, set to 0, as the selection flag for each row with a non-null
        ' SHORT_CHARGE.
        dtList = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", "SELECT 0 AS B_SEL,S_OIL_CITY2.* FROM S_OIL_CITY2 WHERE  SHORT_CHARGE IS NOT NULL  ").Tables(0)

        grdShop.DataSource = dtList

        Dim Ss As String
        ' Blank entries are skipped, unmatched IDs are ignored, and only the first matching row is
        ' marked.
        For Each Ss In IDlist.Split(","c)
            If Ss = "" Then Continue For

            ' Doubling single quotes keeps the ID a valid literal in the filter expression.
            If dtList.Select("RULE_ID='" & Ss.Replace("'", "''") & "'").Length > 0 Then
                dtList.Select("RULE_ID='" & Ss.Replace("'", "''") & "'")(0).Item("B_SEL") = 1
            End If

        Next

    End Sub

    Private Sub CConfirmButton1_Click(sender As System.Object, e As System.EventArgs) Handles CConfirmButton1.Click
        IDlist = ""

        Dim drx As DataRow

        ' Selected RULE_ID values are joined in table row order, so selected rows 5 and 9 give
        ' "5,9," before the last comma is removed.
        For Each drx In dtList.Rows
            If drx("B_SEL").ToString = "1" Then IDlist = IDlist + drx("RULE_ID").ToString + ","
        Next

        If IDlist = "" Then
        Else
            IDlist = IDlist.Remove(IDlist.Length - 1, 1)
        End If

        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub CCancelButton1_Click(sender As System.Object, e As System.EventArgs) Handles CCancelButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub GridView1_CellValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanging
        ' Copying the value while the cell is still being edited lets B_SEL show the change at
        ' once.
        GridView1.GetFocusedDataRow.Item("B_SEL") = e.Value
    End Sub
End Class
