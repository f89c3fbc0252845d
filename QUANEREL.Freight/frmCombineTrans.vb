' A dialog that looks up a second IFM_JOB_TRANS record by the trans_no typed in edtKey, shows its
' header fields and its IFM_PRE_LIST rows, and confirms combining it into the current record. The
' caller sets currTransNo and currTransID before showing the form. A lookup fills transID, which
' the combine button compares with currTransID and passes to the BizHelper checks. The form only
' ends with OK or Cancel, so any merge is left to the caller, which can read transID.
Imports TMS.Base

Public Class frmCombineTrans
    Dim ds As DataSet
    Public transID As String = ""
    Public currTransNo As String = ""
    Public currTransID As String = ""
    Private Sub CRefreshButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CRefreshButton1.Click
        ' Single quotes are doubled so the typed key stays one quoted literal inside the filter
        ' text.
        ds = TMS.GUI.LogixConnector.UIProxy.GetDataSet("IFM_JOB_TRANS", " and trans_no ='" & edtKey.Text.Trim.Replace("'", "''") & "'")
        ' Only the first matching row is used.
        If ds.Tables(0).Rows.Count > 0 Then
            transID = ds.Tables(0).Rows(0).Item("TRANS_ID").ToString
            edtTransNo.Text = ds.Tables(0).Rows(0).Item("TRANS_NO").ToString
            edtTransDate.EditValue = ds.Tables(0).Rows(0).Item("TRANS_DATE")
            edtTruckNo.Text = ds.Tables(0).Rows(0).Item("TRUCK_NO").ToString
            edtDriver.Text = ds.Tables(0).Rows(0).Item("DRIVER").ToString
            edtCreateBy.Text = ds.Tables(0).Rows(0).Item("CREATE_BY").ToString
            edtCreateDate.EditValue = ds.Tables(0).Rows(0).Item("CREATE_DATE")
            ds.Merge(TMS.GUI.LogixConnector.UIProxy.GetDataSet("IFM_PRE_LIST", " AND TRANS_ID='" & transID.Replace("'", "''") & "'"))
            grdData.DataSource = ds.Tables("IFM_PRE_LIST")
        Else
            ' With no match, clearing transID makes the combine button refuse.
            grdData.DataSource = Nothing
            transID = ""
            edtTransNo.Text = ""
            edtTransDate.EditValue = DBNull.Value
            edtTruckNo.Text = ""
            edtDriver.Text = ""
            edtCreateBy.Text = ""
            edtCreateDate.EditValue = DBNull.Value
        End If
    End Sub

    Private Sub frmChaoqi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        edtCurrNo.Text = currTransNo
    End Sub

    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        ' An empty transID means no record was found, and matching currTransID means the found
        ' record is the current one.
        If transID = "" OrElse transID = currTransID Then
            MessageBox.Show("请先查找另一张派车单", "提示")
            Return
        End If
        If MessageBox.Show("系统将把派车单号[" & edtTransNo.Text & "]内的信息合并到[" & edtCurrNo.Text & "]中，[" & edtTransNo.Text & "]将被删除，是否继续？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            ' Any non-empty reason blocks the combine. The found record must pass the delete
            ' check, then the current record must pass the combine check.
            Dim reason As String = BizHelper.CanDeleteTrans(transID)
            If reason <> "" Then
                MessageBox.Show("[" & edtTransNo.Text & "]" & reason)
                Return
            End If
            Dim reason1 As String = BizHelper.canBeCombine(currTransID)
            If reason1 <> "" Then
                MessageBox.Show("[" & edtCurrNo.Text & "]" & reason1)
                Return
            End If
            ' On a modally shown form, setting DialogResult closes it and returns OK to the
            ' caller.
            DialogResult = Windows.Forms.DialogResult.OK
        Else
            Return
        End If
    End Sub
End Class
