' Edits the currently loaded transport order, which is held as the first row of the IFM_JOB_TRANS
' table in the form's DataSet `ds`, together with its route segments and its linked car rows.
' LoadLine turns the segment rows into a strip of stop labels that can be edited or dragged.
' SetReadonly switches editing on or off. Pre/Next step through the caller's list grid `grv` and
' rebind. btnDel_Click checks privilege, business-lock and outsourcing rules, then deletes the
' order on the server and removes or unlinks its rows locally. The form is hidden rather than
' disposed, so one instance can be shown again.
Imports TMS.GUI.Control
Imports TMS.GUI.LogixConnector
Imports QUANEREL.Common
Imports TMS.Model
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.Repository
Imports System.Drawing
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports Newtonsoft.Json.Linq
Partial Public Class frmTransEdit
    Inherits CBaseForm

#Region "Load Transline"

    ''' <summary>
    ''' Rebuilds flpLine with one label per segment row, showing its POL, plus a DEL label after the
    ''' segment whose LINE_SEQ equals the row count. hasLine turns true at the first loaded segment
    ''' (CAR_NUM &gt; 0) and chooses the style. Example: CAR_NUM 0,3,3,0,0 gives a lavender stop,
    ''' two grey DropOnStart stops, a grey DropOffStart stop, then LavenderBlush stops with a final
    ''' DEL label.
    ''' </summary>
    Private Sub LoadLine()

        flpLine.Controls.Clear()

        Dim transID As String = getCurrentTransID()
        Dim hasLine As Boolean = False
        Dim lbl As LabelControl
        Dim i As Integer = -1
        For Each r As DataRow In ds.Tables("IFM_TRANS_LINE").Rows
            i = i + 1
            ' Only the literal text "0" matches here, while the later branches compare through
            ' Val. Empty stops before the first loaded segment are lavender, carry Tag "空", and
            ' take click and double-click edits instead of drag handlers.
            If r("CAR_NUM").ToString() = "0" And Not hasLine Then
                lbl = New DevExpress.XtraEditors.LabelControl()
                lbl.AllowDrop = True
                lbl.Appearance.TextOptions.HAlignment = HorzAlignment.Center
                lbl.Appearance.TextOptions.WordWrap = WordWrap.NoWrap
                lbl.AutoSizeMode = LabelAutoSizeMode.None
                lbl.BorderStyle = BorderStyles.NoBorder
                lbl.Margin = New System.Windows.Forms.Padding(5, 10, 15, 3)
                lbl.Size = New System.Drawing.Size(90, 60)
                lbl.Appearance.BackColor = Color.Lavender
                lbl.Text = r("POL").ToString()
                lbl.Tag = "空"
                flpLine.Controls.Add(lbl)

                AddHandler lbl.DoubleClick, AddressOf lblEdit
                AddHandler lbl.MouseClick, AddressOf lblClick

                ' The final stop's DEL label is added only when LINE_SEQ runs 1..n in table order.
                If Val(r("LINE_SEQ").ToString()) = Val(ds.Tables("IFM_TRANS_LINE").Rows.Count()) Then
                    lbl = New DevExpress.XtraEditors.LabelControl()
                    lbl.AllowDrop = True

                    lbl.Appearance.TextOptions.HAlignment = HorzAlignment.Center
                    lbl.Appearance.TextOptions.WordWrap = WordWrap.NoWrap
                    lbl.AutoSizeMode = LabelAutoSizeMode.None
                    lbl.BorderStyle = BorderStyles.NoBorder
                    lbl.Margin = New System.Windows.Forms.Padding(5, 10, 15, 3)
                    lbl.Size = New System.Drawing.Size(90, 60)
                    lbl.Appearance.BackColor = Color.Lavender
                    lbl.Text = r("DEL").ToString()
                    lbl.Tag = "空"
                    flpLine.Controls.Add(lbl)

                    AddHandler lbl.DoubleClick, AddressOf lblEdit
                    AddHandler lbl.MouseClick, AddressOf lblClick

                    If Not hasLine Then
                        lbl.Appearance.BackColor = Color.Lavender
                    Else
                        lbl.Appearance.BackColor = Color.LavenderBlush
                    End If
                End If
            ElseIf Val(r("CAR_NUM").ToString()) > 0 Then
                lbl = New DevExpress.XtraEditors.LabelControl()
                lbl.AllowDrop = True
                lbl.Appearance.BackColor = Color.FromArgb(224, 224, 224)
                lbl.Appearance.TextOptions.HAlignment = HorzAlignment.Center
                lbl.Appearance.TextOptions.WordWrap = WordWrap.NoWrap
                lbl.AutoSizeMode = LabelAutoSizeMode.None
                lbl.BorderStyle = BorderStyles.NoBorder
                lbl.Margin = New System.Windows.Forms.Padding(5, 10, 15, 3)
                lbl.Size = New System.Drawing.Size(90, 60)
                lbl.Cursor = Cursors.SizeAll

                lbl.Text = r("POL").ToString()
                flpLine.Controls.Add(lbl)

                AddHandler lbl.MouseDown, AddressOf btn_MouseDown
                AddHandler lbl.MouseMove, AddressOf btn_MouseMove
                AddHandler lbl.MouseUp, AddressOf DropOnStart

                hasLine = True
                If Val(r("LINE_SEQ").ToString()) = Val(ds.Tables("IFM_TRANS_LINE").Rows.Count()) Then
                    lbl = New DevExpress.XtraEditors.LabelControl()
                    lbl.AllowDrop = True
                    lbl.Appearance.BackColor = Color.FromArgb(224, 224, 224)
                    lbl.Appearance.TextOptions.HAlignment = HorzAlignment.Center
                    lbl.Appearance.TextOptions.WordWrap = WordWrap.NoWrap
                    lbl.AutoSizeMode = LabelAutoSizeMode.None
                    lbl.BorderStyle = BorderStyles.NoBorder
                    lbl.Margin = New System.Windows.Forms.Padding(5, 10, 15, 3)
                    lbl.Size = New System.Drawing.Size(90, 60)
                    lbl.Cursor = Cursors.SizeAll
                    lbl.Text = r("DEL").ToString()
                    flpLine.Controls.Add(lbl)

                    AddHandler lbl.MouseDown, AddressOf btn_MouseDown
                    AddHandler lbl.MouseMove, AddressOf btn_MouseMove
                    AddHandler lbl.MouseUp, AddressOf DropOnEnd

                End If
            ElseIf Val(r("CAR_NUM").ToString()) = 0 And hasLine Then
                ' hasLine is true here, so an earlier row had cars and i is at least 1, which
                ' keeps Rows(i - 1) in range. The first empty stop after a loaded run marks where
                ' cars leave and gets DropOffStart.
                If Val(ds.Tables("IFM_TRANS_LINE").Rows(i - 1)("CAR_NUM").ToString()) > 0 Then
                    lbl = New DevExpress.XtraEditors.LabelControl()
                    lbl.AllowDrop = True
                    lbl.Appearance.BackColor = Color.FromArgb(224, 224, 224)
                    lbl.Appearance.TextOptions.HAlignment = HorzAlignment.Center
                    lbl.Appearance.TextOptions.WordWrap = WordWrap.NoWrap
                    lbl.AutoSizeMode = LabelAutoSizeMode.None
                    lbl.BorderStyle = BorderStyles.NoBorder
                    lbl.Margin = New System.Windows.Forms.Padding(5, 10, 15, 3)
                    lbl.Size = New System.Drawing.Size(90, 60)
                    lbl.Cursor = Cursors.SizeAll
                    lbl.Text = r("POL").ToString()
                    flpLine.Controls.Add(lbl)

                    AddHandler lbl.MouseDown, AddressOf btn_MouseDown
                    AddHandler lbl.MouseMove, AddressOf btn_MouseMove
                    AddHandler lbl.MouseUp, AddressOf DropOffStart
                Else
                    lbl = New DevExpress.XtraEditors.LabelControl()
                    lbl = New DevExpress.XtraEditors.LabelControl()
                    lbl.AllowDrop = True
                    lbl.Appearance.TextOptions.HAlignment = HorzAlignment.Center
                    lbl.Appearance.TextOptions.WordWrap = WordWrap.NoWrap
                    lbl.AutoSizeMode = LabelAutoSizeMode.None
                    lbl.BorderStyle = BorderStyles.NoBorder
                    lbl.Margin = New System.Windows.Forms.Padding(5, 10, 15, 3)
                    lbl.Size = New System.Drawing.Size(90, 60)
                    lbl.Appearance.BackColor = Color.LavenderBlush
                    lbl.Text = r("POL").ToString()
                    lbl.Tag = "空"
                    flpLine.Controls.Add(lbl)

                    AddHandler lbl.DoubleClick, AddressOf lblEdit
                    AddHandler lbl.MouseClick, AddressOf lblClick
                End If

                If Val(r("LINE_SEQ").ToString()) = Val(ds.Tables("IFM_TRANS_LINE").Rows.Count()) Then
                    lbl = New DevExpress.XtraEditors.LabelControl()
                    lbl.AllowDrop = True
                    lbl.Appearance.TextOptions.HAlignment = HorzAlignment.Center
                    lbl.Appearance.TextOptions.WordWrap = WordWrap.NoWrap
                    lbl.AutoSizeMode = LabelAutoSizeMode.None
                    lbl.BorderStyle = BorderStyles.NoBorder
                    lbl.Margin = New System.Windows.Forms.Padding(5, 10, 15, 3)
                    lbl.Size = New System.Drawing.Size(90, 60)
                    lbl.Appearance.BackColor = Color.LavenderBlush
                    lbl.Text = r("DEL").ToString()
                    lbl.Tag = "空"
                    flpLine.Controls.Add(lbl)

                    AddHandler lbl.DoubleClick, AddressOf lblEdit
                    AddHandler lbl.MouseClick, AddressOf lblClick
                End If
            End If
        Next
    End Sub

#End Region

#Region ""

    ''' <summary>
    ''' Every listed edit and action is first set from b_readonly. When isJS is False, the
    ''' route-editing controls, grvLine, btnAutoDel and btnSend are enabled again even for a
    ''' read-only order, while grvCar and grvCar2 keep the read-only setting. btnAutoDel is set only
    ''' in that branch, so it is left unchanged when isJS is True.
    ''' </summary>
    Private Sub SetReadonly(ByVal b_readonly As Boolean, ByVal isJS As Boolean)

        edtNo.Properties.ReadOnly = b_readonly
        edtTRANS_DATE.Properties.ReadOnly = b_readonly
        edtTihuoRemark.Properties.ReadOnly = b_readonly
        edtRemark.Properties.ReadOnly = b_readonly

        btnDel.Enabled = Not b_readonly
        btnSend.Enabled = Not b_readonly
        btnPrint.Enabled = Not b_readonly
        LinkLabel5.Enabled = Not b_readonly '收获加油里程
        LinkLabel3.Enabled = Not b_readonly
        LinkLabel6.Enabled = Not b_readonly
        LinkLabel16.Enabled = Not b_readonly
        LinkLabel4.Enabled = Not b_readonly
        LinkLabel1.Enabled = Not b_readonly
        lblNewZi.Enabled = Not b_readonly
        lblNewZi7.Enabled = Not b_readonly
        lkCalc.Enabled = Not b_readonly
        lkHEbing.Enabled = Not b_readonly
        lblImport.Enabled = Not b_readonly
        lblDownload.Enabled = Not b_readonly

        btnInit.Enabled = Not b_readonly
        btnPol.Enabled = Not b_readonly
        CButton1.Enabled = Not b_readonly
        flpLine.AllowDrop = Not b_readonly
        btnDelSelect.Enabled = Not b_readonly
        grvLine.OptionsBehavior.Editable = Not b_readonly
        grvCar.OptionsBehavior.Editable = Not b_readonly
        grvCar2.OptionsBehavior.Editable = Not b_readonly
        If Not isJS Then
            btnInit.Enabled = True
            btnPol.Enabled = True
            CButton1.Enabled = True
            flpLine.AllowDrop = True
            btnDelSelect.Enabled = True
            grvLine.OptionsBehavior.Editable = True

            btnAutoDel.Enabled = True
            btnSend.Enabled = True
        End If
    End Sub

#End Region


#Region ""

    ''' <summary>
    ''' Commits the pending edit of the sender's binding so the bound DataRow gets the new value at
    ''' once. Any exception, such as a sender that is not a BaseEdit, is swallowed.
    ''' </summary>
    Private Sub EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim c As DevExpress.XtraEditors.BaseEdit = sender
            c.BindingManager.EndCurrentEdit()
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "XtraGrid"
    Private Sub btnPre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPre.Click
        If Me.grv Is Nothing Then
            Return
        End If

        grv.MovePrev()

        ' The order is reloaded from the focused row's TRANS_ID. At the first or last row the move
        ' does nothing, so the same order is loaded again.
        Me.iRow = Me.grv.FocusedRowHandle
        ' The row comes from the caller's list grid, so its TRANS_ID column selects the order that
        ' BindData loads.
        Me.transID = Me.grv.GetDataRow(iRow)("TRANS_ID")

        Me.BindData(Nothing)
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        If Me.grv Is Nothing Then
            Return
        End If

        ' As with btnPre, a move past the last row leaves the focus unchanged, and the same order
        ' is rebound.
        grv.MoveNext()

        Me.iRow = Me.grv.FocusedRowHandle
        Me.transID = Me.grv.GetDataRow(iRow)("TRANS_ID")

        Me.BindData(Nothing)
    End Sub

#End Region

#Region ""
    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Hides rather than closes, matching FormClosing, so the instance stays alive.
        Me.Hide()
    End Sub
#End Region

    ''' <summary>
    ''' Closing is cancelled in every branch and the form is hidden instead. With unsaved changes in
    ''' ds, OK hides it and Cancel keeps it open and editable.
    ''' </summary>
    Private Sub frmTransEdit_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If ds.HasChanges Then
            If MessageBox.Show("数据未保存，请问是否确定关闭？", "提示", MessageBoxButtons.OKCancel) = Windows.Forms.DialogResult.OK Then
                Me.Hide()
                e.Cancel = True
            Else
                e.Cancel = True
            End If
        Else
            Me.Hide()
            e.Cancel = True
        End If

    End Sub


    '删除派车单
    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click
        ' The order being edited is always the first row of IFM_JOB_TRANS.
        Dim r As DataRow = ds.Tables("IFM_JOB_TRANS").Rows(0)
        If r Is Nothing Then
            AlertControl1.Show(Me, "", "没有选择派车单")
            Return
        ElseIf Not UserInfo.HasPrivilege("020201") And r("CREATE_BY").ToString() <> UserInfo.userName Then
            AlertControl1.Show(Me, "", "只有创建者本人或者总调度权限才可以删除！")
            Return
        End If

        ' An empty string from CanDeleteTrans means deletion is allowed. Any other text is shown
        ' as the reason it is not.
        Dim msg As String = BizHelper.CanDeleteTrans(r("TRANS_ID").ToString())
        If msg <> "" Then
            AlertControl1.Show(Me, "", msg)
            Return
        End If

        If r("B_WAIXIE").ToString() = "1" Then
            Dim as_status As String = BizHelper.GetWaixieTransStatus(r("TRANS_ID"))
            ' Outsourced orders can be deleted only when there is no status or the status is
            ' "未接单".
            If as_status <> "" AndAlso as_status <> "未接单" Then
                AlertControl1.Show(Me, "", "外协" & as_status & "，不能删除，请先在<外协订单管理>中撤回")
                Return
            End If
        End If
        If MessageBox.Show("确定删除该派车单吗？（车架号为空的商品车信息会被彻底删除）", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

            '检查派车单中所有的订舱日
            If r.RowState <> DataRowState.Added Then
                Dim transDate As DateTime = r("TRANS_DATE", DataRowVersion.Original)
                If transDate < lastDate Then
                    AlertControl1.Show(Me, "", "派车单 " & r("TRANS_NO").ToString() & " 系统发运日期(" & transDate.ToString("yyyy/MM/dd") & ")在业务锁定期(" & lastDate & ")前，不可删除")
                    Return
                End If
                For Each rP As DataRow In ds.Tables("IFM_PRE_LIST").Select("TRANS_ID='" & r("TRANS_ID").ToString() & "'")
                    ' Cars without an order date skip the lock check.
                    If rP("ORDER_DATE", DataRowVersion.Original).ToString() = "" Then Continue For
                    '订舱时间
                    Dim ordDate As DateTime = rP("ORDER_DATE", DataRowVersion.Original)
                    If ordDate < lastDate Then
                        AlertControl1.Show(Me, "", "车架号 " & rP("VIN").ToString() & " 客户下单日(" & ordDate.ToString("yyyy/MM/dd") & ")在业务锁定期(" & lastDate & ")前，不可删除")
                        Return
                    End If
                Next
            End If


            grvCar.MoveLast()

            ' The focused car row after MoveLast. Nothing means the grid has no car rows, and the
            ' short path below runs.
            Dim rTr As DataRow = CommonHelper.GetSelectDataRow(grdCar)

            If rTr Is Nothing Then
                BizHelper.DeleteWeixinJson(r("TRANS_ID").ToString())



                ' Server delete comes first. The local row is then deleted and accepted so ds
                ' keeps no pending deletion. This path returns without closing the form.
                UIProxy.ExecuteNonQuerySQL("Trans", "DelTrans", r("TRANS_ID").ToString())
                '删除in_out_table表的记录
                If r.RowState = DataRowState.Added Then
                    r.Delete()
                Else
                    Dim groupID = ""
                    Dim dtDriver As DataTable = getGroupDriver()
                    ' Quotes are doubled for the DataTable filter. The driver's group ID, left
                    ' empty when no NAME and TRUCK_NO pair matches, is passed to InOutBaodao.
                    If dtDriver.Select("NAME='" & r("DRIVER").ToString().Replace("'", "''") & "' AND TRUCK_NO='" & r("TRUCK_NO").ToString().Replace("'", "''") & "'").Length > 0 Then
                        groupID = dtDriver.Select("NAME='" & r("DRIVER").ToString().Replace("'", "''") & "' AND TRUCK_NO='" & r("TRUCK_NO").ToString().Replace("'", "''") & "'")(0)("ID")
                    End If
                    BizHelper.InOutBaodao("", groupID, r("TRANS_ID").ToString())

                    r.Delete()
                    r.AcceptChanges()
                End If
                Exit Sub

            End If

            Dim dv As New DataView(rTr.Table)
            ' No quotes, so TRANS_ID is compared as a number. The matching rows are copied into
            ' dsTmp for the deletion log before the link is cleared.
            dv.RowFilter = "TRANS_ID =" & rTr("TRANS_ID").ToString()
            Dim dt As DataTable = dv.ToTable()
            rTr("TRANS_ID") = DBNull.Value
            Dim dsTmp As New DataSet()
            dsTmp.Merge(dt)
            LogHelper.SaveDeleteRow(r, "删除派车单")
            LogHelper.SaveChargeLog(dsTmp, "删除派车单清单")
            rTr.AcceptChanges()

            ' Walks the car grid upward from the end. Cars with no PRE_ID are removed, and the
            ' others only lose their TRANS_ID. AcceptChanges stops either change from being saved
            ' again. If the grid yields no row, the handler returns before the server delete
            ' below.
            For i As Integer = grvCar.RowCount - 1 To 0 Step -1
                grvCar.MovePrev()
                Dim rP As DataRow = CommonHelper.GetSelectDataRow(grdCar)
                If rP Is Nothing Then Exit Sub

                If rP("PRE_ID").ToString() = "" Then
                    If rP.RowState = DataRowState.Added Then
                        rP.Delete()
                    Else
                        rP.Delete()
                        rP.AcceptChanges()
                    End If
                Else
                    rP("TRANS_ID") = DBNull.Value
                    rP.AcceptChanges()
                End If

            Next
            BizHelper.DeleteWeixinJson(r("TRANS_ID").ToString())
            UIProxy.ExecuteNonQuerySQL("Trans", "DelTrans", r("TRANS_ID").ToString())
            If Not grv Is Nothing Then
                ' Removes the order from the caller's list grid, leaving those deletions pending
                ' in that table.
                For Each rL As DataRow In CType(grv.GridControl.DataSource, DataTable).Select("TRANS_ID='" & r("TRANS_ID").ToString() & "'")
                    rL.Delete()
                Next
            End If

            If r.RowState = DataRowState.Added Then
                r.Delete()
            Else
                Dim groupID = ""
                Dim dtDriver As DataTable = getGroupDriver()
                If dtDriver.Select("NAME='" & r("DRIVER").ToString().Replace("'", "''") & "' AND TRUCK_NO='" & r("TRUCK_NO").ToString().Replace("'", "''") & "'").Length > 0 Then
                    groupID = dtDriver.Select("NAME='" & r("DRIVER").ToString().Replace("'", "''") & "' AND TRUCK_NO='" & r("TRUCK_NO").ToString().Replace("'", "''") & "'")(0)("ID")
                End If
                BizHelper.InOutBaodao("", groupID, r("TRANS_ID").ToString())

                r.Delete()
                r.AcceptChanges()
            End If

        End If


        ' Goes through FormClosing, which hides the form.
        Me.Close()
    End Sub
#Region "chenrun"
    ''' <summary>
    ''' Returns today's date at 12:00:00.
    ''' </summary>
    Function getDate12() As DateTime
        Dim dt As DateTime = DateTime.Now
        Return New DateTime(dt.Year, DateTime.Now.Month, DateTime.Now.Day, 12, 0, 0)
    End Function

    ''' <summary>
    ''' Looks up the distance for a POL/DEL pair with quotes doubled. rownum = 1 keeps the first
    ''' match. An empty result becomes the text "未维护里程".
    ''' </summary>
    Function GetMetersByDel(pol As String, del As String) As String
        Dim meters = UIProxy.GetSingleValBySQL("SELECT METERS FROM s_meters WHERE pol='" & Replace(pol, "'", "''") & "' and del = '" & Replace(del, "'", "''") & "' and rownum = 1")
        If meters = "" Then meters = "未维护里程"
        Return meters
    End Function

