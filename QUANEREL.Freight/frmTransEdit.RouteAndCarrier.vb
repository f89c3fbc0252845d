' Edits one transport record's route and its carrier. The route is a row of labels in flpLine.
' Buttons add blank stops at the front or the end, and a click marks one label for deletion. A
' double click renames a label, a drag moves it, and the previous transport's last drop-off for
' the same truck can be put in front; each of these changes ends with RefreshLine. The other
' handlers work on row 0 of IFM_JOB_TRANS in ds: they add blank pre-list rows, merge another
' transport into this one, assign a driver and truck, import pre-list values from Excel, open a
' map page and print. Statements sent to the server quote text values through SqlLiteral.
Imports QUANEREL.Common
Imports TMS.GUI.LogixConnector
Imports TMS.Model

Partial Public Class frmTransEdit
    Inherits TMS.GUI.Control.CBaseForm

#Region "物流计算"
    ''' <summary>
    ''' Adds a blank stop at the front of the route, but only when a transport is loaded. The
    ''' label's child index 0 makes it the first stop, because the flow panel lays out its children
    ''' in index order. The two handlers wired here give the label its select and rename behaviour.
    ''' </summary>
    Private Sub btnPol_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPol.Click
        Dim currentTransId As String = getCurrentTransID()
        If currentTransId = "" Then
            Exit Sub
        End If
        Dim lbl As New DevExpress.XtraEditors.LabelControl()
        lbl.AllowDrop = True
        lbl.Appearance.BackColor = System.Drawing.Color.Lavender
        lbl.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        lbl.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        lbl.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        lbl.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        lbl.Margin = New System.Windows.Forms.Padding(5, 10, 15, 3)
        lbl.Size = New System.Drawing.Size(90, 60)
        lbl.Text = "双击修改"
        lbl.Tag = "空"
        flpLine.Controls.Add(lbl)
        flpLine.Controls.SetChildIndex(lbl, 0)
        AddHandler lbl.DoubleClick, AddressOf lblEdit
        AddHandler lbl.MouseClick, AddressOf lblClick
        RefreshLine()
    End Sub
    ''' <summary>
    ''' Clears every label's border and then sets the clicked label's border from its own numeric
    ''' style. Because the loop has just reset the sender to NoBorder, each click gives the same
    ''' result, so clicking a marked label keeps it marked. The loop casts every child to
    ''' LabelControl, so flpLine must hold only labels.
    ''' </summary>
    Private Sub lblClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim lbl As DevExpress.XtraEditors.LabelControl
        For Each lbl In flpLine.Controls
            lbl.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Next
        CType(sender, DevExpress.XtraEditors.LabelControl).BorderStyle = (1 - CType(sender, DevExpress.XtraEditors.LabelControl).BorderStyle)
    End Sub
    ''' <summary>
    ''' Renames a stop from frmValue's edtValue. A cancelled dialog leaves the label unchanged and
    ''' skips RefreshLine.
    ''' </summary>
    Private Sub lblEdit(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim form As New frmValue
        form.Text = "输入地点名称"
        If form.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim lbl As DevExpress.XtraEditors.LabelControl = CType(sender, DevExpress.XtraEditors.LabelControl)
            lbl.Text = form.edtValue.Text
            Me.RefreshLine()
        End If

    End Sub
    ''' <summary>
    ''' Same as btnPol_Click, except that the new stop goes at the end of the route and uses a
    ''' LavenderBlush background.
    ''' </summary>
    Private Sub CButton1_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles CButton1.Click
        Dim currentTransId As String = getCurrentTransID()
        If currentTransId = "" Then
            Exit Sub
        End If
        Dim lbl As New DevExpress.XtraEditors.LabelControl()
        lbl.AllowDrop = True
        lbl.Appearance.BackColor = System.Drawing.Color.LavenderBlush
        lbl.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        lbl.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        lbl.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        lbl.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        lbl.Margin = New System.Windows.Forms.Padding(5, 10, 15, 3)
        lbl.Size = New System.Drawing.Size(90, 60)
        lbl.Text = "双击修改"
        lbl.Tag = "空"
        flpLine.Controls.Add(lbl)
        ' The label is already last after Add; an index equal to Count leaves it there.
        flpLine.Controls.SetChildIndex(lbl, flpLine.Controls.Count)
        AddHandler lbl.DoubleClick, AddressOf lblEdit
        AddHandler lbl.MouseClick, AddressOf lblClick
        RefreshLine()
    End Sub
    ''' <summary>
    ''' Moves the dragged label to the position of the label under the drop point. If nothing is
    ''' under that point, GetChildIndex with False returns -1, and SetChildIndex(-1) moves the
    ''' dragged label to the end.
    ''' </summary>
    Private Sub flpLine_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles flpLine.DragDrop
        Dim dragControl As DevExpress.XtraEditors.LabelControl = e.Data.GetData(GetType(DevExpress.XtraEditors.LabelControl))
        Dim dragIndex As Integer = flpLine.Controls.GetChildIndex(dragControl, False)
        ' The target drop point. 
        Dim clientPoint As System.Drawing.Point = flpLine.PointToClient(New System.Drawing.Point(e.X + 30, e.Y))
        ' Obtain the item underneath the mouse cursor. 
        Dim dropOnControl As DevExpress.XtraEditors.LabelControl = flpLine.GetChildAtPoint(clientPoint)
        ' Obtain the index of the item the mouse cursor is over. 
        Dim dropIndex As Integer = flpLine.Controls.GetChildIndex(dropOnControl, False)
        ' Removing the dragged label shifts every later label down by one, so a forward move
        ' targets one slot earlier. For example, dragging index 1 onto index 4 sets index 3.
        If dragIndex < dropIndex Then
            dropIndex = dropIndex - 1
        End If
        flpLine.Controls.SetChildIndex(dragControl, dropIndex)
        flpLine.Refresh()
        RefreshLine()
    End Sub
    Private Sub flpLine_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles flpLine.DragEnter
        e.Effect = DragDropEffects.Move
    End Sub
    ''' <summary>
    ''' Removes the first label whose border is Simple, which is the mark that lblClick sets. The
    ''' method exits right after the removal, because changing flpLine.Controls during the For Each
    ''' would break the enumeration; only one label goes per click.
    ''' </summary>
    Private Sub btnDelSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelSelect.Click
        Dim lbl As DevExpress.XtraEditors.LabelControl
        For Each lbl In flpLine.Controls
            If lbl.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple Then
                '选中
                flpLine.Controls.Remove(lbl)
                RefreshLine()
                Exit Sub
            End If
        Next
    End Sub
#End Region
#Region "语音导航"
    ''' <summary>
    ''' Each time the form becomes visible again, it opens on the first tab page.
    ''' </summary>
    Private Sub frmTransEdit_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            XtraTabControl1.SelectedTabPageIndex = 0
        End If
    End Sub
