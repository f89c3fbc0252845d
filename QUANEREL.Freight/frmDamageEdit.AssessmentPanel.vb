' Manages the damage assessment charge rows for one damage record, which refreshJS loads into dsJS
' from ACC_DRIVER by REL_ID. The rows follow a status workflow: new rows start as not applied,
' submit sets them to applied, approve or reject act on applied rows, and revert sends approved
' rows back to returned. Two DataViews over the same table split the rows between the working grid
' and the approved grid, so a status change moves a row from one grid to the other without a
' reload. The save button writes every pending change, while submit, approve, reject and revert
' each write one row through SaveRow.
Imports TMS.Model
Imports TMS.GUI.LogixConnector
Partial Public Class frmDamageEdit
    Inherits TMS.GUI.Control.CBaseForm

    ''' <summary>Saves only this row, so other pending edits wait for the save button.</summary>
    Private Function SaveRow(ByVal dr As DataRow) As Boolean
        ' Clone copies the schema without the data, so the imported row is the only row sent.
        ' ImportRow keeps its row state and original values, so the update treats it as the same
        ' changed row.
        Dim dsRow As DataSet = dsJS.Clone()
        dsRow.Tables(0).ImportRow(dr)
        If Not UIProxy.UpdateDataSet(dsRow) Then Return False
        ' After a successful write, only this row is accepted and marked unchanged, so the later
        ' full save does not send it again.
        dr.AcceptChanges()
        Return True
    End Function

    Private Sub CButton21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton21.Click

        Dim dr As DataRow = QUANEREL.Common.CommonHelper.GetSelectDataRow(grdOther)
        If dr Is Nothing Then Exit Sub
        dr.Delete()

    End Sub

    Private Sub hideContainerBottom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CButton22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton22.Click
        refreshJS()
    End Sub

    Private Sub refreshJS()
        ' Replaces dsJS entirely, so any unsaved additions, edits or deletions are dropped.
        dsJS = UIProxy.GetDataSet("ACC_DRIVER", " and REL_ID = " & DamageID)

        ' Not applied, applied and returned rows are the ones still being worked on in grdJS. A
        ' row with any other status shows in neither grid.
        Dim view1 As New DataView(dsJS.Tables(0), "JS_STATUS in ('未申请','已申请','已退回')", "", DataViewRowState.CurrentRows)
        grdJS.DataSource = view1

        ' Settled and approved rows go to grdApproved, and btnBack reads its selection from there.
        Dim view2 As New DataView(dsJS.Tables(0), "JS_STATUS in ('已结算','已审核')", "", DataViewRowState.CurrentRows)
        grdApproved.DataSource = view2
    End Sub

    Private Sub CButton23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton23.Click
        ' The row is added only locally and reaches the database with the next save. Its not
        ' applied status puts it straight into grdJS.
        Dim dr As DataRow = dsJS.Tables(0).NewRow
        dr("INTER_ID") = UIProxy.GetPKID
        dr("JS_STATUS") = "未申请"
        dr("JOB_TYPE") = "质损"
        dr("REL_ID") = DamageID
        dr("CREATE_BY") = UserInfo.userName
        dr("CREATE_DATE") = UIProxy.GetAppServerDateTime
        dr("CHARGE_NAME") = "质损考核"
        dsJS.Tables(0).Rows.Add(dr)
    End Sub

    Private Sub CButton24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton24.Click
        Dim dr As DataRow = QUANEREL.Common.CommonHelper.GetSelectDataRow(grdJS)
        If dr Is Nothing Then Exit Sub
        ' Only not applied or returned rows may be deleted. Delete marks a saved row for removal
        ' on the next save, or drops a never-saved row at once; either way the row leaves the view
        ' immediately.
        If dr("JS_STATUS").ToString = "未申请" OrElse dr("JS_STATUS").ToString = "已退回" Then
            dr.Delete()
            MessageBox.Show("要确认删除，请再次点击保存按钮")
        Else
            MessageBox.Show("仅能删除未申请/已退回的项目")
        End If
    End Sub

    Private Sub CButton28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton28.Click
        For Each dr As DataRow In dsJS.Tables(0).Rows
            ' Deleted rows are skipped because reading their fields throws. Any failing check
            ' stops the whole save before anything is written.
            If dr.RowState <> DataRowState.Deleted Then
                If dr("KAOHE").ToString = "" Then
                    MessageBox.Show("考核对象必填")
                    Exit Sub
                End If
                If dr("KAOHE").ToString = "司机" AndAlso dr("DRIVER").ToString = "" Then
                    MessageBox.Show("考核对象为司机时，司机必填")
                    Exit Sub
                End If
                If dr("KAOHE").ToString = "承运单位" AndAlso dr("GROUP_NAME").ToString = "" Then
                    MessageBox.Show("考核对象为承运单位时，承运单位必填")
                    Exit Sub
                End If
                If dr("CHARGE_NAME").ToString = "" Then
                    MessageBox.Show("费用项目必填")
                    Exit Sub
                End If
                If dr("AMOUNT").ToString = "" Then
                    MessageBox.Show("金额必填")
                    Exit Sub
                End If
                ' This is only a warning and the save goes on. For example, a charge name
                ' containing the assessment word with amount 200 gives Val 200 > 0 and shows the
                ' message. An amount of -200, or a non-numeric amount for which Val gives 0, shows
                ' nothing.
                If dr("CHARGE_NAME").ToString.Contains("考核") AndAlso Val(dr("AMOUNT").ToString) > 0 Then
                    MessageBox.Show("本次考核金额大于0，如是罚款扣款请填负数，请核实")
                End If
            End If

        Next
        If UIProxy.UpdateDataSet(dsJS) Then
            ' After success, AcceptChanges removes the deleted rows and marks the rest unchanged,
            ' so none of them are sent again.
            dsJS.AcceptChanges()
            AlertControl1.Show(Me, "", "保存成功")
        Else
            MessageBox.Show("保存失败，请检查字段录入是否超长")
        End If

    End Sub

    Private Sub CButton27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton27.Click
        Dim dr As DataRow = QUANEREL.Common.CommonHelper.GetSelectDataRow(grdJS)
        If dr Is Nothing Then Exit Sub
        ' The same checks as the save button, but only for the selected row. A row with any status
        ' other than not applied or returned is silently left alone.
        If dr("JS_STATUS").ToString = "未申请" OrElse dr("JS_STATUS").ToString = "已退回" Then
            If dr("KAOHE").ToString = "" Then
                MessageBox.Show("考核对象必填")
                Exit Sub
            End If
            If dr("KAOHE").ToString = "司机" AndAlso dr("DRIVER").ToString = "" Then
                MessageBox.Show("考核对象为司机时，司机必填")
                Exit Sub
            End If
            If dr("KAOHE").ToString = "承运单位" AndAlso dr("GROUP_NAME").ToString = "" Then
                MessageBox.Show("考核对象为承运单位时，承运单位必填")
                Exit Sub
            End If
            If dr("CHARGE_NAME").ToString = "" Then
                MessageBox.Show("费用项目必填")
                Exit Sub
            End If
            If dr("AMOUNT").ToString = "" Then
                MessageBox.Show("金额必填")
                Exit Sub
            End If
            If dr("CHARGE_NAME").ToString.Contains("考核") AndAlso Val(dr("AMOUNT").ToString) > 0 Then
                MessageBox.Show("本次考核金额大于0，如是罚款扣款请填负数，请核实")
            End If
            ' The status is set before saving so the stored row carries applied, and from then on
            ' the delete button refuses it.
            dr("JS_STATUS") = "已申请"
            If SaveRow(dr) Then
                AlertControl1.Show(Me, "", "申请成功")
            Else
                MessageBox.Show("保存失败，请检查字段录入是否超长")
            End If
        End If
    End Sub

    Private Sub grvJS_RowCellStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles grvJS.RowCellStyle
        ' Negative handles belong to group or special rows that have no DataRow behind them.
        If e.RowHandle < 0 Then
            Return
        End If

        ' Only the status cell is coloured, orange for applied and red for returned. Every other
        ' cell is set back to transparent.
        If Me.grvJS.GetDataRow(e.RowHandle)("JS_STATUS").ToString = "已申请" AndAlso e.Column.FieldName = "JS_STATUS" Then
            e.Appearance.BackColor = Color.Orange
        ElseIf Me.grvJS.GetDataRow(e.RowHandle)("JS_STATUS").ToString = "已退回" AndAlso e.Column.FieldName = "JS_STATUS" Then
            e.Appearance.BackColor = Color.Red
        Else
            e.Appearance.BackColor = Color.Transparent
        End If
    End Sub

    Private Sub CButton25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApprove.Click
        Dim dr As DataRow = QUANEREL.Common.CommonHelper.GetSelectDataRow(grdJS)
        If dr Is Nothing Then Exit Sub
        ' Approval is allowed only from applied. The approver and the application server time are
        ' saved with it, and the row then moves to grdApproved.
        If dr("JS_STATUS").ToString = "已申请" Then
            dr("JS_STATUS") = "已审核"
            dr("APPROVE_BY") = UserInfo.userName
            dr("APPROVE_DATE") = UIProxy.GetAppServerDateTime
            If SaveRow(dr) Then
                AlertControl1.Show(Me, "", "审核成功")
            Else
                MessageBox.Show("审核失败，请刷新后重试")
            End If
        Else
            MessageBox.Show("仅能审批已申请的项目")
        End If
    End Sub

    Private Sub btnReject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReject.Click
        Dim dr As DataRow = QUANEREL.Common.CommonHelper.GetSelectDataRow(grdJS)
        If dr Is Nothing Then Exit Sub
        If dr("JS_STATUS").ToString = "已申请" Then
            ' Returning clears the approval fields, and the returned status lets the row be
            ' edited, deleted or submitted again.
            dr("JS_STATUS") = "已退回"
            dr("APPROVE_BY") = DBNull.Value
            dr("APPROVE_DATE") = DBNull.Value
            If SaveRow(dr) Then
                AlertControl1.Show(Me, "", "已退回")
            Else
                MessageBox.Show("退回失败，请刷新后重试")
            End If
        Else
            MessageBox.Show("仅能退回已申请的项目")
        End If
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Dim dr As DataRow = QUANEREL.Common.CommonHelper.GetSelectDataRow(grdApproved)
        If dr Is Nothing Then Exit Sub
        ' A filled DRIVER_MONTH locks the row against revert, and this is checked before the
        ' status is.
        If dr("DRIVER_MONTH").ToString <> "" Then
            MessageBox.Show("已计入工资单，不可撤回")
            Exit Sub
        End If
        If dr("JS_STATUS").ToString = "已审核" Then
            ' Only Yes reverts; No and Cancel leave the row untouched. Settled rows fall through
            ' to the else branch.
            If MessageBox.Show("是否退回？", "提示", MessageBoxButtons.YesNoCancel) = Windows.Forms.DialogResult.Yes Then
                dr("JS_STATUS") = "已退回"
                dr("APPROVE_BY") = DBNull.Value
                dr("APPROVE_DATE") = DBNull.Value
                If SaveRow(dr) Then
                    AlertControl1.Show(Me, "", "已退回")
                Else
                    MessageBox.Show("退回失败，请检查字段录入是否超长")
                End If
            End If
        Else
            MessageBox.Show("仅能退回已审核的项目")
        End If
    End Sub

    Private Sub DockPanel1_VisibilityChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.Docking.VisibilityChangedEventArgs) Handles DockPanel1.VisibilityChanged
        ' Keeps the panel on top of the other controls whenever its visibility changes.
        Me.DockPanel1.BringToFront()
    End Sub
End Class
