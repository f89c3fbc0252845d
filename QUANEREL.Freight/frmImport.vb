' Checks the rows in dv, which are about to be imported, for VINs repeated inside the batch or
' already stored in ifm_pre_list, and lets the user resolve them before the import is accepted. On
' load, the main grid is bound to dv and the scan runs either automatically or after a Yes/No
' prompt, depending on a config switch. The scan works on dt, a copy of dv, and writes messages
' into its DMG_DESC and CUS_CMD_NO columns. A second grid lists only the flagged rows. Keep
' buttons remove rows from dt only, delete buttons also remove the matching CAR_ID row from dv's
' table, and OK is refused while flagged rows remain.
Imports QUANEREL.Common

Public Class frmImport
    ''' <summary>
    ''' Must be set by the caller before the form loads, because Load binds it and copies it
    ''' straight away.
    ''' </summary>
    Public dv As DataView
    ''' <summary>
    ''' Working copy that holds the duplicate messages; each scan rebuilds it, so messages never
    ''' reach dv.
    ''' </summary>
    Private dt As DataTable
    Private Sub frmImport_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        grdList.DataSource = dv
        Dim val As String = CommonHelper.GetGmConfig(GmConfig.Key_Import_Sckbzdjs)
        If val.ToUpper() = "ON" Then
            ' Editing is enabled only around the recalculation and switched off again right after.
            gvList.OptionsBehavior.Editable = True
            grdList.DoCalcAllRows()
            gvList.OptionsBehavior.Editable = False
        End If
        dt = dv.ToTable().Copy()

        Dim t2 As String = CommonHelper.GetGmConfig(GmConfig.Key_Import_Agdr_Whether)

        ' With the switch ON, the scan runs without asking.
        If t2.ToUpper() = "ON" Then
            CButton6_Click(Nothing, Nothing)
        Else
            Dim t As DialogResult = MessageBox.Show("是否开始检测重复导入数据？", "提示", MessageBoxButtons.YesNo)


            If t = Windows.Forms.DialogResult.Yes Then
                CButton6_Click(Nothing, Nothing)
            End If

        End If

    End Sub

    Private Sub SearchChongfuData()


        ''先看数据内有无重复的
        dt = dv.ToTable().Copy()
        Dim dr1, dr2 As DataRow
        ' Every row is compared with every row, itself included, and the CAR_ID inequality
        ' excludes the self-match. With rows A and B sharing VIN X and WORK_NO 1 but having
        ' CAR_IDs 10 and 11, both are flagged.
        For Each dr1 In dt.Rows
            For Each dr2 In dt.Rows
                If dr1("VIN").ToString() = dr2("VIN").ToString() AndAlso dr1("VIN").ToString() <> "" AndAlso dr1("WORK_NO").ToString() = dr2("WORK_NO").ToString() AndAlso dr1("CAR_ID").ToString() <> dr2("CAR_ID").ToString() Then
                    dr1("CUS_CMD_NO") = "表格内有重复车架号，建议删除其中一台"
                End If
            Next
        Next


        Dim str As String
        For Each dr1 In dt.Rows
            If dr1.RowState <> DataRowState.Deleted Then

                ' An empty WORK_NO widens the database match to any stored row with the same VIN.
                If dr1("WORK_NO").ToString() <> "" Then
                    ' SqlText doubles single quotes so each value stays inside its SQL literal.
                    str = "ifm_pre_list.vin='" + SqlText(dr1("VIN").ToString()) + "' and ifm_pre_list.WORK_NO='" + SqlText(dr1("WORK_NO").ToString()) + "' and ifm_pre_list.car_id<> '" + SqlText(dr1("CAR_ID").ToString()) + "' "
                Else
                    str = "ifm_pre_list.vin='" + SqlText(dr1("VIN").ToString()) + "' and ifm_pre_list.car_id<> '" + SqlText(dr1("CAR_ID").ToString()) + "' "
                End If


                ' Newest first, so Rows(0) gives the most recent earlier import.
                Dim dt3 As DataTable = CommonHelper.GetDataBySql("select CREATE_BY,CREATE_DATE from ifm_pre_list where " + str + " order by CREATE_DATE desc", "TMP_LAST").Tables(0)
                If dt3.Rows.Count > 0 Then
                    dr1("DMG_DESC") = "已导入次数：" + dt3.Rows.Count.ToString() + "，上次导入：" + dt3.Rows(0)("CREATE_BY").ToString() + " " + dt3.Rows(0)("CREATE_DATE").ToString()
                    ' Overwrites any in-batch message, so DMG_DESC being set marks a database
                    ' duplicate.
                    dr1("CUS_CMD_NO") = "数据库内有重复车架号"
                End If
            End If
        Next

    End Sub

    Private Shared Function SqlText(value As String) As String
        Return value.Replace("'", "''")
    End Function

    Private Sub BindChongfuData()
        grd2.DataSource = dt.DefaultView
        ' The filter shows only rows that received a message during the scan.
        dt.DefaultView.RowFilter = "DMG_DESC IS NOT NULL or CUS_CMD_NO is not null  "
        If dt.DefaultView.Count = 0 Then
            AlertControl1.Show(Me, "提示", "检测完毕，没有发现重复数据")
            Return
        End If


        MessageBox.Show("检测完毕，请处理下表的重复数据后导入", "注意", MessageBoxButtons.OK, MessageBoxIcon.Warning)

    End Sub

    Private Sub CCancelButton1_Click(sender As System.Object, e As System.EventArgs) Handles CCancelButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub CButton1_Click(sender As System.Object, e As System.EventArgs) Handles btnOk.Click
        ' Committing first drops rows deleted with the keep or delete buttons, so they no longer
        ' count as unresolved.
        dt.AcceptChanges()
        If dt.Select("DMG_DESC IS NOT NULL or CUS_CMD_NO is not null").Length > 0 Then
            MessageBox.Show("请处理完上表所有重复的数据", "注意", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub CButton6_Click(sender As System.Object, e As System.EventArgs) Handles btnScan.Click
        Dim waitForm As New DevExpress.Utils.WaitDialogForm("检测重复项中...", "请稍后")
        Try
            btnScan.Enabled = False

            btnOk.Enabled = False

            SearchChongfuData()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "错误", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        Finally
            waitForm.Close()
            waitForm.Dispose()

            btnScan.Enabled = True

            btnOk.Enabled = True
        End Try
        BindChongfuData()
    End Sub

    Private Sub btnBao1_Click(sender As System.Object, e As System.EventArgs) Handles btnBao1.Click
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(grd2)
        If dr Is Nothing Then
            Return
        End If
        ' Removed from dt only, so the row stays in dv and will be imported.
        dr.Delete()
    End Sub

    Private Sub btnBaoAll_Click(sender As System.Object, e As System.EventArgs) Handles btnBaoAll.Click


        If MessageBox.Show("检测出的重复导入过的车架号全部保留吗？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            ' Clearing dt keeps every flagged row in dv and lets OK pass.
            dt.Rows.Clear()
        End If
    End Sub

    Private Sub btnDel1_Click(sender As System.Object, e As System.EventArgs) Handles btnDel1.Click
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(grd2)
        If dr Is Nothing Then
            Return
        End If
        ' Deletes the first dv row with the same CAR_ID, then removes the row from the results.
        dv.Table.Select("CAR_ID='" + dr("CAR_ID").ToString() + "'")(0).Delete()
        dr.Delete()
    End Sub

    Private Sub btnDelAll_Click(sender As System.Object, e As System.EventArgs) Handles btnDelAll.Click
        If MessageBox.Show("检测出的重复导入过的车架号全部删除吗？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            Dim dr As DataRow
            Dim kept As New List(Of String)
            For Each dr In dt.Select("DMG_DESC IS NOT NULL or CUS_CMD_NO is not null")
                ' A row repeated only within the batch keeps its first occurrence.
                Dim key As String = dr("VIN").ToString() + "|" + dr("WORK_NO").ToString()
                ' Rows flagged only inside the batch keep one row for each VIN|WORK_NO key. If A
                ' and B share a key, A stays in dv and B is deleted. Rows flagged from the
                ' database are always deleted.
                If dr("DMG_DESC") Is DBNull.Value AndAlso Not kept.Contains(key) Then
                    kept.Add(key)
                    Continue For
                End If
                dv.Table.Select("CAR_ID='" + dr("CAR_ID").ToString() + "'")(0).Delete()
            Next
            ' All flagged rows are handled at this point, so the results are emptied.
            dt.Rows.Clear()
        End If

    End Sub

    Private Sub CButton1_Click_1(sender As System.Object, e As System.EventArgs) Handles CButton1.Click
        ' Manual rerun of the recalculation done on load.
        gvList.OptionsBehavior.Editable = True
        grdList.DoCalcAllRows()
        gvList.OptionsBehavior.Editable = False
    End Sub
End Class