#End Region
    ''' <summary>
    ''' Looks up the last drop-off of this truck's previous transport and puts it in front of the
    ''' route. The transport date and truck number must both be filled in; otherwise an alert names
    ''' the missing field.
    ''' </summary>
    Private Sub AutoInputLastDel()
        Dim currentTransId As String = getCurrentTransID()
        If currentTransId = "" Then
            Exit Sub
        End If
        Dim row As DataRow = ds.Tables("IFM_JOB_TRANS").Rows(0)
        If row("TRANS_DATE").ToString() = "" Then
            AlertControl1.Show(Me, "", "请填写运输日期")
            Exit Sub
        End If
        If row("TRUCK_NO").ToString() = "" Then
            AlertControl1.Show(Me, "", "请填写车牌号")
            Exit Sub
        End If
        ' The inner query takes the latest transport of the same TRUCK_NO dated strictly before
        ' this one; rownum = 1 after the descending sort keeps only that one. The outer query
        ' takes del from that transport's line with the highest line_seq. TRANS_DATE's text is
        ' parsed with the 'yyyy-mm-dd HH24:MI:SS' mask, so its string form must fit that mask.
        Dim pre As String = "select del from (SELECT del " _
         & " FROM IFM_trans_line where trans_id IN (select * from (select trans_id from ifm_job_trans where trans_date <to_date('" & SqlLiteral(row("TRANS_DATE").ToString()) & "', 'yyyy-mm-dd HH24:MI:SS') AND TRUCK_NO = '" & SqlLiteral(row("TRUCK_NO").ToString()) & "' order by ifm_job_trans.trans_date desc) where rownum =1) order by line_seq desc) where rownum = 1"
        Dim tmo As String = UIProxy.GetSingleValBySQL(pre)
        ' A label is added only when the route already has at least one stop, the result is not
        ' empty, and the first stop does not already carry that text. This keeps repeated clicks
        ' from stacking duplicates.
        If flpLine.Controls.Count > 0 AndAlso flpLine.Controls(0).Text <> tmo AndAlso tmo <> "" Then
            Dim lbl As New DevExpress.XtraEditors.LabelControl()
            lbl.AllowDrop = True
            lbl.Appearance.BackColor = System.Drawing.Color.Lavender
            lbl.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            lbl.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
            lbl.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
            lbl.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
            lbl.Margin = New System.Windows.Forms.Padding(5, 10, 15, 3)
            lbl.Size = New System.Drawing.Size(90, 60)
            lbl.Text = tmo
            lbl.Tag = "空"
            flpLine.Controls.Add(lbl)
            flpLine.Controls.SetChildIndex(lbl, 0)
            AddHandler lbl.DoubleClick, AddressOf lblEdit
            AddHandler lbl.MouseClick, AddressOf lblClick
            RefreshLine()
        End If
    End Sub

    Private Sub LinkLabel17_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        AutoInputLastDel()
    End Sub
    Private Sub CalcLine()
        grdLine.DoCalcAllRows()
        AlertControl1.Show(Me, "", "刷新完毕")
    End Sub

    ''' <summary>
    ''' Adds seven empty pre-list rows to the current transport. Each row gets a new key from
    ''' GetPKID, which it also uses as VIN_ID, plus the transport id and the current user. Three
    ''' timestamps come from the application server, while ORDER_DATE uses the local date.
    ''' </summary>
    Private Sub LinkLabel18_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblNewZi7.LinkClicked
        Dim r As DataRow
        For i As Integer = 1 To 7
            Dim row As DataRow = ds.Tables("IFM_JOB_TRANS").Rows(0)
            If row Is Nothing Then
                Exit Sub
            End If
            r = ds.Tables("IFM_PRE_LIST").NewRow()
            r("CAR_ID") = UIProxy.GetPKID()
            r("VIN_ID") = r("CAR_ID")
            r("TRANS_ID") = row("TRANS_ID")
            r("MANUAL_CREATE_DATE") = UIProxy.GetAppServerDateTime()
            r("B_CONFIRM") = -1
            r("ORDER_DATE") = Date.Today
            r("CREATE_BY") = UserInfo.userName
            r("TRANS_BY") = UserInfo.userName
            r("TRANS_BY_DATE") = UIProxy.GetAppServerDateTime()
            ds.Tables("IFM_PRE_LIST").Rows.Add(r)
        Next
    End Sub

    ''' <summary>
    ''' Opens the configured map URL for this transport. For example, "&amp;transId=123" is
    ''' URL-encoded to "%26transId%3d123", and the UTF-8 bytes of that text are Base64-encoded into
    ''' the para query value. Process.Start passes the finished URL to the shell.
    ''' </summary>
    Private Sub edtBaidu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edtBaidu.Click
        Dim url As String = CommonHelper.GetGmConfig(GmConfig.派车单百度地图)
        Dim row As DataRow = ds.Tables("IFM_JOB_TRANS").Rows(0)
        If row Is Nothing Then
            Exit Sub
        End If
        Dim para As String = "&transId=" & row("TRANS_ID").ToString()
        Dim param As String = System.Web.HttpUtility.UrlEncode(para)
        param = System.Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(param))
        url = url & "?para=" & param
        System.Diagnostics.Process.Start(url)
    End Sub
    ''' <summary>
    ''' Merges another transport into this one. It refuses while ds has unsaved changes and refuses
    ''' when the transport chosen in frmCombineTrans is the current one.
    ''' </summary>
    Private Sub LinkLabel19_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lkHEbing.LinkClicked
        Dim row As DataRow = ds.Tables("IFM_JOB_TRANS").Rows(0)
        If row Is Nothing Then
            Exit Sub
        End If
        If ds.HasChanges Then
            MessageBox.Show("当前数据有修改，请先保存")
            Exit Sub
        End If
        Dim form As New frmCombineTrans
        form.currTransNo = row("TRANS_NO").ToString()
        form.currTransID = Me.transID
        If form.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If Me.transID = form.transID Then
                MessageBox.Show("不能合并同一个派车单")
                Exit Sub
            End If
            LogHelper.SaveRow("派车单合并", "delIFM_JOB_TRANS", "del" & form.transID & ",update" & Me.transID)
            ' The pre-list rows are moved to this transport before the other transport's row is
            ' deleted. BindData then reloads the form, so it shows the moved rows.
            UIProxy.ExeSql("UPDATE IFM_PRE_LIST SET TRANS_ID = '" & SqlLiteral(Me.transID) & "' WHERE TRANS_ID  = '" & SqlLiteral(form.transID) & "'")
            UIProxy.ExeSql("DELETE IFM_JOB_TRANS WHERE TRANS_ID='" & SqlLiteral(form.transID) & "'")
            BindData(Nothing)
            AlertControl1.Show(Me, "", "合并完毕")
        End If
    End Sub
    ''' <summary>
    ''' Assigns the driver and truck chosen in frmSelectDriver. A newly added transport needs no
    ''' checks. A modified one must be saved first, and an unchanged one must pass
    ''' BizHelper.CanEditSupplier, which returns an empty string when editing is allowed.
    ''' </summary>
    Private Sub LinkLabel19_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel19.LinkClicked
        Dim row As DataRow = ds.Tables("IFM_JOB_TRANS").Rows(0)
        If row Is Nothing Then
            Exit Sub
        End If
        If row.RowState <> DataRowState.Added Then
            If row.RowState = DataRowState.Modified Then
                AlertControl1.Show(Me, "", "数据有修改，请先保存")
                Exit Sub
            ElseIf row.RowState = DataRowState.Unchanged Then

                Dim message As String = BizHelper.CanEditSupplier(row("TRANS_ID").ToString())
                If message <> "" Then
                    AlertControl1.Show(Me, "", message)
                    Exit Sub
                End If
            End If
        End If
        Dim form As New frmSelectDriver
        If form.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim sql As String = ""
            Dim appUserId As String = ""
            ' For the own fleet, the app user id of the current driver and truck pair is read from
            ' getGroupDriver before the row is overwritten. This old id is needed later to compare
            ' it with the new APP_USER_ID. Single quotes are doubled because the filter is a
            ' DataTable expression.
            If form.selDriverType = QUANEREL.Common.selDriverType.自营车队 Then
                Dim dt As DataTable = getGroupDriver()
                If dt.Select("NAME='" & row("DRIVER").ToString.Replace("'", "''") & "' AND TRUCK_NO='" & row("TRUCK_NO").ToString.Replace("'", "''") & "'").Length > 0 Then
                    appUserId = dt.Select("NAME='" & row("DRIVER").ToString.Replace("'", "''") & "' AND TRUCK_NO='" & row("TRUCK_NO").ToString.Replace("'", "''") & "'")(0)("ID")
                End If
                row("DRIVER") = form.selDriverName
                row("TRUCK_NO") = form.selTruckNo
                ' In the row, an empty truck sequence or app user id becomes DBNull, and the
                ' external-fleet id is cleared.
                row("TRUCK_SEQ") = IIf(form.selTruckSeq = "", DBNull.Value, form.selTruckSeq)
                row("TRUCK_MODEL") = form.selTruckModel
                row("GROUP_NAME") = form.selGroupName
                row("APP_USER_ID") = IIf(form.selAppUserId = "", DBNull.Value, form.selAppUserId)
                row("APP_WAIXIE_ID") = DBNull.Value
                sql = "update ifm_job_trans set DRIVER='" & SqlLiteral(form.selDriverName) & "',TRUCK_NO='" & SqlLiteral(form.selTruckNo) _
                            & "',TRUCK_SEQ='" & SqlLiteral(form.selTruckSeq) & "',TRUCK_MODEL='" & SqlLiteral(form.selTruckModel) _
                            & "',GROUP_NAME='" & SqlLiteral(form.selGroupName) & "',APP_USER_ID='" & SqlLiteral(form.selAppUserId) _
                            & "',APP_WAIXIE_ID=null where trans_id='" & SqlLiteral(row("TRANS_ID").ToString) & "'"
            ElseIf form.selDriverType = QUANEREL.Common.selDriverType.轿行天下外协车队 Then
                ' When the stored external-app id matches the selection or is empty, a blank
                ' driver or truck in the dialog keeps the current value. That value is written
                ' back into the form so the SQL uses it. For example, if APP_WAIXIE_ID is "" and
                ' selDriverName is "", DRIVER stays as it was.
                If (row("APP_WAIXIE_ID").ToString = form.selWAIXIE_APP_ID OrElse row("APP_WAIXIE_ID").ToString = "") AndAlso form.selDriverName = "" Then
                    form.selDriverName = row("DRIVER").ToString
                Else
                    row("DRIVER") = form.selDriverName
                End If
                If (row("APP_WAIXIE_ID").ToString = form.selWAIXIE_APP_ID OrElse row("APP_WAIXIE_ID").ToString = "") AndAlso form.selTruckNo = "" Then
                    form.selTruckNo = row("TRUCK_NO").ToString
                Else
                    row("TRUCK_NO") = form.selTruckNo
                End If
                row("GROUP_NAME") = form.selGroupName
                row("APP_WAIXIE_ID") = form.selWAIXIE_APP_ID
                row("TRUCK_SEQ") = DBNull.Value
                row("TRUCK_MODEL") = DBNull.Value
                row("APP_USER_ID") = DBNull.Value
                sql = "update ifm_job_trans set DRIVER='" & SqlLiteral(form.selDriverName) & "',TRUCK_NO='" & SqlLiteral(form.selTruckNo) _
                    & "',TRUCK_SEQ=null,TRUCK_MODEL=null,GROUP_NAME='" & SqlLiteral(form.selGroupName) & "',APP_USER_ID=null,APP_WAIXIE_ID='" & SqlLiteral(form.selWAIXIE_APP_ID) _
                    & "' where trans_id='" & SqlLiteral(row("TRANS_ID").ToString) & "'"
            ElseIf form.selDriverType = QUANEREL.Common.selDriverType.其他外协车辆 Then
                row("DRIVER") = form.selDriverName
                row("TRUCK_NO") = form.selTruckNo
                row("TRUCK_SEQ") = IIf(form.selTruckSeq = "", DBNull.Value, form.selTruckSeq)
                row("TRUCK_MODEL") = form.selTruckModel
                row("GROUP_NAME") = form.selGroupName
                row("APP_USER_ID") = IIf(form.selAppUserId = "", DBNull.Value, form.selAppUserId)
                row("APP_WAIXIE_ID") = DBNull.Value
                sql = "update ifm_job_trans set DRIVER='" & SqlLiteral(form.selDriverName) & "',TRUCK_NO='" & SqlLiteral(form.selTruckNo) _
                            & "',TRUCK_SEQ='" & SqlLiteral(form.selTruckSeq) & "',TRUCK_MODEL='" & SqlLiteral(form.selTruckModel) _
                            & "',GROUP_NAME='" & SqlLiteral(form.selGroupName) & "',APP_USER_ID='" & SqlLiteral(form.selAppUserId) _
                            & "',APP_WAIXIE_ID=null where trans_id='" & SqlLiteral(row("TRANS_ID").ToString) & "'"
            ElseIf form.selDriverType = QUANEREL.Common.selDriverType.外协车队 Then
                row("APP_WAIXIE_ID") = DBNull.Value
                row("APP_USER_ID") = DBNull.Value
                row("TRUCK_NO") = form.selTruckNo
                row("DRIVER") = form.selDriverName
                row("GROUP_NAME") = form.selGroupName
                ' The statement for this branch writes only GROUP_NAME and clears both app ids.
                ' Truck and driver are set in the row only.
                sql = "update ifm_job_trans set  GROUP_NAME='" & SqlLiteral(form.selGroupName) & "',APP_USER_ID=NULL,APP_WAIXIE_ID=null where trans_id='" & SqlLiteral(row("TRANS_ID").ToString) & "'"
            End If
            RefreshAppStatus()
            ' A newly added transport gets no SQL, so its changes stay pending in ds for the
            ' normal save. Otherwise the update runs at once, and AcceptChanges marks the row
            ' unchanged before sendTrans receives it.
            If row.RowState = DataRowState.Added Then
            Else
                UIProxy.ExeSql(sql)
                ' For the own fleet, InOutBaodao is called with the new app user id, then the old
                ' one, only when the two differ.
                If form.selDriverType = QUANEREL.Common.selDriverType.自营车队 AndAlso row("APP_USER_ID").ToString <> appUserId Then
                    BizHelper.InOutBaodao(row("APP_USER_ID").ToString, appUserId, row("TRANS_ID").ToString)
                End If
                row.AcceptChanges()
                sendTrans(row)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Copies Excel values into existing pre-list rows, matched by the VIN column. The import is
    ''' blocked when canEdit2Trans returns a message, and it stops quietly if no sheet is returned.
    ''' The sheet must contain the 车架号 column.
    ''' </summary>
    Private Sub LinkLabel20_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblImport.LinkClicked
        Dim row As DataRow = ds.Tables("IFM_JOB_TRANS").Rows(0)
        Dim msg As String = BizHelper.canEdit2Trans(Me.transID)
        If msg <> "" Then
            MessageBox.Show(msg)
            Exit Sub
        End If
        Dim dt As DataTable = CommonHelper.GetExcelDataTable("1=1")
        If dt Is Nothing Then
            Exit Sub
        End If
        If dt.Columns.Contains("车架号") Then
            For Each r As DataRow In dt.Rows
                ' Excel rows whose VIN matches no pre-list row are skipped; when several rows
                ' match, the first one is updated.
                If ds.Tables("IFM_PRE_LIST").Select("VIN='" + r("车架号").ToString() + "'").Length > 0 Then
                    Dim r2 As DataRow = ds.Tables("IFM_PRE_LIST").Select("VIN='" + r("车架号").ToString() + "'")(0)
                    ' A cell is copied only when a grvCar column's caption is a header in the
                    ' sheet and its field name is a column of IFM_PRE_LIST. The grid's captions
                    ' therefore act as the mapping between the sheet and the table.
                    For Each col As DevExpress.XtraGrid.Columns.GridColumn In grvCar.Columns
                        If dt.Columns.Contains(col.Caption) AndAlso ds.Tables("IFM_PRE_LIST").Columns.Contains(col.FieldName) Then
                            r2(col.FieldName) = r(col.Caption)
                        End If
                    Next
                End If
            Next
        Else
            MessageBox.Show("导入模板不对（缺少车架号列）")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Sets the status in the dataset only. Nothing is written to the server here.
    ''' </summary>
    Private Sub CButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim row As DataRow = ds.Tables("IFM_JOB_TRANS").Rows(0)
        If row Is Nothing Then
            AlertControl1.Show(Me, "", "没有选择派车单")
            Exit Sub
        End If
        row("STATUS") = "已接单"
    End Sub
    ''' <summary>
    ''' Opens frmReportSelect for the 派车单 report source, using the current transport id as the row
    ''' id.
    ''' </summary>
    Private Sub PrintData()
        Dim row As DataRow = ds.Tables("IFM_JOB_TRANS").Rows(0)
        If row Is Nothing Then
            Exit Sub
        End If
        Dim s As New frmReportSelect
        s.SourceName = "派车单"
        s.rowID = row("TRANS_ID").ToString
        s.ShowDialog()
    End Sub

    ''' <summary>
    ''' Turns a value into text that can sit inside single quotes in SQL. Nothing becomes an empty
    ''' string, and each quote is doubled, so A'B becomes A''B.
    ''' </summary>
    Private Shared Function SqlLiteral(ByVal value As String) As String
        If value Is Nothing Then
            Return ""
        End If
        Return value.Replace("'", "''")
    End Function
End Class
