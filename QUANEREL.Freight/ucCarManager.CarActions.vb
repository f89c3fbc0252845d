Imports Newtonsoft.Json
Imports System.Web.Script.Serialization
Imports DevExpress.XtraEditors.Controls
Imports TMS.GUI
Imports TMS.GUI.Control
Imports TMS.GUI.LogixConnector
Imports TMS.Model
Imports QUANEREL.Common
Imports System.Data.OleDb
Imports System.IO
Imports TMS.Base
Imports QUANEREL.Common.CommonHelper
Imports DevExpress.Utils

Partial Public Class ucCarManager
    Inherits CUserControl

    ''' <summary>
    ''' Handles the actions on the vehicle grid, all working on the shared DataSet ds that backs
    ''' grdTrans: remark and damage dialogs, overdue notes, courier numbers, shipping and arrival
    ''' marks, clearing finish marks, and column captions. Most handlers write one row at a time
    ''' straight to IFM_PRE_LIST with UIProxy.ExeSql and then call row.AcceptChanges. This keeps the
    ''' grid row in step with the database without a later UpdateDataSet sending the same change
    ''' again. The shipping, arrival and save buttons instead edit rows and push the whole ds with
    ''' UpdateDataSet, then call ds.AcceptChanges. Clearing finish marks can first call a remote
    ''' sync through updateFinishStatus, and a row is reset only when that call returns an empty
    ''' string. Column captions come from a per-account field list or the default grid
    ''' configuration, chosen by LoadLayout.
    ''' </summary>
    Private Sub RepositoryItemCheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles RepositoryItemCheckEdit1.CheckedChanged
        ' Every toggle of the check editor marks the whole ds as unchanged. The toggle, and any
        ' other pending grid edit, is then never sent by a later UpdateDataSet.
        ds.AcceptChanges()
        btnRefresh.Focus()
    End Sub

    ''' <summary>
    ''' Edits DMG_DESC of the selected row in a dialog and writes it directly to the database by
    ''' CAR_ID, bypassing ds.
    ''' </summary>
    Private Sub repRemark_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles repRemark.ButtonClick
        Dim row As DataRow = GetSelectDataRow(grdTrans)
        If row Is Nothing Then Exit Sub

        Dim carId As String = row("CAR_ID").ToString()
        Dim remark As String = row("DMG_DESC").ToString()

        Dim idea As New frmIdea()
        idea.Text = "备注"
        idea.ideaText = remark
        idea.TextReadonly = False
        If idea.ShowDialog() = Windows.Forms.DialogResult.OK Then
            row("DMG_DESC") = idea.ideaText

            ' A blank or whitespace-only remark is stored as NULL, while the in-memory row keeps
            ' exactly what the dialog returned.
            If row("DMG_DESC").ToString.Trim = "" Then
                UIProxy.ExeSql("UPDATE IFM_PRE_LIST SET DMG_DESC = null WHERE CAR_ID = " & carId)
            Else
                ' Quotes in the text are doubled to keep it inside the SQL literal. CAR_ID goes in
                ' without quotes, so the statement relies on it being numeric text.
                UIProxy.ExeSql("UPDATE IFM_PRE_LIST SET DMG_DESC = '" & row("DMG_DESC").ToString().Replace("'", "''") & "' WHERE CAR_ID = " & carId)
            End If


            ' Accepts only this row, because the database already holds the value. Other rows'
            ' pending edits stay pending.
            row.AcceptChanges()
            ShowNormalMsg("备注已更新")
            btnRefresh.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same dialog pattern for DMG_REMARK, but it also keeps the flag B_DMG_TRANS in step and
    ''' mirrors the text into IFM_DAMAGE.
    ''' </summary>
    Private Sub repDmg_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles repDmg.ButtonClick
        Dim row As DataRow = GetSelectDataRow(grdTrans)
        If row Is Nothing Then Exit Sub

        Dim carId As String = row("CAR_ID").ToString()
        Dim remark As String = row("DMG_REMARK").ToString()

        Dim idea As New frmIdea()
        idea.Text = "备注"
        idea.ideaText = remark
        idea.TextReadonly = False
        If idea.ShowDialog() = Windows.Forms.DialogResult.OK Then
            row("DMG_REMARK") = idea.ideaText

            If row("DMG_REMARK").ToString.Trim = "" Then
                ' Clearing the remark sets the flag to 0 in both the database and the row.
                ' DMG_REMARK_BY, DMG_REMARK_DATE and IFM_DAMAGE are left unchanged on this path.
                UIProxy.ExeSql("UPDATE IFM_PRE_LIST SET DMG_REMARK = null,B_DMG_TRANS=0 WHERE CAR_ID = " & carId)
                row("B_DMG_TRANS") = 0
            Else
                row("B_DMG_TRANS") = 1
                ' Only a non-blank remark stamps the current user and the database server's
                ' SYSDATE.
                UIProxy.ExeSql("UPDATE IFM_PRE_LIST SET DMG_REMARK = '" & row("DMG_REMARK").ToString().Replace("'", "''") & "',B_DMG_TRANS=1,DMG_REMARK_BY='" & UserInfo.userName.Replace("'", "''") & "',DMG_REMARK_DATE=SYSDATE WHERE CAR_ID = " & carId)
                ' Copies the same remark into the damage record for this CAR_ID. If no damage row
                ' exists, the update affects nothing.
                UIProxy.ExeSql("UPDATE IFM_DAMAGE SET DAMAGE_DESC = '" & row("DMG_REMARK").ToString().Replace("'", "''") & "' WHERE CAR_ID = " & carId)
            End If


            row.AcceptChanges()
            ShowNormalMsg("质损备注已更新")
            btnRefresh.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Shows the shop contact for the row's DEL value. The query joins fields with "__", which
    ''' become line breaks here. For example, "D__ADDR__TELMAN" shows as three lines. SHOP_TEL and
    ''' SHOP_MAN are joined with no separator, so they share one line.
    ''' </summary>
    Private Sub CButton2_Click(sender As Object, e As EventArgs) Handles CButton2.Click
        Dim row As DataRow = GetSelectDataRow(grdTrans)
        If row Is Nothing Then Exit Sub

        Dim del As String = row("DEL").ToString()

        Dim content As String = UIProxy.GetSingleValBySQL("SELECT DEL || '__' || SHOP_ADDRESS || '__' || SHOP_TEL || SHOP_MAN  FROM S_OIL_CITY WHERE DEL = '" & del.Replace("'", "''") & "' ")

        Dim f As New frmShopContact()
        f.edtEdit.EditValue = content.Replace("__", vbCrLf)
        f.ShowDialog()

    End Sub

    ''' <summary>
    ''' Records damage handling progress in DMG_DO, with the handler's name and the database time.
    ''' </summary>
    Private Sub repDmgDo_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles repDmgDo.ButtonClick
        Dim row As DataRow = GetSelectDataRow(grdTrans)
        If row Is Nothing Then Exit Sub

        Dim carId As String = row("CAR_ID").ToString()
        Dim dmgDo As String = row("DMG_DO").ToString()

        Dim idea As New frmIdea2()
        idea.Text = "质损处理"
        idea.ideaText = dmgDo
        idea.TextReadonly = False
        If idea.ShowDialog() = Windows.Forms.DialogResult.OK Then
            row("DMG_DO") = idea.ideaText

            ' Blank input leaves before the UPDATE and before AcceptChanges. The row keeps the
            ' blank text as a pending change, while the database keeps its previous DMG_DO.
            If row("DMG_DO").ToString.Trim = "" Then
                Exit Sub
            Else
                UIProxy.ExeSql("UPDATE IFM_PRE_LIST SET DMG_DO = '" & row("DMG_DO").ToString().Replace("'", "''") & "',DMG_DO_BY='" & UserInfo.userName.Replace("'", "''") & "',DMG_DO_DATE = SYSDATE WHERE CAR_ID = " & carId)
            End If

            row.AcceptChanges()
            ShowNormalMsg("质损处理进度已更新")
            btnRefresh.Focus()
        End If
    End Sub

    ''' <summary>
    ''' CON_NAME holds the overdue note here. It follows the same blank-to-NULL rule as the DMG_DESC
    ''' handler.
    ''' </summary>
    Private Sub repChaoqi_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles repChaoqi.ButtonClick
        Dim row As DataRow = GetSelectDataRow(grdTrans)
        If row Is Nothing Then Exit Sub

        Dim carId As String = row("CAR_ID").ToString()
        Dim yundan As String = row("CON_NAME").ToString()

        Dim idea As New frmIdea()
        idea.Text = "超期备注"
        idea.ideaText = yundan
        idea.TextReadonly = False
        If idea.ShowDialog() = Windows.Forms.DialogResult.OK Then
            row("CON_NAME") = idea.ideaText

            If row("CON_NAME").ToString.Trim = "" Then
                UIProxy.ExeSql("UPDATE IFM_PRE_LIST SET CON_NAME = null WHERE CAR_ID = " & carId)
            Else
                UIProxy.ExeSql("UPDATE IFM_PRE_LIST SET CON_NAME = '" & row("CON_NAME").ToString().Replace("'", "''") & "' WHERE CAR_ID = " & carId)
            End If


            row.AcceptChanges()
            ShowNormalMsg("超期备注已更新")
            btnRefresh.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Applies one overdue note to every selected row. The dialog opens empty rather than showing
    ''' any row's current note.
    ''' </summary>
    Private Sub CButton4_Click_1(sender As Object, e As EventArgs) Handles CButton4.Click
        Dim rows() As DataRow = GetMultiSelectedDataRow(grdTrans)
        If rows Is Nothing Then Exit Sub

        Dim idea As New frmIdea()
        idea.Text = "超期备注"

        If idea.ShowDialog() = Windows.Forms.DialogResult.OK Then
            For Each row As DataRow In rows
                Dim carId As String = row("CAR_ID").ToString()
                row("CON_NAME") = idea.ideaText
                ' The test is an exact empty string, unlike the trimmed test in the single-row
                ' handler. Whitespace-only text is therefore written as-is instead of NULL.
                If idea.ideaText = "" Then
                    UIProxy.ExeSql("UPDATE IFM_PRE_LIST SET CON_NAME = null WHERE CAR_ID = " & carId)
                Else
                    UIProxy.ExeSql("UPDATE IFM_PRE_LIST SET CON_NAME = '" & row("CON_NAME").ToString().Replace("'", "''") & "' WHERE CAR_ID = " & carId)
                End If
                ' Logs the whole ds once per row, before that row is accepted. Each call still
                ' sees the selected rows not yet processed as modified.
                QUANEREL.Common.LogHelper.SaveChargeLog(ds, "超期备注")
                row.AcceptChanges()
            Next


            ShowNormalMsg("超期备注已更新")
            btnRefresh.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Filters the view dv by the clicked tree node. A top-level node is a customer; a child node
    ''' is a brand under its parent customer.
    ''' </summary>
    Private Sub tvLeft_NodeMouseClick(sender As Object, e As TreeNodeMouseClickEventArgs)
        If dv Is Nothing Then Exit Sub

        If e.Node.Level = 0 Then
            Dim customer As String = e.Node.Text.Trim
            dv.RowFilter = "CUSTOMER='" & customer.Replace("'", "''") & "'"
        Else
            Dim brand As String = e.Node.Text.Trim
            Dim customer As String = e.Node.Parent.Text
            ' The child text is trimmed but the parent text is not. For example, child "X" under
            ' "ACME" gives BRAND='X' and CUSTOMER = 'ACME'. Quotes are doubled for the DataView
            ' expression literal.
            dv.RowFilter = "BRAND='" & brand.Replace("'", "''") & "' and CUSTOMER = '" & customer.Replace("'", "''") & "'"
        End If

    End Sub

    Private Sub CButton5_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Dim rows() As DataRow = GetMultiSelectedDataRow(grdTrans)
        If rows Is Nothing Then Exit Sub

        If MessageBox.Show("确定要删除回收标记吗?", "提示", MessageBoxButtons.YesNo) <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If
        ' One app-server timestamp is taken up front and passed to every row's sync call.
        Dim todayStr As String = UIProxy.GetAppServerDateTime()


        Dim cnt As Integer = 0
        Dim tips As String = ""
        Dim dlg As New WaitDialogForm("系统正在取消标记,请稍候...", "提示")
        For Each row As DataRow In rows
            cnt += 1
            ' The wait dialog counts progress, e.g. "3/10" on the third of ten rows.
            dlg.Caption = "系统正在取消标记,请稍候..." & cnt.ToString() & "/" & rows.Length.ToString()
            dlg.Show()
            Dim res1 As String = ""
            ' The remote sync runs only when the b_uploadHuidan setting is "ON", compared
            ' case-insensitively. Otherwise res1 stays empty and every selected row is cleared
            ' locally.
            If b_uploadHuidan.ToUpper = "ON" Then
                res1 = updateFinishStatus(row("B_WAIXIE").ToString, row("APP_WAIXIE_ID").ToString, row("TRANS_ID").ToString, row("CAR_ID").ToString, 0, todayStr)
            End If


            ' Any non-empty response counts as a failure. That row's VIN is listed in the final
            ' message and the row is left untouched. With two rows where only the second returns
            ' text, the first is cleared and the second is reported.
            If res1 <> "" Then
                tips += row("VIN").ToString & vbCrLf
            Else
                row("B_FINISH") = 0
                row("FINISH_STATUS") = ""
                row("FINISH_DATE") = DBNull.Value
                row("FINISH_BY") = DBNull.Value
                UIProxy.ExeSql("UPDATE IFM_PRE_LIST SET FINISH_BY= NULL, B_FINISH = 0,FINISH_DATE = NULL WHERE CAR_ID = " & row("CAR_ID").ToString())
                row.AcceptChanges()
            End If
        Next
        dlg.Hide()
        If tips <> "" Then
            MessageBox.Show(tips & "同步回单状态失败", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub CResetButton1_Click(sender As Object, e As EventArgs) Handles CResetButton1.Click
        QUANEREL.Common.CommonHelper.resetSearchPnl(FlowLayoutPanel1)
    End Sub

    Private Sub MenuItem4_Click(sender As Object, e As EventArgs) Handles MenuItem4.Click
        Dim rows() As DataRow = GetMultiSelectedDataRow(grdTrans)
        If rows Is Nothing Then Exit Sub

        ' Refused while ds has pending edits. The per-row AcceptChanges below would otherwise
        ' accept those edits on the selected rows without saving them.
        If ds.HasChanges Then
            ShowAlertMsg("数据有变动，请先保存")
            Exit Sub
        End If

        Dim f As New frmValueKD()
        f.Text = "请输入收件快递单号/日期"
        ' The courier dialog's OK result sets the number and date on each selected row; its No
        ' result clears them.
        If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
            For Each row As DataRow In rows

                Dim carId As String = row("CAR_ID").ToString()
                ' The date goes through yyyy-MM-dd and to_date, so the database keeps only the
                ' day. The row below gets the editor's raw value.
                UIProxy.ExeSql("UPDATE IFM_PRE_LIST SET YDKD_DATE=to_date('" & f.edtDate.DateTime.ToString("yyyy-MM-dd") & "','yyyy-MM-dd'),NOR_NO='" & f.edtValue.Text.Trim().Replace("'", "''") & "' WHERE CAR_ID = " & carId)
                row("YDKD_DATE") = f.edtDate.EditValue
                row("NOR_NO") = f.edtValue.Text.Trim()
                row.AcceptChanges()
            Next
        ElseIf f.DialogResult = Windows.Forms.DialogResult.No Then
            For Each row As DataRow In rows
                Dim carId As String = row("CAR_ID").ToString()
                UIProxy.ExeSql("UPDATE IFM_PRE_LIST SET YDKD_DATE=null,NOR_NO = NULL WHERE CAR_ID = " & carId)
                row("YDKD_DATE") = DBNull.Value
                row("NOR_NO") = DBNull.Value
                row.AcceptChanges()
            Next
            ShowNormalMsg("已删除收件快递数据")
        End If
    End Sub

    ''' <summary>
    ''' Same as the receiving-courier handler, but for the sending columns YDKD_DATE2 and NOR_NO2.
    ''' </summary>
    Private Sub MenuItem5_Click(sender As Object, e As EventArgs) Handles MenuItem5.Click
        Dim rows() As DataRow = GetMultiSelectedDataRow(grdTrans)
        If rows Is Nothing Then Exit Sub

        If ds.HasChanges Then
            ShowAlertMsg("数据有变动，请先保存")
            Exit Sub
        End If

        Dim f As New frmValueKD()
        f.Text = "请输入寄件快递单号/日期"
        If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
            For Each row As DataRow In rows

                Dim carId As String = row("CAR_ID").ToString()
                UIProxy.ExeSql("UPDATE IFM_PRE_LIST SET YDKD_DATE2=to_date('" & f.edtDate.DateTime.ToString("yyyy-MM-dd") & "','yyyy-MM-dd'),NOR_NO2='" & f.edtValue.Text.Trim().Replace("'", "''") & "' WHERE CAR_ID = " & carId)
                row("YDKD_DATE2") = f.edtDate.EditValue
                row("NOR_NO2") = f.edtValue.Text.Trim()
                row.AcceptChanges()
            Next
        ElseIf f.DialogResult = Windows.Forms.DialogResult.No Then
            For Each row As DataRow In rows
                Dim carId As String = row("CAR_ID").ToString()
                UIProxy.ExeSql("UPDATE IFM_PRE_LIST SET YDKD_DATE2=null,NOR_NO2 = NULL WHERE CAR_ID = " & carId)
                row("YDKD_DATE2") = DBNull.Value
                row("NOR_NO2") = DBNull.Value
                row.AcceptChanges()
            Next
            ShowNormalMsg("已删除寄件快递数据")
        End If
    End Sub

    Private Sub CDropDownButton1_Click(sender As Object, e As EventArgs) Handles CDropDownButton1.Click
        QUANEREL.Common.CommonHelper.MenuButtonClick(CDropDownButton1, cm2)
    End Sub

    ''' <summary>
    ''' Sets the actual shipping date, user and server timestamp on each selected row, then saves
    ''' the whole ds. Any other pending edits are saved along with them.
    ''' </summary>
    Private Sub CButton3_Click(sender As Object, e As EventArgs) Handles btnActTrans.Click
        Dim rows() As DataRow = GetMultiSelectedDataRow(grdTrans)
        If rows Is Nothing Then Exit Sub
        If rows.Length = 0 Then Exit Sub

        Dim f As New frmGetDate("实际发运日期", "实际发运日期", Date.Today)
        If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
            For Each row As DataRow In rows
                row("ACT_TRANS_DATE") = f.result
                row("ACT_TRANS_BY") = UserInfo.userName
                row("ACT_TRANS_CDATE") = UIProxy.GetAppServerDateTime()
            Next
            ' If the save fails, the marks stay as pending changes in ds and no message is shown.
            If UIProxy.UpdateDataSet(ds) Then
                ds.AcceptChanges()
                ShowNormalMsg("已标记发运")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Arrival counterpart of the shipping mark, with the same whole-ds save.
    ''' </summary>
    Private Sub CButton6_Click(sender As Object, e As EventArgs) Handles btnActArrive.Click
        Dim rows() As DataRow = GetMultiSelectedDataRow(grdTrans)
        If rows Is Nothing Then Exit Sub
        If rows.Length = 0 Then Exit Sub

        Dim f As New frmGetDate("实际运抵日期", "实际运抵日期", Date.Today)
        If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
            For Each row As DataRow In rows
                row("ACT_ARRIVE_DATE") = f.result
                row("ACT_ARRIVE_BY") = UserInfo.userName
                row("ACT_ARRIVE_CDATE") = UIProxy.GetAppServerDateTime()
            Next
            If UIProxy.UpdateDataSet(ds) Then
                ds.AcceptChanges()
                ShowNormalMsg("已标记运抵")
            End If
        End If
    End Sub

    Private Sub CDropDownButton2_Click(sender As Object, e As EventArgs) Handles CDropDownButton2.Click
        QUANEREL.Common.CommonHelper.MenuButtonClick(CDropDownButton2, cm3)
    End Sub

    Private Sub MenuItem1_Click(sender As Object, e As EventArgs) Handles MenuItem1.Click
        ' Privilege 060104 is checked at click time. Without it, no row is read and no dialog
        ' opens.
        If UserInfo.HasPrivilege("060104") Then
            Dim row As DataRow = GetSelectDataRow(grdTrans)
            If row Is Nothing Then Exit Sub
            Dim carId As String = row("CAR_ID").ToString()
            Dim f As New frmCarEdit()
            f.carId = carId
            If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ShowNormalMsg("修改成功")
            End If
        Else
            ShowAlertMsg("无此权限")
        End If


    End Sub

    Private Sub MenuItem2_Click(sender As Object, e As EventArgs) Handles MenuItem2.Click
        Dim f As New frmEditCarHis()
        f.ShowDialog()
    End Sub

    ''' <summary>
    ''' Sends a GET request to the finish-status sync service and returns the response body, which
    ''' callers treat as success only when it is empty. Rows with B_WAIXIE "1" send the row's group
    ''' and transport ids. Other rows send the group from GetGmConfig and no transport id.
    ''' </summary>
    Private Function updateFinishStatus(bWaixie As String, groupId As String, transId As String, carId As String, bFinish As Integer, finishDate As String) As String
        If bWaixie = "1" Then
            Dim uri As New Uri(VendorUrl("https://finish-sync.example/tms/server/client/api4.php?fun=syncWaixieFinishStatus&groupId=" & groupId & "&transId=" & transId & "&carId=" & carId & "&bFinish=" & bFinish & "&finishDate=" & finishDate))
            Dim request As System.Net.HttpWebRequest = System.Net.HttpWebRequest.CreateDefault(uri)
            request.Method = "GET"
            ' An HTTP error status makes GetResponse throw a WebException, which is not caught
            ' here and leaves the caller's loop.
            Dim response As System.Net.HttpWebResponse = request.GetResponse()
            Dim sr As Stream = response.GetResponseStream()
            Dim reader As StreamReader = New StreamReader(sr)
            Dim returnStr As String = reader.ReadToEnd()
            reader.Close()
            response.Close()
            Return returnStr
        Else
            Dim gmName As String = GetGmConfig(GmConfig.TMS_OPERATE)

            Dim uri As New Uri(VendorUrl("https://finish-sync.example/tms/server/client/api4.php?fun=syncZiyingFinishStatus&groupId=" & gmName & "&carId=" & carId & "&bFinish=" & bFinish & "&finishDate=" & finishDate))
            Dim request As System.Net.HttpWebRequest = System.Net.HttpWebRequest.CreateDefault(uri)
            request.Method = "GET"
            Dim response As System.Net.HttpWebResponse = request.GetResponse()
            Dim sr As Stream = response.GetResponseStream()
            Dim reader As StreamReader = New StreamReader(sr)
            Dim returnStr As String = reader.ReadToEnd()
            reader.Close()
            response.Close()
            Return returnStr
        End If
    End Function

    Private Sub CButton3_Click_2(sender As Object, e As EventArgs) Handles btnSendsms.Click
        Dim form As frmUnfinish = New frmUnfinish()
        form.ShowDialog()
    End Sub

    Private Sub MenuItem3_Click(sender As Object, e As EventArgs) Handles MenuItem3.Click
        Dim form As frmMutiAttachment = New frmMutiAttachment()
        form.ds = Me.ds
        form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Saves every pending change in ds, not just the selected rows.
    ''' </summary>
    Private Sub CSaveButton1_Click(sender As Object, e As EventArgs) Handles CSaveButton1.Click
        If UIProxy.UpdateDataSet(ds) Then
            ds.AcceptChanges()
            ShowAlertMsg("保存成功")
        End If
    End Sub

    Private Sub chkGrid_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrid.CheckedChanged
        LoadLayout()
    End Sub

    ''' <summary>
    ''' Sets grid captions. An empty customer maps to a fixed default account name; unchecking
    ''' chkGrid or finding no account-specific fields falls back to the default layout.
    ''' </summary>
    Private Sub LoadLayout()
        Dim accountsName As String = ""
        If edtCustomer.Text = "" Then
            accountsName = "全部"
        Else
            accountsName = edtCustomer.Text.Trim()
        End If

        If Not chkGrid.Checked Then
            LoadDefaultLayout()
        Else

            Dim sql As String = "SELECT ACCOUNTS_ID FROM S_ACCOUNTS WHERE ACCOUNTS_SNAME = '" & accountsName.Replace("'", "''") & "'"
            Dim accountsId As String = UIProxy.GetSingleValBySQL(sql)

            If accountsId <> "" Then
                Dim sql2 As String = " AND ACCOUNTS_ID='" & accountsId & "' ORDER BY SEQ"
                Dim dt As DataTable = UIProxy.GetDataSet("S_ACCOUNTS_FIELD", sql2).Tables(0)
                If dt.Rows.Count > 0 Then
                    ' Matches FIELD_CODE to column FieldName. Columns with no matching row keep
                    ' whatever caption they already had, including one from a previously chosen
                    ' account.
                    For Each dr As DataRow In dt.Rows
                        For Each col As DevExpress.XtraGrid.Columns.GridColumn In grvTrans.Columns
                            If col.FieldName = dr("FIELD_CODE").ToString Then
                                col.Caption = dr("FIELD_NAME").ToString
                            End If
                        Next
                    Next
                Else
                    LoadDefaultLayout()
                End If
            Else
                LoadDefaultLayout()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads default captions for this grid's BizType in COL_SEQ order. If two rows name the same
    ''' field, the later row's caption wins.
    ''' </summary>
    Private Sub LoadDefaultLayout()
        Dim dt As DataTable = UIProxy.GetDataSet("GRID_CAR", " AND BIZ_TYPE='" & grdTrans.BizType & "' ORDER BY COL_SEQ ").Tables(0)
        For Each dr As DataRow In dt.Rows
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In grvTrans.Columns
                If col.FieldName = dr("COL_FIELD").ToString Then
                    col.Caption = dr("COL_CAPTION").ToString()
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Every change to the customer value reloads captions, which queries the database each time.
    ''' </summary>
    Private Sub edtCustomer_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles edtCustomer.EditValueChanged
        LoadLayout()
    End Sub
End Class
