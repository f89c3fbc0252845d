Imports TMS.GUI.LogixConnector
Imports TMS.Model
Imports TMS.GUI.Control
Imports TMS.Base
Imports System.Web.Script.Serialization
Imports Newtonsoft.Json
Imports System.Runtime.InteropServices

Partial Public Class frmTransEdit
    Inherits TMS.GUI.Control.CBaseForm

    Private Sub LinkLabel2_LinkClicked_2(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Dim drCurrent As DataRow = ds.Tables("IFM_JOB_TRANS").Rows(0)
        If drCurrent Is Nothing Then
            Return
        End If
        If drCurrent.RowState <> DataRowState.Added Then
            If drCurrent.RowState = DataRowState.Modified Then
                AlertControl1.Show(Me, "", "数据有修改，请先保存")
                Return
            ElseIf drCurrent.RowState = DataRowState.Unchanged Then
                Dim canSubmit As String = BizHelper.CanEditSupplier(drCurrent("TRANS_ID").ToString)
                ' A non-empty result is the refusal message shown to the user.
                If canSubmit <> "" Then
                    AlertControl1.Show(Me, "", canSubmit)
                    Return
                End If
            End If
        End If

        Dim dlg As New frmSelectBaodao()
        If dlg.ShowDialog = DialogResult.OK Then
            ' The outer join keeps the driver even with no s_truck row. TRUCK_TYPE then reads as
            ' an empty string.
            Dim sqlWaixie As String = "select IFM_TRUCK_DRIVER.*,s_truck.truck_type " + _
                                      "from IFM_TRUCK_DRIVER ,s_truck " + _
                                      "where IFM_TRUCK_DRIVER.truck_no = s_truck.truck_no(+) and IFM_TRUCK_DRIVER.app_user_id='" + _
                                       Replace(dlg.drDriver("DRIVER_ID").ToString, "'", "''") + "'"
            Dim dtWaixie As DataTable = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", sqlWaixie).Tables(0)
            Dim dwSeq As String = ""
            Dim dcubage As String = ""
            ' If the driver has no record, TRUCK_SEQ and TRUCK_MODEL are stored empty.
            If (dtWaixie.Rows.Count > 0) Then
                dwSeq = dtWaixie.Rows(0)("INTER_NO").ToString
                dcubage = dtWaixie.Rows(0)("TRUCK_TYPE").ToString()
            End If
            Dim driverId As String = ""
            ' Looks up the previous driver before the job fields are overwritten. driverId stays
            ' empty when no group driver matches both name and truck.
            Dim oldDriver As DataTable = getGroupDriver()
            If oldDriver.Select("NAME='" + drCurrent("DRIVER").ToString + "' AND TRUCK_NO='" + drCurrent("TRUCK_NO").ToString + "'").Length > 0 Then
                driverId = oldDriver.Select("NAME='" + drCurrent("DRIVER").ToString + "' AND TRUCK_NO='" + drCurrent("TRUCK_NO").ToString + "'")(0)("ID")
            End If

            drCurrent("DRIVER") = dlg.drDriver("DRIVER_NAME").ToString
            drCurrent("TRUCK_NO") = dlg.drDriver("TRUCK_NO").ToString
            drCurrent("TRUCK_SEQ") = dwSeq
            drCurrent("TRUCK_MODEL") = dcubage
            drCurrent("GROUP_NAME") = groupName
            drCurrent("APP_USER_ID") = dlg.drDriver("DRIVER_ID").ToString
            drCurrent("APP_WAIXIE_ID") = DBNull.Value
            Dim sql As String = "update ifm_job_trans set DRIVER='" + Replace(dlg.drDriver("DRIVER_NAME").ToString, "'", "''") + _
                                "',TRUCK_NO='" + Replace(dlg.drDriver("TRUCK_NO").ToString, "'", "''") + _
                                "',TRUCK_SEQ='" + Replace(dwSeq, "'", "''") + _
                                "',TRUCK_MODEL='" + Replace(dcubage, "'", "''") + _
                                "',GROUP_NAME='" + Replace(groupName, "'", "''") + _
                                "',APP_USER_ID='" + Replace(dlg.drDriver("DRIVER_ID").ToString, "'", "''") + "',APP_WAIXIE_ID=null" + _
                                " where trans_id='" + Replace(drCurrent("TRANS_ID").ToString, "'", "''") + "'"


            RefreshAppStatus()
            ' The edits above turn an Unchanged row into Modified, so this runs only for jobs
            ' already stored. An Added row keeps its new values in memory until the next save.
            If drCurrent.RowState <> DataRowState.Added Then
                UIProxy.ExeSql(sql)
                ' Records a handover only when the driver changes. With no previous match,
                ' driverId is empty, so a handover is always recorded.
                If drCurrent("APP_USER_ID").ToString() <> driverId Then
                    BizHelper.InOutBaodao(drCurrent("APP_USER_ID").ToString, driverId, drCurrent("TRANS_ID").ToString)
                End If
                ' Marks the row Unchanged to match the database. Without this, the next click
                ' would stop at the "save first" alert.
                drCurrent.AcceptChanges()
                sendTrans(drCurrent)
            End If
        End If

    End Sub
End Class
