' Shows, for the customer in cus, the distinct shen, city and brand rows joined on del, plus one
' blank column for each S_POL entry, in a grid for editing. The query and the column building run
' only while b_new is True, then it is cleared, so showing the same form again keeps earlier
' edits. The caller sets cus first and reads dtData after an OK result.
Imports DevExpress.XtraEditors
Imports TMS.GUI.LogixConnector

Public Class frmChargeImport
    Public dtData As DataTable
    Public cus As String = ""
    Public dtPol As DataTable = UIProxy.GetDataSet("S_POL", " AND 1=1 ").Tables(0)
    Public b_new As Boolean = True

    Private Sub frmTruckStaff_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If b_new Then
            Dim sql As String = "select distinct s_oil_city.shen, s_oil_city.city, ifm_pre_list.brand " & _
                                "     from s_oil_city, ifm_pre_list  " & _
                                "      where s_oil_city.del = ifm_pre_list.del  " & _
                                "and ifm_pre_list.customer='" & Replace(cus, "'", "''") & "' " & _
                                " order by shen desc,city,brand desc "

            dtData = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", sql).Tables(0)

            For Each dr As DataRow In dtPol.Rows
                ' Repeated POL values are skipped, so each gets one column in both table and grid.
                If Not dtData.Columns.Contains("POL_" & dr("POL").ToString) Then
                    dtData.Columns.Add("POL_" & dr("POL").ToString)
                    Dim dc As New DevExpress.XtraGrid.Columns.GridColumn
                    dc.FieldName = "POL_" & dr("POL").ToString
                    dc.Caption = dr("POL").ToString
                    dc.Visible = True
                    ' Using the current column count places each new column last.
                    dc.VisibleIndex = grvData.Columns.Count
                    dc.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
                    dc.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
                    grvData.Columns.Add(dc)
                End If
            Next

            gcData.DataSource = dtData
            b_new = False
        End If
    End Sub

    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click
        ' Committing marks the edits unchanged before dtData is handed back.
        dtData.AcceptChanges()
        DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

End Class
