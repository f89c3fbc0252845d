' Edits the S_APPROVE_CONFIG rows in a grid and keeps S_PRIVILEGE records in step with each row's
' PRIVILEGE_ID. The shared DataSet is filled on load and on refresh, and rows are added or deleted
' only in memory until save. Save pushes the DataSet through UIProxy.UpdateDataSet, then writes
' privilege SQL chosen by each row's state, then calls AcceptChanges.
Imports TMS.GUI.LogixConnector
Public Class frmApproveConfig
    ''' <summary>
    ''' Replaced wholesale on refresh, which drops any unsaved edits.
    ''' </summary>
    Private ds As DataSet

    Private Sub CRefreshButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CRefreshButton1.Click
        ds = UIProxy.GetDataSet("S_APPROVE_CONFIG", " AND 1=1 ")
        Me.grdData.DataSource = ds.Tables(0)
    End Sub

    Private Sub frmChaoqi_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds = UIProxy.GetDataSet("S_APPROVE_CONFIG", " AND 1=1 ")
        Me.grdData.DataSource = ds.Tables(0)
    End Sub

    Private Sub CAddButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAddButton1.Click
        Dim dr As DataRow = ds.Tables(0).NewRow
        ' The key is set when the row is created, so the new row carries an INTER_ID into the
        ' update.
        dr("INTER_ID") = UIProxy.GetPKID()
        ds.Tables(0).Rows.Add(dr)
    End Sub

    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        Dim dr As DataRow
        ' The privilege records are written only once the update succeeds, from the row states
        ' AcceptChanges resets below.
        If Not UIProxy.UpdateDataSet(ds) Then
            Return
        End If
        For Each dr In ds.Tables(0).Rows
            ' Added rows with an empty PRIVILEGE_ID get no privilege record.
            If dr.RowState = DataRowState.Added AndAlso dr("PRIVILEGE_ID").ToString <> "" Then
                UIProxy.ExeSql("insert into s_privilege values('0320" & dr("PRIVILEGE_ID").ToString.Replace("'", "''") & "','司机费用结算-" & dr("STATUS_NAME").ToString.Replace("'", "''") & "','0320',null,null,null,null)")
            ElseIf dr.RowState = DataRowState.Modified Then
                ' An empty-to-value change inserts, a value-to-empty change deletes, and a
                ' value-to-value change renames; for example, changing "05" to "07" updates
                ' '032005' to '032007'.
                If dr("PRIVILEGE_ID", System.Data.DataRowVersion.Original).ToString <> dr("PRIVILEGE_ID").ToString Then
                    If dr("PRIVILEGE_ID", System.Data.DataRowVersion.Original).ToString = "" Then
                        UIProxy.ExeSql("insert into s_privilege values('0320" & dr("PRIVILEGE_ID").ToString.Replace("'", "''") & "','司机费用结算-" & dr("STATUS_NAME").ToString.Replace("'", "''") & "','0320',null,null,null,null)")
                    ElseIf dr("PRIVILEGE_ID").ToString = "" Then
                        UIProxy.ExeSql("DELETE S_PRIVILEGE WHERE PRIVILEGE_ID='0320" & dr("PRIVILEGE_ID", System.Data.DataRowVersion.Original).ToString.Replace("'", "''") & "' AND PRIVILEGE_ID<>'0320'")
                    Else
                        UIProxy.ExeSql("UPDATE S_PRIVILEGE SET PRIVILEGE_ID = '0320" & dr("PRIVILEGE_ID").ToString.Replace("'", "''") & "' WHERE PRIVILEGE_ID = '0320" & dr("PRIVILEGE_ID", System.Data.DataRowVersion.Original).ToString.Replace("'", "''") & "'")
                    End If
                End If
            ElseIf dr.RowState = DataRowState.Deleted Then
                ' A deleted row exposes its values only through the Original version. If that id
                ' is empty the key becomes '0320', and the extra clause stops that record being
                ' deleted.
                UIProxy.ExeSql("DELETE S_PRIVILEGE WHERE PRIVILEGE_ID='0320" & dr("PRIVILEGE_ID", System.Data.DataRowVersion.Original).ToString.Replace("'", "''") & "' AND PRIVILEGE_ID<>'0320'")

            End If
        Next
        ' Must follow the loop, because it clears the row states and Original values the loop
        ' reads.
        ds.AcceptChanges()
        MessageBox.Show("已保存")
    End Sub

    Private Sub CDeleteButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CDeleteButton1.Click
        Dim dr As DataRow = QUANEREL.Common.CommonHelper.GetSelectDataRow(Me.grdData)
        If dr Is Nothing Then
            Return
        End If
        ' Marks the row Deleted, or removes it outright if it was never saved, so save can act on
        ' it.
        dr.Delete()
    End Sub

    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCloseButton1.Click
        Me.Close()
    End Sub

    Private Sub GridView1_RowCellStyle(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridView1.RowCellStyle
        If Me.GridView1.GetDataRow(e.RowHandle) Is Nothing Then
            Return
        End If
        Dim dr As DataRow = Me.GridView1.GetDataRow(e.RowHandle)
        If e.Column.FieldName = "STATUS_NAME" Then
            ' Val gives 0 for non-numeric text, which yields a fully transparent colour.
            e.Appearance.BackColor = Drawing.Color.FromArgb(CInt(Val(dr("BK_COLOR").ToString)))
        End If
    End Sub
End Class