#End Region

#Region "清空"
    Private Sub lblClear_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Dim r As DataRow = ds.Tables("IFM_JOB_TRANS").Rows(0)
        If r Is Nothing Then Return

        ' Each pass clears TRANS_ID on the first linked car, so the match count drops by one until
        ' none remain. The rows stay modified and are written only when the order is saved.
        Do While ds.Tables("IFM_PRE_LIST").Select("TRANS_ID='" & r("TRANS_ID").ToString() & "'").Length > 0
            ds.Tables("IFM_PRE_LIST").Select("TRANS_ID='" & r("TRANS_ID").ToString() & "'")(0)("PEIBAN_ID") = DBNull.Value
            ds.Tables("IFM_PRE_LIST").Select("TRANS_ID='" & r("TRANS_ID").ToString() & "'")(0)("TRANS_ID") = DBNull.Value
        Loop

    End Sub
#End Region

#Region "Print"

    ''' <summary>
    ''' Opens the report chooser as a modal dialog for this order's TRANS_ID under source name
    ''' "派车单".
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim rTrans As DataRow = ds.Tables("IFM_JOB_TRANS").Rows(0)

        If rTrans Is Nothing Then Return

        Dim frm As New frmReportSelect()
        frm.SourceName = "派车单"
        frm.rowID = rTrans("TRANS_ID").ToString()
        frm.ShowDialog()
    End Sub

#End Region
End Class
