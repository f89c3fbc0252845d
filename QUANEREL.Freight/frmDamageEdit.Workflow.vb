' Drives the workflow of one damage claim held in ds, whose IFM_DAMAGE table holds the claim as
' row 0 and whose other tables hold its remittance, fee, write-off, car and log rows. Sign-off
' buttons stamp the column named by the button's Tag and save at once. The progress buttons change
' T1–T6 and the CLJD stage only in memory, leaving them for the form's save. Routing passes the
' claim between users through CURR_USER, GET_FROM and GET_DATE, and 发送, 流转结束 and 发表意见 go through
' Ready and SaveStep, which write a log row and save. The salary status moves from blank to 已提交
' and then to 已确认 or 已锁定, each change saved through CSaveButton1_Click, while deleting and editing
' grid rows is limited to the row's creator, a blank creator or privilege 040302.
Imports QUANEREL.Common
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports TMS.GUI.LogixConnector
Imports TMS.Model

Partial Public Class frmDamageEdit
    Inherits TMS.GUI.Control.CBaseForm

    ''' <summary>
    ''' Signs or unsigns the claim in the column whose name is the clicked button's Tag. A blank
    ''' column gets "user(yyyy-MM-dd HH:mm)", a column signed by the current holder is cleared, and
    ''' the whole ds is saved at once.
    ''' </summary>
    Private Sub CButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnK3.Click, btnK4.Click, btnK5.Click, btnK6.Click, btnK2.Click

        Dim dr As DataRow = ds.Tables(0).Rows.Item(0)

        ' A row still in Added state has never been stored, so signing is refused until the first
        ' save.
        If dr.RowState = DataRowState.Added Then
            MessageBox.Show("新建数据请先保存再审核提交")
            Return
        End If


        If CheckSave() = False Then
            Return
        End If

        ' Val turns blank or non-numeric text into 0, so a missing amount counts as zero instead
        ' of throwing.
        Dim scale = CDec(Val(dr("HUI_AMOUNT").ToString))

        ' The final sign-off needs the write-off to balance. HUI_AMOUNT 1000 passes with
        ' BAOXIAN_AMOUNT 600, SELL_AMOUNT 300 and DIANFU_AMOUNT 100, but fails with any other sum.
        If sender.tag.ToString = "K6" AndAlso scale <> (CDec(Val(dr("BAOXIAN_AMOUNT").ToString)) + CDec(Val(dr("SELL_AMOUNT").ToString)) + CDec(Val(dr("DIANFU_AMOUNT").ToString))) Then
            MessageBox.Show("回销金额和财务回销数据不匹配。" & vbCrLf & _
                              "请检查等式是否成立：回销金额 = 保险回销 + 卖出金额 +外协扣款")
            Return
        End If


        If dr.Item(sender.Tag).ToString.Trim = "" Then
            dr.Item(sender.Tag) = UserInfo.userName & "(" & Date.Now.ToString("yyyy-MM-dd HH:mm") & ")"
            ' Signing K6 also closes the claim: CLJD becomes 完结, and T5 and T6 get the current
            ' time, the same fields that 理赔回销 and 完结 set by hand.
            If sender.Tag.ToString = "K6" Then
                ds.Tables("IFM_DAMAGE").Rows(0)("CLJD") = "完结"
                ds.Tables("IFM_DAMAGE").Rows(0)("T5") = Date.Now
                ds.Tables("IFM_DAMAGE").Rows(0)("T6") = Date.Now
            End If
        Else
            ' Unsigning needs both a stamp that begins with the user's name and a claim currently
            ' routed to that user.
            If dr.Item(sender.Tag).ToString.StartsWith(UserInfo.userName) AndAlso dr("CURR_USER").ToString = UserInfo.userName Then
                dr.Item(sender.Tag) = ""
            Else
                MessageBox.Show("非流转到本人，不可取消签字")
                Return
            End If
        End If

        ' The K6 stage fields set above are persisted only by this same save; if it fails, nothing
        ' below runs and the changes stay pending in ds.
        If UIProxy.UpdateDataSet(ds) Then

            ' AcceptChanges marks the saved rows unchanged, so the next UpdateDataSet does not
            ' send them again.
            ds.AcceptChanges()
            AlertControl1.Show(Me, "", "操作完毕")
            RefreshEditable()

            ' Copies the claim's state to the IFM_PRE_LIST rows with the same CAR_ID: B_DMG = 1,
            ' the current CLJD stage, the user and the database's SYSDATE. Single quotes in each
            ' value are doubled so the value stays inside its SQL string literal.
            UIProxy.ExeSql("UPDATE IFM_PRE_LIST SET B_DMG = 1,DMG_DO='" & Replace(ds.Tables("IFM_DAMAGE").Rows(0)("CLJD").ToString, "'", "''") & "',DMG_DO_BY='" & Replace(UserInfo.userName, "'", "''") & "',DMG_DO_DATE=SYSDATE WHERE CAR_ID = '" & Replace(ds.Tables("IFM_DAMAGE").Rows(0)("CAR_ID").ToString, "'", "''") & "'")

            hasSave = True
        End If
    End Sub

    ''' <summary>
    ''' 撤回 lets the user who last sent the claim (GET_FROM) take it back. CURR_USER returns to that
    ''' user and GET_FROM is cleared, so a second 撤回 does nothing, and unlike 发送 no log row is
    ''' written.
    ''' </summary>
    Private Sub CButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton12.Click

        If ds.Tables("IFM_DAMAGE").Rows(0).RowState = DataRowState.Added Then
            MessageBox.Show("新建数据请先保存再操作")
            Return
        End If

        If CheckSave() = False Then
            Return
        End If

        ' Other users get no message here; the click simply does nothing.
        If ds.Tables("IFM_DAMAGE").Rows(0)("GET_FROM").ToString = UserInfo.userName Then
            If MessageBox.Show("需要撤回吗？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                ds.Tables("IFM_DAMAGE").Rows(0)("CURR_USER") = UserInfo.userName
                ds.Tables("IFM_DAMAGE").Rows(0)("GET_FROM") = ""
                ds.Tables("IFM_DAMAGE").Rows(0)("GET_DATE") = UIProxy.GetAppServerDateTime
                If UIProxy.UpdateDataSet(ds) Then
                    AlertControl1.Show(Me, "", "已撤回")
                    ds.AcceptChanges()
                Else
                    MessageBox.Show("操作失败，请检查网络情况，并退出重试")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Moving the focus re-evaluates editability, because the rule depends on the focused row's
    ''' CREATE_BY.
    ''' </summary>
    Private Sub GridView2_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView2.FocusedRowChanged
        SetHuiKuanGrideditable()
    End Sub

    ''' <summary>
    ''' Decides whether the remittance grid's view may be edited for the focused row. The row's
    ''' creator, a blank creator or privilege 040302 qualify, and then only while K5 is unsigned and
    ''' privilege 040309 is held. With no focused row, the previous setting stays.
    ''' </summary>
    Private Sub SetHuiKuanGrideditable()
        '只能由本人 在 杂费阶段 修改数据
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(grdHuikuan)
        If dr Is Nothing Then Return

        If dr.Item("CREATE_BY").ToString = "" OrElse dr.Item("CREATE_BY").ToString = UserInfo.userName OrElse UserInfo.HasPrivilege("040302") Then

            ' Once K5 is signed, the grid stays read-only even for the creator.
            If ds.Tables("IFM_DAMAGE").Rows(0).Item("K5").ToString <> "" Then
                GridView2.OptionsBehavior.Editable = False
            Else
                Dim bEd = UserInfo.HasPrivilege("040309")
                GridView2.OptionsBehavior.Editable = bEd
            End If
        Else
            GridView2.OptionsBehavior.Editable = False
        End If
    End Sub
    ''' <summary>
    ''' Follows the same rule as SetHuiKuanGrideditable for the grdZa row, but the final privilege
    ''' is 040310 and the view changed is GridView3.
    ''' </summary>
    Private Sub SetZafeiGrideditable()
        '只能由本人 在 杂费阶段 修改数据
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(grdZa)
        If dr Is Nothing Then Return

        If dr.Item("CREATE_BY").ToString = "" OrElse dr.Item("CREATE_BY").ToString = UserInfo.userName OrElse UserInfo.HasPrivilege("040302") Then

            If ds.Tables("IFM_DAMAGE").Rows(0).Item("K5").ToString <> "" Then
                GridView3.OptionsBehavior.Editable = False
            Else
                Dim bEd = UserInfo.HasPrivilege("040310")
                GridView3.OptionsBehavior.Editable = bEd
            End If
        Else
            GridView3.OptionsBehavior.Editable = False
        End If
    End Sub
    ''' <summary>
    ''' 返回给经办人: the current holder sends the claim back to its creator and is recorded in GET_FROM,
    ''' so they can still take it back with 撤回.
    ''' </summary>
    Private Sub CButton7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackCreateBy.Click
        If ds.Tables("IFM_DAMAGE").Rows(0).RowState = DataRowState.Added Then
            MessageBox.Show("新建数据请先保存再操作")
            Return
        End If

        If CheckSave() = False Then
            Return
        End If
        ' Only the holder named in CURR_USER may return the claim; anyone else gets no message.
        If ds.Tables("IFM_DAMAGE").Rows(0)("CURR_USER").ToString = UserInfo.userName Then
            If MessageBox.Show("需要返回给经办人吗？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                ds.Tables("IFM_DAMAGE").Rows(0)("CURR_USER") = ds.Tables("IFM_DAMAGE").Rows(0)("CREATE_BY")
                ds.Tables("IFM_DAMAGE").Rows(0)("GET_FROM") = UserInfo.userName
                ds.Tables("IFM_DAMAGE").Rows(0)("GET_DATE") = UIProxy.GetAppServerDateTime
                If UIProxy.UpdateDataSet(ds) Then
                    AlertControl1.Show(Me, "", "已返回给经办人")
                    ds.AcceptChanges()
                Else
                    MessageBox.Show("操作失败，请检查网络情况，并退出重试")
                End If
            End If
        End If

    End Sub

    Private Sub GridView2_FocusedColumnChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView2.FocusedColumnChanged
        SetHuiKuanGrideditable()
    End Sub

    ''' <summary>
    ''' Adds an IFM_DAMAGE_PAY2 row stamped with a new key, the user and the server time, and linked
    ''' by DAMAGE_ID. The row is stored only when ds is next saved.
    ''' </summary>
    Private Sub CButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton8.Click
        Dim dr As DataRow = ds.Tables("IFM_DAMAGE_PAY2").NewRow
        dr("INTER_ID") = UIProxy.GetPKID
        dr("CREATE_BY") = UserInfo.userName
        dr("CREATE_DATE") = UIProxy.GetAppServerDateTime
        dr("DAMAGE_ID") = ds.Tables("IFM_DAMAGE").Rows(0).Item("DAMAGE_ID")

        ds.Tables("IFM_DAMAGE_PAY2").Rows.Add(dr)

    End Sub

    ''' <summary>
    ''' Deletes the focused grdZa row under the same owner rule as CanDeleteRow. Delete only marks a
    ''' stored row, so the database loses it on the next save; an unsaved row is dropped at once.
    ''' </summary>
    Private Sub CButton7_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton7.Click
        Dim dr = CommonHelper.GetSelectDataRow(grdZa)
        If dr Is Nothing Then Return
        If dr.Item("CREATE_BY").ToString <> "" AndAlso dr.Item("CREATE_BY").ToString <> UserInfo.userName AndAlso UserInfo.HasPrivilege("040302") = False Then
            MessageBox.Show("该记录只能本人删除")
            Return
        End If

        dr.Delete()
    End Sub

    Private Sub GridView3_FocusedColumnChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView3.FocusedColumnChanged
        SetZafeiGrideditable()
    End Sub

    Private Sub GridView3_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView3.FocusedRowChanged
        SetZafeiGrideditable()
    End Sub

    ''' <summary>
    ''' Shows fixed help text on what each sign-off locks and what the six stages mean.
    ''' </summary>
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Dim strout As String = "任意签字：锁定基本信息，考核信息" + vbCrLf + "财务核对：锁定汇款，杂费" + vbCrLf + "财务核销：锁定财务回销" + vbCrLf + "1：接到报案：是指驾驶员出险，负责人进行系统登记；2.上报保险：是指保险报案；3：资料收集（已打款）：经销店端已经解决；4.资料邮寄：是指把理赔材料邮寄给保险公司；5.理赔回销：保险公司理赔款到账；6.完结：是指财务核销完毕"
        MessageBox.Show(strout, "帮助提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Sets the report time T1 and puts the stage back to 接到报案, whatever later stage it held. Like
    ''' the other stage buttons, this changes ds only.
    ''' </summary>
    Private Sub CButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton9.Click

        ' Only the creator or a holder of privilege 040302 may change the stage.
        If (ds.Tables("IFM_DAMAGE").Rows(0)("CREATE_BY").ToString() <> UserInfo.userName AndAlso UserInfo.HasPrivilege("040302") = False) Then
            MessageBox.Show("只能由创建者变更处理进度", "提示", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        Dim f As New frmGetDate("时间日期", "时间日期", Date.Now)
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then
            ds.Tables("IFM_DAMAGE").Rows(0)("T1") = f.result
            ds.Tables("IFM_DAMAGE").Rows(0)("CLJD") = "接到报案"
        End If
    End Sub

    Private Sub CButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton10.Click

        If (ds.Tables("IFM_DAMAGE").Rows(0)("CREATE_BY").ToString() <> UserInfo.userName AndAlso UserInfo.HasPrivilege("040302") = False) Then
            MessageBox.Show("只能由创建者变更处理进度", "提示", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        ' The button toggles. When T2 is set, it is cleared and the stage falls back to 接到报案, even
        ' if T3, T4 or later fields are still filled in.
        If ds.Tables("IFM_DAMAGE").Rows(0)("T2").ToString.Trim <> "" Then
            ds.Tables("IFM_DAMAGE").Rows(0)("T2") = ""
            ds.Tables("IFM_DAMAGE").Rows(0)("CLJD") = "接到报案"
        Else
            Dim f As New frmGetDate("时间日期", "时间日期", Date.Now)
            If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                ds.Tables("IFM_DAMAGE").Rows(0)("T2") = f.result
                ' A new T2 advances the stage only from 接到报案, so a claim already at a later stage
                ' keeps that stage.
                If ds.Tables("IFM_DAMAGE").Rows(0)("CLJD").ToString() = "接到报案" Then
                    ds.Tables("IFM_DAMAGE").Rows(0)("CLJD") = "上报保险"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Toggles T3 the same way; a new T3 moves the stage to 资料收集（已打款） only from 接到报案 or 上报保险.
    ''' </summary>
    Private Sub CButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton13.Click


        If (ds.Tables("IFM_DAMAGE").Rows(0)("CREATE_BY").ToString() <> UserInfo.userName AndAlso UserInfo.HasPrivilege("040302") = False) Then
            MessageBox.Show("只能由创建者变更处理进度", "提示", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        If ds.Tables("IFM_DAMAGE").Rows(0)("T3").ToString.Trim <> "" Then
            ds.Tables("IFM_DAMAGE").Rows(0)("T3") = ""
            ds.Tables("IFM_DAMAGE").Rows(0)("CLJD") = "接到报案"
        Else
            Dim f As New frmGetDate("时间日期", "时间日期", Date.Now)
            If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                ds.Tables("IFM_DAMAGE").Rows(0)("T3") = f.result

                If ds.Tables("IFM_DAMAGE").Rows(0)("CLJD").ToString() = "上报保险" OrElse ds.Tables("IFM_DAMAGE").Rows(0)("CLJD").ToString() = "接到报案" Then
                    ds.Tables("IFM_DAMAGE").Rows(0)("CLJD") = "资料收集（已打款）"
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Toggles T4; a new T4 moves the stage to 资料邮寄 from any of the three earlier stages, so a
    ''' claim at 理赔回销 or 完结 keeps its stage.
    ''' </summary>
    Private Sub CButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton11.Click

        If (ds.Tables("IFM_DAMAGE").Rows(0)("CREATE_BY").ToString() <> UserInfo.userName AndAlso UserInfo.HasPrivilege("040302") = False) Then
            MessageBox.Show("只能由创建者变更处理进度", "提示", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        If ds.Tables("IFM_DAMAGE").Rows(0)("T4").ToString.Trim <> "" Then
            ds.Tables("IFM_DAMAGE").Rows(0)("T4") = ""
            ds.Tables("IFM_DAMAGE").Rows(0)("CLJD") = "接到报案"
        Else
            Dim f As New frmGetDate("时间日期", "时间日期", Date.Now)
            If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                ds.Tables("IFM_DAMAGE").Rows(0)("T4") = f.result
                If ds.Tables("IFM_DAMAGE").Rows(0)("CLJD").ToString = "资料收集（已打款）" OrElse ds.Tables("IFM_DAMAGE").Rows(0)("CLJD").ToString() = "上报保险" OrElse ds.Tables("IFM_DAMAGE").Rows(0)("CLJD").ToString() = "接到报案" Then
                    ds.Tables("IFM_DAMAGE").Rows(0)("CLJD") = "资料邮寄"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Toggles T6; a new T6 sets 完结 whatever the current stage is, and clearing T6 returns the
    ''' stage to 接到报案.
    ''' </summary>
    Private Sub CButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton14.Click

        If (ds.Tables("IFM_DAMAGE").Rows(0)("CREATE_BY").ToString() <> UserInfo.userName AndAlso UserInfo.HasPrivilege("040302") = False) Then
            MessageBox.Show("只能由创建者变更处理进度", "提示", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        If ds.Tables("IFM_DAMAGE").Rows(0)("T6").ToString.Trim <> "" Then
            ds.Tables("IFM_DAMAGE").Rows(0)("T6") = ""
            ds.Tables("IFM_DAMAGE").Rows(0)("CLJD") = "接到报案"
        Else
            Dim f As New frmGetDate("时间日期", "时间日期", Date.Now)
            If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                ds.Tables("IFM_DAMAGE").Rows(0)("T6") = f.result
                ds.Tables("IFM_DAMAGE").Rows(0)("CLJD") = "完结"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Toggles T5 and sets 理赔回销 unconditionally; here the override privilege is 040307 rather than
    ''' 040302.
    ''' </summary>
    Private Sub CButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton15.Click

        If (ds.Tables("IFM_DAMAGE").Rows(0)("CREATE_BY").ToString() <> UserInfo.userName AndAlso UserInfo.HasPrivilege("040307") = False) Then
            MessageBox.Show("只能由创建者变更处理进度", "提示", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        If ds.Tables("IFM_DAMAGE").Rows(0)("T5").ToString.Trim <> "" Then
            ds.Tables("IFM_DAMAGE").Rows(0)("T5") = ""
            ds.Tables("IFM_DAMAGE").Rows(0)("CLJD") = "接到报案"
        Else
            Dim f As New frmGetDate("时间日期", "时间日期", Date.Now)
            If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                ds.Tables("IFM_DAMAGE").Rows(0)("T5") = f.result
                ds.Tables("IFM_DAMAGE").Rows(0)("CLJD") = "理赔回销"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Confirms the focused remittance: B_PAY becomes 1, with the user and today's date. A row
    ''' already confirmed only gets a message.
    ''' </summary>
    Private Sub CButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton16.Click
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(grdHuikuan)
        If dr Is Nothing Then
            Return
        End If

        If dr.Item("B_PAY").ToString = "" Then
            dr.Item("B_PAY") = 1
            dr.Item("PAY_BY") = UserInfo.userName
            dr.Item("PAY_DATE") = Date.Today
        Else
            MessageBox.Show("已确认汇款")
        End If
    End Sub

    ''' <summary>
    ''' Undoes a confirmation by nulling B_PAY, PAY_BY and PAY_DATE; a row whose B_PAY is not "1" is
    ''' left as it is.
    ''' </summary>
    Private Sub CButton17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton17.Click
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(grdHuikuan)
        If dr Is Nothing Then
            Return
        End If

        If dr.Item("B_PAY").ToString = "1" Then
            dr.Item("B_PAY") = DBNull.Value
            dr.Item("PAY_BY") = DBNull.Value
            dr.Item("PAY_DATE") = DBNull.Value
        End If
    End Sub

    ''' <summary>
    ''' Submits the salary deduction: SALARY_STATUS becomes 已提交 and the form is saved through
    ''' CSaveButton1_Click.
    ''' </summary>
    Private Sub CButton18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton18.Click

        Dim dr As DataRow = ds.Tables("IFM_DAMAGE").Rows(0)

        ' Submitting is allowed for the creator or privilege 040302, when the status is blank, 已确认
        ' or 已锁定 and IsDamageLocked returns False. A claim already at 已提交 is refused.
        If Not ((dr("CREATE_BY").ToString() = UserInfo.userName OrElse UserInfo.HasPrivilege("040302")) AndAlso _
           (dr("SALARY_STATUS").ToString() = "" OrElse dr("SALARY_STATUS").ToString() = "已确认" OrElse dr("SALARY_STATUS").ToString() = "已锁定") AndAlso _
           IsDamageLocked() = False) Then

            MessageBox.Show("不满足提交条件(须本人提交，且本单未被确认锁定)")
            Return
        End If

        dr("SALARY_STATUS") = "已提交"
        CSaveButton1_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Withdraws the salary status. 已提交 goes back to blank for any user, while 已确认 needs privilege
    ''' 040311 and also clears SALARY_BY, CONFIRM_DATE and DRIVER_MONTH. 已锁定 cannot be withdrawn
    ''' here.
    ''' </summary>
    Private Sub CButton19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton19.Click
        If ds.Tables("IFM_DAMAGE").Rows(0)("SALARY_STATUS").ToString() = "已提交" Then
            ds.Tables("IFM_DAMAGE").Rows(0)("SALARY_STATUS") = ""
            CSaveButton1_Click(Nothing, Nothing)
        ElseIf ds.Tables("IFM_DAMAGE").Rows(0)("SALARY_STATUS").ToString() = "已确认" Then
            ' Without privilege 040311, the click returns silently.
            If UserInfo.HasPrivilege("040311") = False Then
                Return
            End If
            ds.Tables("IFM_DAMAGE").Rows(0)("SALARY_STATUS") = DBNull.Value
            ds.Tables("IFM_DAMAGE").Rows(0)("SALARY_BY") = DBNull.Value
            ds.Tables("IFM_DAMAGE").Rows(0)("CONFIRM_DATE") = DBNull.Value
            ds.Tables("IFM_DAMAGE").Rows(0)("DRIVER_MONTH") = DBNull.Value
            CSaveButton1_Click(Nothing, Nothing)

        Else
            MessageBox.Show("不满足撤回条件")
        End If
    End Sub

    ''' <summary>
    ''' Confirms a submitted deduction, which requires status 已提交 and privilege 040311.
    ''' </summary>
    Private Sub CButton20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfirm.Click

        If ds.Tables("IFM_DAMAGE").Rows(0)("SALARY_STATUS").ToString() <> "已提交" OrElse UserInfo.HasPrivilege("040311") = False Then
            MessageBox.Show("不满足确认条件")
            Return
        End If

        Dim dr As DataRow = ds.Tables("IFM_DAMAGE").Rows(0)


        ' With DRIVER_MP or DRIVER_AMOUNT filled in, the status becomes 已锁定, which CButton19
        ' cannot withdraw. With both blank, it becomes 已确认.
        If dr("DRIVER_MP").ToString.Trim <> "" OrElse dr("DRIVER_AMOUNT").ToString.Trim <> "" Then
            dr("SALARY_STATUS") = "已锁定"
        Else
            dr("SALARY_STATUS") = "已确认"
        End If

        dr("SALARY_BY") = UserInfo.userName
        dr("CONFIRM_DATE") = Date.Today
        ' An existing DRIVER_MONTH is kept; otherwise the current month is written in yyyy-MM
        ' form.
        If dr("DRIVER_MONTH").ToString = "" Then
            dr("DRIVER_MONTH") = Date.Today.ToString("yyyy-MM")
        End If
        CSaveButton1_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Adds the chosen car as an IFM_DAMAGE_CAR row linked to the claim; the row is stored on the
    ''' next save.
    ''' </summary>
    Private Sub CButton20_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton20.Click
        Dim f As New frmSelectCar()
        If f.ShowDialog() = DialogResult.OK Then
            Dim dr1 As DataRow = f.SelRow

            Dim new_row As DataRow = ds.Tables("IFM_DAMAGE_CAR").NewRow()
            new_row("INTER_ID") = UIProxy.GetPKID()
            new_row("CAR_ID") = dr1("CAR_ID")
            new_row("VIN") = dr1("VIN")
            new_row("DEL") = dr1("DEL")
            new_row("BRAND") = dr1("BRAND")
            new_row("CAR_MODEL") = dr1("CAR_MODEL")
            new_row("DAMAGE_ID") = ds.Tables("IFM_DAMAGE").Rows(0)("DAMAGE_ID")


            ds.Tables("IFM_DAMAGE_CAR").Rows.Add(new_row)
        End If

    End Sub

    ''' <summary>A new row of one of the claim's grids, owned by the current user (as 新增杂费 makes them).</summary>
    Private Function AddClaimRow(ByVal table As String) As DataRow
        ' Each row gets a fresh key from GetPKID and the claim's DAMAGE_ID. It is added to the
        ' table at once, so callers can set more columns on the returned row; nothing is saved
        ' here.
        Dim dr As DataRow = ds.Tables(table).NewRow
        dr("INTER_ID") = UIProxy.GetPKID
        dr("CREATE_BY") = UserInfo.userName
        dr("DAMAGE_ID") = ds.Tables("IFM_DAMAGE").Rows(0).Item("DAMAGE_ID")
        ds.Tables(table).Rows.Add(dr)
        Return dr
    End Function

    ''' <summary>The owner rule of 删除杂费: the creator, a blank creator, or privilege 040302.</summary>
    Private Function CanDeleteRow(ByVal dr As DataRow) As Boolean
        ' Any user passes when the creator is blank. Otherwise the method shows the refusal
        ' itself, so callers just return on False.
        If dr.Item("CREATE_BY").ToString = "" OrElse dr.Item("CREATE_BY").ToString = UserInfo.userName OrElse UserInfo.HasPrivilege("040302") Then Return True
        MessageBox.Show("该记录只能本人删除")
        Return False
    End Function

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        ' The new remittance row takes CREATE_DATE from the application server's clock.
        AddClaimRow("IFM_DAMAGE_PAY")("CREATE_DATE") = UIProxy.GetAppServerDateTime
    End Sub

    Private Sub CButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton3.Click
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(grdHuikuan)
        If dr Is Nothing OrElse Not CanDeleteRow(dr) Then Return
        ' A confirmed remittance must be un-confirmed with CButton17 before it can be deleted.
        If dr.Item("B_PAY").ToString = "1" Then
            MessageBox.Show("已确认汇款，请先撤销汇款")
            Return
        End If
        dr.Delete()
    End Sub

    Private Sub btnAddHX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddHX.Click
        ' New write-off rows start with today's date as IN_DATE.
        AddClaimRow("IFM_DAMAGE_HX")("IN_DATE") = Date.Today
    End Sub

    Private Sub btnDelHX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelHX.Click
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(grdJZ)
        ' Deleting a write-off row checks only the owner rule.
        If dr IsNot Nothing AndAlso CanDeleteRow(dr) Then dr.Delete()
    End Sub

    ''' <summary>查找车辆: fills the 质损商品车信息 fields from the chosen car.</summary>
    Private Sub CButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton2.Click
        Dim f As New frmSelectCar()
        If f.ShowDialog() <> DialogResult.OK Then Return
        Dim dr As DataRow = ds.Tables("IFM_DAMAGE").Rows(0)
        ' Each pair is a claim column and the selected car's column it is copied from; for
        ' example, TRAILER_NO takes TRUCK_NO. A source column missing from the selection is
        ' skipped, leaving the claim's value as it was.
        For Each m As String() In {({"CAR_ID", "CAR_ID"}), ({"CAR_VIN", "VIN"}), ({"CAR_BRAND", "BRAND"}), ({"CAR_MODEL", "CAR_MODEL"}), ({"CAR_POL", "POL"}), ({"CAR_DEL", "DEL"}), ({"CAR_FROM_CITY", "FROM_CITY"}), ({"CAR_TO_CITY", "TO_CITY"}), ({"CAR_POD", "POD"}), ({"CAR_TRANS_NO", "TRANS_NO"}), ({"CAR_GROUP_NAME", "GROUP_NAME"}), ({"DRIVER", "DRIVER"}), ({"TRAILER_NO", "TRUCK_NO"})}
            If f.SelRow.Table.Columns.Contains(m(1)) Then dr(m(0)) = f.SelRow(m(1))
        Next
    End Sub

    ''' <summary>What 撤回 and 返回给经办人 check first: a stored claim with nothing pending.</summary>
    Private Function Ready() As Boolean
        ' New rows must be stored first; otherwise the result is CheckSave's, and a False from it
        ' stops the caller.
        If ds.Tables("IFM_DAMAGE").Rows(0).RowState = DataRowState.Added Then
            MessageBox.Show("新建数据请先保存再操作")
            Return False
        End If
        Return CheckSave()
    End Function

    ''' <summary>Saves one routing step with its line in the 操作日志.</summary>
    Private Sub SaveStep(ByVal desc As String, ByVal done As String)
        ' The log row joins ds before the save, so the routing change, the log line and any other
        ' pending edits go out in one UpdateDataSet. On failure, they all stay pending in ds.
        Dim r As DataRow = AddClaimRow("IFM_DAMAGE_LOG")
        r("LOG_BY") = UserInfo.userName
        r("LOG_DATE") = UIProxy.GetAppServerDateTime
        r("LOG_DESC") = desc
        If UIProxy.UpdateDataSet(ds) Then
            ds.AcceptChanges()
            AlertControl1.Show(Me, "", done)
        Else
            MessageBox.Show("操作失败，请检查网络情况，并退出重试")
        End If
    End Sub

    ''' <summary>发送: the holder (or, before routing starts, the creator) passes the claim to 下一步处理人.</summary>
    Private Sub CButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton4.Click
        If Not Ready() Then Return
        Dim dr As DataRow = ds.Tables("IFM_DAMAGE").Rows(0)
        ' Before routing starts, CURR_USER is blank and the creator counts as the holder; after
        ' 流转结束 blanks CURR_USER, the creator can send again.
        Dim holder As String = If(dr("CURR_USER").ToString = "", dr("CREATE_BY").ToString, dr("CURR_USER").ToString)
        ' Privilege 040302 lets any user send.
        If holder <> UserInfo.userName AndAlso Not UserInfo.HasPrivilege("040302") Then
            MessageBox.Show("非流转到本人，不可发送")
            Return
        End If
        If edtNextUser.Text.Trim = "" Then
            MessageBox.Show("请选择下一步处理人")
            Return
        End If
        ' The new holder is the trimmed text of edtNextUser.
        dr("CURR_USER") = edtNextUser.Text.Trim
        dr("GET_FROM") = UserInfo.userName
        dr("GET_DATE") = UIProxy.GetAppServerDateTime
        SaveStep("发送给" & edtNextUser.Text.Trim, "已发送")
    End Sub

    ''' <summary>流转结束: the holder ends the routing; the sender can still take it back with 撤回.</summary>
    Private Sub CButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton5.Click
        If Not Ready() Then Return
        Dim dr As DataRow = ds.Tables("IFM_DAMAGE").Rows(0)
        ' Unlike 发送, there is no privilege override here.
        If dr("CURR_USER").ToString <> UserInfo.userName Then
            MessageBox.Show("非流转到本人，不可结束流转")
            Return
        End If
        ' A blank CURR_USER means nobody holds the claim. GET_FROM records the user, so 撤回 can
        ' still take the claim back.
        dr("CURR_USER") = ""
        dr("GET_FROM") = UserInfo.userName
        dr("GET_DATE") = UIProxy.GetAppServerDateTime
        SaveStep("流转结束", "流转结束")
    End Sub

    ''' <summary>发表意见: adds the user's opinion, signed and dated like a sign-off, to 会签意见.</summary>
    Private Sub CButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton6.Click
        If Not Ready() Then Return
        Dim idea As New frmIdea()
        idea.Text = "发表意见"
        idea.TextReadonly = False
        ' Cancelling or entering an empty opinion stops before anything changes.
        If idea.ShowDialog() <> DialogResult.OK OrElse idea.ideaText = "" Then Return
        Dim dr As DataRow = ds.Tables("IFM_DAMAGE").Rows(0)
        ' Each opinion is appended on its own line as "user(yyyy-MM-dd HH:mm)：text". Trim drops
        ' the leading line break when IDEA was empty.
        dr("IDEA") = (dr("IDEA").ToString & vbCrLf & UserInfo.userName & "(" & Date.Now.ToString("yyyy-MM-dd HH:mm") & ")：" & idea.ideaText).Trim
        SaveStep("发表意见：" & idea.ideaText, "意见已发表")
    End Sub

    ''' <summary>
    ''' Opens the 会签意见 text in a larger dialog, read-only when the memo is read-only, and writes the
    ''' result back only on OK.
    ''' </summary>
    Private Sub CMemoEdit1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMemoEdit1.DoubleClick
        Dim idea As New frmIdea()
        idea.Text = "会签意见"
        idea.ideaText = CMemoEdit1.Text
        idea.TextReadonly = CMemoEdit1.Properties.ReadOnly
        If idea.ShowDialog() = DialogResult.OK Then CMemoEdit1.EditValue = idea.ideaText
    End Sub
End Class
