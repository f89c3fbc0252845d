' Lets the user review rows about to be imported for duplicate VINs before confirming the import.
' The caller sets dv. On load, the form copies dv's rows into dt, then scans dt two ways. One
' check finds rows in the grid that share a VIN and work number under different CAR_IDs. The other
' queries ifm_pre_list for earlier imports of the same VIN. Flagged rows are shown in grd2, and
' the keep and delete buttons clear them from dt, mirroring deletions into dv.Table by CAR_ID. OK
' is refused until no flagged row remains.
Imports QUANEREL.Common
Imports TMS.GUI.Control
Imports TMS.GUI.LogixConnector
Imports DevExpress.Utils

Public Class frmImportSan
    ''' <summary>
    ''' Must be assigned before the form loads, since Load binds and copies it straight away.
    ''' </summary>
    Public dv As DataView
    Dim dt As DataTable
    Private Sub frmImport_Load(sender As Object, e As EventArgs) Handles Me.Load
        grdList.DataSource = dv
        Dim chk As String = CommonHelper.GetGmConfig(GmConfig.ImportUpdateAll)
        If chk.ToUpper() = "ON" Then
            gvList.OptionsBehavior.Editable = True
            grdList.DoCalcAllRows()
            gvList.OptionsBehavior.Editable = False
        End If
        ' dt is a detached copy, so deleting its rows never touches dv; deletions meant for the
        ' import go through dv.Table by CAR_ID.
        dt = dv.ToTable().Copy()

        ' With the setting ON the scan runs automatically; otherwise the user is asked whether to
        ' start it.
        Dim chkImportRepeatData As String = CommonHelper.GetGmConfig(GmConfig.ImportRepeatData)
        If chkImportRepeatData.ToUpper() = "ON" Then
            Call CButton6_Click(Nothing, Nothing)
        Else
            If MessageBox.Show("是否开始检测重复导入数据？", "提示", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                Call CButton6_Click(Nothing, Nothing)
            End If

        End If
    End Sub

    Private Sub SearchChongfuData()
        ' Recopying drops flags and deletions left over from an earlier scan.
        dt = dv.ToTable().Copy()
        ' Both orderings of a pair are visited, so both rows of a duplicate pair get flagged; a
        ' row never flags itself because its own CAR_ID is equal.
        For Each dr1 As DataRow In dt.Rows
            For Each dr2 As DataRow In dt.Rows
                If dr1("VIN").ToString = dr2("VIN").ToString _
                    AndAlso dr1("VIN").ToString <> "" _
                    AndAlso dr1("WORK_NO").ToString = dr2("WORK_NO").ToString _
                    AndAlso dr1("CAR_ID").ToString <> dr2("CAR_ID").ToString Then

                    dr1("CUS_CMD_NO") = "表格内有重复车架号，建议删除其中一台"
                End If
            Next
        Next

        For Each dr As DataRow In dt.Rows
            If dr.RowState <> DataRowState.Deleted Then
                Dim sWhere As String
                ' The work number narrows the lookup only when present; without it, any earlier
                ' import of the VIN with another car_id counts.
                If dr("WORK_NO").ToString <> "" Then
                    sWhere = "ifm_pre_list.vin='" & dr("VIN").ToString.Replace("'", "''") & "' and ifm_pre_list.WORK_NO='" & dr("WORK_NO").ToString.Replace("'", "''") & "' and ifm_pre_list.car_id<> '" & dr("CAR_ID").ToString.Replace("'", "''") & "' "
                Else
                    sWhere = "ifm_pre_list.vin='" & dr("VIN").ToString.Replace("'", "''") & "' and ifm_pre_list.car_id<> '" & dr("CAR_ID").ToString.Replace("'", "''") & "' "
                End If
                Dim dtTmp As DataTable = CommonHelper.GetDataBySql("select CREATE_BY,CREATE_DATE from ifm_pre_list where " & sWhere & " order by CREATE_DATE desc", "TMP_LAST").Tables(0)

                ' Rows are ordered newest first, so row 0 is the latest import; with three earlier
                ' matches, DMG_DESC reports 3 plus that row's creator and date.
                If dtTmp.Rows.Count > 0 Then
                    dr("DMG_DESC") = "已导入次数：" & dtTmp.Rows.Count.ToString & "，上次导入：" & dtTmp.Rows(0)("CREATE_BY").ToString & " " & dtTmp.Rows(0)("CREATE_DATE").ToString

                    ' A database hit overwrites any in-grid flag, and DMG_DESC being set is what
                    ' marks a row as previously imported.
                    dr("CUS_CMD_NO") = "数据库内有重复车架号"
                End If
            End If
        Next

    End Sub

    Private Sub BindChongfuData()
        grd2.DataSource = dt.DefaultView

        ' Only rows flagged by the scan are listed for review.
        dt.DefaultView.RowFilter = "DMG_DESC IS NOT NULL or CUS_CMD_NO is not null  "
        If dt.DefaultView.Count = 0 Then
            AlertControl1.Show(Me, "提示", "检测完毕，没有发现重复数据")
        Else
            MessageBox.Show("检测完毕，请处理下表的重复数据后导入", "注意", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub CButton1_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' Committing removes rows deleted from dt, so only unresolved flagged rows are counted
        ' next.
        dt.AcceptChanges()
        If dt.Select("DMG_DESC IS NOT NULL or CUS_CMD_NO is not null").Length > 0 Then
            MessageBox.Show("请处理完上表所有重复的数据", "注意", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    Private Sub CButton6_Click(sender As Object, e As EventArgs) Handles btnScan.Click
        Dim wd As New DevExpress.Utils.WaitDialogForm("检测重复项中...", "请稍后")
        Dim bDone As Boolean = False
        Try
            btnScan.Enabled = False
            ' Both buttons stay disabled during the scan and are re-enabled in Finally even if the
            ' query throws.
            btnOk.Enabled = False

            SearchChongfuData()
            bDone = True
        Catch ex As Exception
            MessageBox.Show("检测重复项失败：" & ex.Message, "错误", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            wd.Close()
            wd.Dispose()
            btnScan.Enabled = True
            btnOk.Enabled = True

        End Try
        ' The results grid is rebound only after a scan that completed.
        If bDone Then BindChongfuData()
    End Sub

    Private Sub btnBao1_Click(sender As Object, e As EventArgs) Handles btnBao1.Click
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(grd2)
        If dr Is Nothing Then Return
        ' Keeping a row only removes it from the review list; its row in dv stays in the import.
        dr.Delete()
    End Sub

    Private Sub btnBaoAll_Click(sender As Object, e As EventArgs) Handles btnBaoAll.Click
        If MessageBox.Show("检测出的重复导入过的车架号全部保留吗？", "提示", MessageBoxButtons.YesNo) <> DialogResult.Yes Then Exit Sub
        ' Clearing dt marks everything as reviewed, so OK then succeeds with all rows kept.
        dt.Rows.Clear()
    End Sub

    Private Sub btnDel1_Click(sender As Object, e As EventArgs) Handles btnDel1.Click
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(grd2)
        If dr Is Nothing Then Return

        ' Removes the matching CAR_ID row from the import data, then drops it from the review
        ' list.
        dv.Table.Select("CAR_ID='" & dr("CAR_ID").ToString() & "'")(0).Delete()
        dr.Delete()
    End Sub

    Private Sub btnDelAll_Click(sender As Object, e As EventArgs) Handles btnDelAll.Click
        If MessageBox.Show("检测出的重复导入过的车架号全部删除吗？", "提示", MessageBoxButtons.YesNo) <> DialogResult.Yes Then Exit Sub
        Dim kept As New System.Collections.Generic.List(Of String)
        For Each dr As DataRow In dt.Select("DMG_DESC IS NOT NULL or CUS_CMD_NO is not null")
            ' Rows flagged only within the grid keep the first row for each VIN and work number;
            ' two rows with VIN A and work 1 keep the first and delete the second.
            If dr.IsNull("DMG_DESC") Then
                Dim key As String = dr("VIN").ToString() & vbTab & dr("WORK_NO").ToString()
                If Not kept.Contains(key) Then
                    kept.Add(key)
                    Continue For
                End If
            End If
            ' Rows already found in the database are always removed from the import.
            dv.Table.Select("CAR_ID='" & dr("CAR_ID").ToString() & "'")(0).Delete()
        Next
        dt.Rows.Clear()
    End Sub

    Private Sub CButton1_Click_1(sender As Object, e As EventArgs) Handles CButton1.Click
        ' Editing is enabled only for the recalculation, matching the optional step in Load.
        gvList.OptionsBehavior.Editable = True
        grdList.DoCalcAllRows()
        gvList.OptionsBehavior.Editable = False
    End Sub
End Class
