' Two handlers for the transport editing form. One rebinds grdZhuan to just the IFM_PRE_LIST rows
' that have no TRANS_ID yet. The other swaps the driver on the row selected in grdTrans: it checks
' the row's state, lets the user pick from frmSelectBaodao, looks up truck data, and finds the old
' driver's ID in getGroupDriver before rewriting the row. For rows already saved, it also updates
' ifm_job_trans, may call InOutBaodao, accepts the row's changes and calls sendTrans.
Imports TMS.GUI.LogixConnector

Partial Public Class frmTransEditNew
    Inherits TMS.GUI.Control.CBaseForm

    Private Sub CButton4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CButton4.Click
        Dim dv As New DataView(ds.Tables("IFM_PRE_LIST"))
        dv.RowFilter = "TRANS_ID IS NULL"
        grdZhuan.DataSource = dv
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Dim dr As DataRow
        dr = QUANEREL.Common.CommonHelper.GetSelectDataRow(grdTrans)
        If dr Is Nothing Then
            Return
        End If
        ' Added rows are not in the database yet, so they skip both checks. Modified rows must be
        ' saved first, because the direct UPDATE below bypasses pending edits. Unchanged rows are
        ' refused when CanEditSupplier returns a non-empty message.
        If dr.RowState = DataRowState.Added Then
        ElseIf dr.RowState = DataRowState.Modified Then
            AlertControl1.Show(Me, "", "数据有修改，请先保存")
            Return
        ElseIf dr.RowState = DataRowState.Unchanged Then
            Dim ps As String
            ps = BizHelper.CanEditSupplier(dr("TRANS_ID").ToString())
            If ps <> "" Then
                AlertControl1.Show(Me, "", ps)
                Return
            End If
        End If


        Dim frm As New frmSelectBaodao()
        If frm.ShowDialog() <> DialogResult.OK Then Return

        Dim sql As String
        sql = "select IFM_TRUCK_DRIVER.*,s_truck.truck_type from IFM_TRUCK_DRIVER ,s_truck where IFM_TRUCK_DRIVER.truck_no = s_truck.truck_no(+) and IFM_TRUCK_DRIVER.app_user_id='" & Replace(frm.drDriver("DRIVER_ID").ToString, "'", "''") & "'"
        Dim dt As DataTable
        dt = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", sql).Tables(0)
        ' If the picked driver has no IFM_TRUCK_DRIVER row, both values stay empty and are written
        ' as empty strings.
        Dim truckSeq As String = ""
        Dim truckType As String = ""
        If dt.Rows.Count > 0 Then
            truckSeq = dt.Rows(0)("INTER_NO").ToString
            truckType = dt.Rows(0)("TRUCK_TYPE").ToString
        End If
        Dim newDriverID As String = ""

        ' The old driver's ID must be found before the row is overwritten, since the match uses
        ' the row's current DRIVER and TRUCK_NO; it stays empty when nothing matches.
        Dim dtSuppliers As DataTable = getGroupDriver()
        If dtSuppliers.Select("NAME='" & Replace(dr("DRIVER").ToString, "'", "''") & "' AND TRUCK_NO='" & Replace(dr("TRUCK_NO").ToString, "'", "''") & "'").Length > 0 Then
            newDriverID = dtSuppliers.Select("NAME='" & Replace(dr("DRIVER").ToString, "'", "''") & "' AND TRUCK_NO='" & Replace(dr("TRUCK_NO").ToString, "'", "''") & "'")(0)("ID")
        End If

        dr("DRIVER") = frm.drDriver("DRIVER_NAME").ToString
        dr("TRUCK_NO") = frm.drDriver("TRUCK_NO").ToString
        dr("TRUCK_SEQ") = truckSeq
        dr("TRUCK_MODEL") = truckType
        dr("GROUP_NAME") = groupName
        dr("APP_USER_ID") = frm.drDriver("DRIVER_ID").ToString
        dr("APP_WAIXIE_ID") = DBNull.Value
        sql = "update ifm_job_trans set DRIVER='" & Replace(frm.drDriver("DRIVER_NAME").ToString, "'", "''") & "',TRUCK_NO='" & Replace(frm.drDriver("TRUCK_NO").ToString, "'", "''") & "',TRUCK_SEQ='" & Replace(truckSeq, "'", "''") & "',TRUCK_MODEL='" & Replace(truckType, "'", "''") & "',GROUP_NAME='" & Replace(groupName, "'", "''") & "',APP_USER_ID='" & Replace(frm.drDriver("DRIVER_ID").ToString, "'", "''") & "',APP_WAIXIE_ID=null where trans_id='" & Replace(dr("TRANS_ID").ToString, "'", "''") & "'"
        RefreshAppStatus()
        ' For an Added row only the in-memory values change; the UPDATE, InOutBaodao,
        ' AcceptChanges and sendTrans are all skipped.
        If dr.RowState = DataRowState.Added Then Return
        UIProxy.ExeSql(sql)
        ' InOutBaodao runs only when the picked driver's ID differs from the old one, so picking
        ' the same driver again skips it.
        If dr("APP_USER_ID").ToString <> newDriverID Then
            BizHelper.InOutBaodao(dr("APP_USER_ID").ToString, newDriverID, dr("TRANS_ID").ToString)
        End If
        ' Marking the row Unchanged after the direct UPDATE keeps the next click from stopping at
        ' the Modified check.
        dr.AcceptChanges()
        sendTrans(dr) '代表司机发送消息
    End Sub
End Class
