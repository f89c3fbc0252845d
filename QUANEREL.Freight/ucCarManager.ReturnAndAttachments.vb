' Runs a vehicle grid screen that records document return and manages attachments for the rows of
' IFM_PRE_LIST. The grid is loaded into the shared ds and dv through RefreshData, which refuses to
' run without a search filter. The complete action collects the selected rows, takes dates, an
' express number and a return type from a dialog, and writes each value both to the database
' through UIProxy.ExeSql and to the grid row. It then calls AcceptChanges, so the data set shows
' no pending edits, and the attachment upload requires exactly that. SqlLiteral quotes every value
' that is joined into SQL text.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns
Imports TMS.GUI.Control.BaseClass
Imports TMS.Model.BaseClass
Imports TMS.Model
Imports TMS.GUI.LogixConnector
Imports QUANEREL.Common

Partial Public Class ucCarManager
    Inherits TMS.GUI.Control.CUserControl

    ''' <summary>
    ''' On OK, handles each selected row in turn. It first checks the required dates when
    ''' UploadHuidan is ON, then does the optional upload, then marks the row finished if the upload
    ''' reported no error, and last applies the optional express, transit, arrival and return-type
    ''' fields.
    ''' </summary>
    Private Sub btnComplete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComplete.Click
        Dim drv() As DataRow = CommonHelper.GetMultiSelectedDataRow(Me.grdTrans)
        ' When nothing is selected, the handler ends without opening the dialog.
        If drv Is Nothing Then Exit Sub
        Dim sb As String = ""
        For Each dr As DataRow In drv
            ' Each VIN is prefixed with a line break and the leading break is removed afterwards,
            ' so rows A and B give "A" newline "B"; an empty selection leaves "" and the removal
            ' is skipped.
            sb = sb & vbCrLf & dr("VIN").ToString()
        Next
        If sb.Length > 0 Then
            sb = sb.Remove(0, vbCrLf.Length)
        End If

        Dim sb2 As String = ""
        For Each dr As DataRow In drv
            sb2 = sb2 & vbCrLf & dr("WORK_NO").ToString()
        Next
        If sb2.Length > 0 Then
            sb2 = sb2.Remove(0, vbCrLf.Length)
        End If
        Dim f As New frmHuiDan(Date.Now, sb, sb2)
        If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The counter is 1-based for the progress caption, so three rows show 1/3, 2/3 and
            ' 3/3.
            Dim i As Integer = 1
            Dim msg As String = ""
            Dim frm As New DevExpress.Utils.WaitDialogForm("系统正在努力加载,请稍候...", "提示")
            Try
                For Each dr As DataRow In drv
                    frm.Caption = "系统正在写入,请稍候..." & i.ToString() & "/" & drv.Length.ToString
                    frm.Show()
                    i = i + 1
                    Dim s As String = CommonHelper.GetGmConfig(GmConfig.UploadHuidan)
                    If s.ToString().ToUpper = "ON" Then
                        ' This needs a date either in the dialog or already on the row. Return
                        ' stops the remaining rows, but rows handled earlier in the loop stay
                        ' written, and Finally still closes the wait form.
                        If f.edtStartDate.Text = "" AndAlso dr("ACT_TRANS_DATE").ToString() = "" Then
                            System.Windows.Forms.MessageBox.Show("车架号[" & dr("VIN").ToString() & "]在途日期为空，不能更新回单状态")
                            frm.Hide()
                            Return
                        End If
                        If f.edtFinishDate.Text = "" AndAlso dr("ACT_ARRIVE_DATE").ToString() = "" Then
                            System.Windows.Forms.MessageBox.Show("车架号[" & dr("VIN").ToString() & "]在途日期为空，不能更新回单状态")
                            frm.Hide()
                            Return
                        End If
                    End If
                    Dim res As String = ""
                    ' When the flag is not ON, res stays empty and the row counts as a success.
                    If b_uploadHuidan.ToUpper() = "ON" Then '是否上传外协物流，有外协的才上传
                        res = updateFinishStatus(dr("B_WAIXIE").ToString(), dr("APP_WAIXIE_ID").ToString(), dr("TRANS_ID").ToString(), dr("CAR_ID").ToString(), 1, CStr(f.edtDateHui.EditValue))
                    End If
                    ' On a failed upload the VIN is collected and the finish mark is skipped, but
                    ' the express, date and type updates below still run for this row.
                    If res <> "" Then '外协上传失败
                        msg = msg & dr("VIN").ToString() & vbCrLf
                    Else
                        dr("B_FINISH") = 1
                        If dr.Table.Columns.Contains("FINISH_STATUS") Then
                            dr("FINISH_STATUS") = "已回收"
                        End If
                        dr("FINISH_BY") = UserInfo.userName
                        ' The grid FINISH_DATE changes only when the dialog shows a date. The
                        ' database gets null for a DBNull value and otherwise a date cut to the
                        ' day by to_date with yyyy-MM-dd.
                        If f.edtDateHui.Text <> "" Then
                            dr("FINISH_DATE") = f.edtDateHui.EditValue
                        End If
                        ' Accepting the edit keeps ds.HasChanges false, so the upload in
                        ' miMenul_Click is not blocked by writes that are already in the database.
                        dr.AcceptChanges()
                        If f.edtDateHui.EditValue Is System.DBNull.Value Then
                            UIProxy.ExeSql("UPDATE IFM_PRE_LIST SET FINISH_BY = " & SqlLiteral(UserInfo.userName) & ", B_FINISH = 1,FINISH_DATE = null WHERE CAR_ID = " & SqlLiteral(dr("CAR_ID").ToString()))
                        Else
                            UIProxy.ExeSql("UPDATE IFM_PRE_LIST SET FINISH_BY = " & SqlLiteral(UserInfo.userName) & ", B_FINISH = 1,FINISH_DATE = to_date('" & Convert.ToDateTime(f.edtDateHui.EditValue).ToString("yyyy-MM-dd") & "','yyyy-MM-dd') WHERE CAR_ID = " & SqlLiteral(dr("CAR_ID").ToString()))
                        End If
                    End If
                    ' The express number and its date are written only as a pair; either one alone
                    ' is ignored.
                    If f.edtKDNo.Text <> "" AndAlso f.edtKDDate.Text <> "" Then
                        UIProxy.ExeSql("UPDATE IFM_PRE_LIST SET YDKD_DATE=to_date('" & f.edtKDDate.DateTime.ToString("yyyy-MM-dd") & "','yyyy-MM-dd'),NOR_NO=" & SqlLiteral(f.edtKDNo.Text.Trim()) & " WHERE CAR_ID = " & SqlLiteral(dr("CAR_ID").ToString()))
                        dr("YDKD_DATE") = f.edtKDDate.EditValue
                        dr("NOR_NO") = f.edtKDNo.Text.Trim()
                        dr.AcceptChanges()
                    End If
                    If f.edtStartDate.Text <> "" Then
                        ' The database stamps ACT_TRANS_CDATE with sysdate, while the grid copy
                        ' takes the application server time from GetAppServerDateTime.
                        UIProxy.ExeSql("UPDATE IFM_PRE_LIST SET ACT_TRANS_DATE=to_date('" & f.edtStartDate.DateTime.ToString("yyyy-MM-dd") & "','yyyy-MM-dd'),ACT_TRANS_BY=" & SqlLiteral(UserInfo.userName) & ",ACT_TRANS_CDATE = sysdate WHERE CAR_ID = " & SqlLiteral(dr("CAR_ID").ToString()))
                        dr("ACT_TRANS_DATE") = f.edtStartDate.DateTime
                        dr("ACT_TRANS_BY") = UserInfo.userName
                        dr("ACT_TRANS_CDATE") = UIProxy.GetAppServerDateTime()
                        dr.AcceptChanges()
                    End If
                    If f.edtFinishDate.Text <> "" Then
                        UIProxy.ExeSql("UPDATE IFM_PRE_LIST SET ACT_ARRIVE_DATE=to_date('" & f.edtFinishDate.DateTime.ToString("yyyy-MM-dd") & "','yyyy-MM-dd'),ACT_ARRIVE_BY=" & SqlLiteral(UserInfo.userName) & ",ACT_ARRIVE_CDATE = sysdate WHERE CAR_ID = " & SqlLiteral(dr("CAR_ID").ToString()))
                        dr("ACT_ARRIVE_DATE") = f.edtFinishDate.DateTime
                        dr("ACT_ARRIVE_BY") = UserInfo.userName
                        dr("ACT_ARRIVE_CDATE") = UIProxy.GetAppServerDateTime()
                        dr.AcceptChanges()
                    End If
                    ' A non-empty type with the box unchecked sets HUI_TYPE. A checked box clears
                    ' it to null whatever the text says. With neither, the column is left as it
                    ' is.
                    If f.edtHuiType.Text <> "" AndAlso Not f.chkHuiTYpe.Checked Then
                        UIProxy.ExeSql("UPDATE IFM_PRE_LIST SET HUI_TYPE=" & SqlLiteral(f.edtHuiType.Text.Trim()) & " WHERE CAR_ID = " & SqlLiteral(dr("CAR_ID").ToString()))
                        dr("HUI_TYPE") = f.edtHuiType.Text
                        dr.AcceptChanges()
                    ElseIf f.chkHuiTYpe.Checked Then
                        UIProxy.ExeSql("UPDATE IFM_PRE_LIST SET HUI_TYPE=null WHERE CAR_ID = " & SqlLiteral(dr("CAR_ID").ToString()))
                        dr("HUI_TYPE") = System.DBNull.Value
                        dr.AcceptChanges()
                    End If

                Next
                ' Failed VINs are reported together once the loop ends, one per line.
                If msg <> "" Then
                    System.Windows.Forms.MessageBox.Show(msg & "同步回单状态失败", "提示", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
                End If
            Finally
                ' Finally also runs on the early Return inside the loop.
                frm.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The search panel is built on FlowLayoutPanel1 before the buttons are set up, and GetSlimit
    ''' later reads its filter from that panel.
    ''' </summary>
    Private Sub ucCarManager_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CommonHelper.InitSearchPanel("单证回收", Me.FlowLayoutPanel1)
        InitControl()
    End Sub

    ''' <summary>
    ''' Each button is enabled from a privilege code; btnActArrive and btnActTrans share the same
    ''' code.
    ''' </summary>
    Public Sub InitControl()
        Me.btnActArrive.Enabled = UserInfo.HasPrivilege("060102")
        Me.btnActTrans.Enabled = UserInfo.HasPrivilege("060102")
        Me.btnComplete.Enabled = UserInfo.HasPrivilege("060103")
        Me.btnCancel.Enabled = UserInfo.HasPrivilege("060101")
        Me.btnSendsms.Enabled = UserInfo.HasPrivilege("060105")
        CommonHelper.InitComboBoxEdit(Me)
        Dim dt As DataTable = UIProxy.GetDataSet("S_ACCOUNTS", " AND CUSTOMER=1").Tables(0) '所有客户
        Dim dtBrand As DataTable = UIProxy.GetDataSet("S_ACCOUNTS_BRAND", " AND 1=1 ORDER BY BRAND_SEQ").Tables(0) '所有品牌
    End Sub

    ''' <summary>
    ''' Joins the search panel filter with the data-role clause for IFM_PRE_LIST; the result is
    ''' empty only when both parts are empty.
    ''' </summary>
    Private Function GetSlimit() As String
        Dim Slimit As String = CommonHelper.getSearchPnlSlimit(Me.FlowLayoutPanel1)
        Return Slimit & CommonHelper.GetDataRole("IFM_PRE_LIST")
    End Function

    ''' <summary>
    ''' A Nothing value becomes '' and embedded quotes are doubled, so O'Neil becomes 'O''Neil'.
    ''' </summary>
    Private Shared Function SqlLiteral(ByVal value As String) As String
        If value Is Nothing Then value = ""
        Return "'" & value.Replace("'", "''") & "'"
    End Function

    ''' <summary>
    ''' Reloads the grid only when there is a filter. The customer box then shows the CUSTOMER value
    ''' of the first loaded row, or is cleared when no rows come back.
    ''' </summary>
    Private Sub RefreshData()
        If GetSlimit().ToString() = "" Then
            ShowAlertMsg("请至少设置一项查询条件，以避免数据量过大")
            Exit Sub
        End If
        Dim value As String = GetSlimit()
        Dim sCust As String = ""
        ' Replaces the shared ds, so later HasChanges checks refer to this fresh load.
        ds = CommonHelper.getGridData(Me.grdTrans.SQL, value, "IFM_PRE_LIST")
        dv = New DataView(ds.Tables(0))
        Me.grdTrans.DataSource = dv
        If dv.Table.Rows.Count > 0 Then
            Dim oneCust As String = dv.Table.Rows(0)("CUSTOMER").ToString
            Me.edtCustomer.Text = oneCust
        Else
            Me.edtCustomer.Text = ""
        End If
    End Sub


    Private Sub btnRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        RefreshData()
    End Sub

    ''' <summary>
    ''' Damage data opens only when B_DMG is "1" and DAMAGE_ID is set. The IFM_DAMAGE and
    ''' IFM_DAMAGE_HX results are merged into one data set, and frmDamageEdit shows it with editing
    ''' turned off.
    ''' </summary>
    Private Sub CButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CButton1.Click
        '查看质损
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(Me.grdTrans)
        If dr Is Nothing Then Return
        If dr("B_DMG").ToString() = "1" AndAlso dr("DAMAGE_ID").ToString() <> "" Then
            Dim ds As DataSet = UIProxy.GetDataSet("IFM_DAMAGE", " AND DAMAGE_ID=" & SqlLiteral(dr("DAMAGE_ID").ToString()))
            ds.Merge(UIProxy.GetDataSet("IFM_DAMAGE_HX", " AND DAMAGE_ID=" & SqlLiteral(dr("DAMAGE_ID").ToString())))
            Dim f As New frmDamageEdit
            f.ds = ds
            f.CanEdit = False
            f.ShowDialog()
        Else
            ShowNormalMsg("没有质损数据")
        End If

    End Sub

    ''' <summary>
    ''' The arrow part and the main part of the button both open the same menu.
    ''' </summary>
    Private Sub btnAttachment_ArrowButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAttachment.ArrowButtonClick
        CommonHelper.MenuButtonClick(btnAttachment, cm)
    End Sub

    Private Sub btnAttachment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAttachment.Click
        CommonHelper.MenuButtonClick(btnAttachment, cm)
    End Sub

    ''' <summary>
    ''' Opens frmCarAttachment2 for the current row, keyed by its CAR_ID.
    ''' </summary>
    Private Sub miLook_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miLook.Click
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(Me.grdTrans)
        If dr Is Nothing Then Exit Sub
        Dim itemId As String = dr("CAR_ID").ToString()
        Dim f As New frmCarAttachment2
        f.dr = dr
        f.ItemId = itemId
        f.ShowDialog()
    End Sub

    ''' <summary>
    ''' Only when the dialog reports new files is ATT_NUM recounted from ifm_car_attachment, using
    ''' CAR_ID as ITEM_ID.
    ''' </summary>
    Private Sub miAuto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miAuto.Click
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(Me.grdTrans)
        If dr Is Nothing Then Exit Sub
        Dim itemId As String = dr("CAR_ID").ToString()
        Dim VIN As String = dr("VIN").ToString()
        Dim f As New frmCarAttachment
        f.VIN = VIN
        f.ItemId = itemId
        f.ShowDialog()
        If f.hasNew Then
            dr("ATT_NUM") = UIProxy.GetSingleValBySQL("SELECT COUNT(*) FROM ifm_car_attachment WHERE ITEM_ID = " & SqlLiteral(itemId))
            dr.AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' Uploads every chosen file for every selected vehicle. It refuses while ds has unsaved
    ''' changes, because each successful insert calls AcceptChanges on the row.
    ''' </summary>
    Private Sub miMenul_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miMenul.Click
        Dim drs() As DataRow = CommonHelper.GetMultiSelectedDataRow(Me.grdTrans)
        If drs Is Nothing Then Exit Sub
        If drs.Length = 0 Then Exit Sub
        If ds.HasChanges() Then
            ShowAlertMsg("数据有变动，请先保存")
            Exit Sub
        End If
        Dim ofd As New OpenFileDialog()
        ofd.InitialDirectory = SystemSetting.carAttachmentPath
        ofd.Multiselect = True

        If ofd.ShowDialog() = DialogResult.OK Then
            Dim uploadSuccessNum As Integer = 0
            Dim uploadFaildNum As Integer = 0
            For Each tFileName As String In ofd.FileNames
                ' For C:\x\photo.jpg, attName is "photo" and suf is "jpg".
                Dim attName As String = IO.Path.GetFileNameWithoutExtension(tFileName)
                Dim suf As String = IO.Path.GetExtension(tFileName).TrimStart("."c)
                ' Each selected vehicle gets its own key and its own uploaded copy; the success
                ' count is per file, not per vehicle.
                Dim uploaded As Boolean = True
                For Each dr As DataRow In drs
                    ' The key serves both as the stored file name under \Attachment and as the
                    ' first column of the inserted row, which links the two.
                    Dim code As String = UIProxy.GetPKID()
                    If UIProxy.UploadFile(tFileName, "\Attachment\" & code & "." & suf) Then
                        Dim itemID As String = dr("CAR_ID").ToString()
                        ' The insert fills the columns by position as key, CAR_ID, name and
                        ' extension. ATT_NUM is recounted only when the insert succeeds.
                        Dim ok As Boolean = UIProxy.ExecuteNonQuerySQL("CommonBiz", "ExeSql", New Object() {"insert into ifm_car_attachment values(" & SqlLiteral(code) & "," & SqlLiteral(itemID) & "," & SqlLiteral(attName) & "," & SqlLiteral(suf) & ")"})
                        If ok Then
                            dr("ATT_NUM") = UIProxy.GetSingleValBySQL("SELECT COUNT(*) FROM ifm_car_attachment WHERE ITEM_ID = " & SqlLiteral(itemID))
                            dr.AcceptChanges()
                        End If
                    Else
                        ' One failed upload marks the whole file as failed, but the remaining
                        ' vehicles are still tried. With two files and three vehicles, where one
                        ' upload of the second file fails, the counts are one success and one
                        ' failure.
                        uploaded = False
                    End If
                Next
                If uploaded Then uploadSuccessNum += 1 Else uploadFaildNum += 1
            Next
            ' The success count is always shown, even when it is zero; the failure message appears
            ' only when at least one file failed.
            MessageBox.Show("上传成功" + uploadSuccessNum.ToString() & "个附件")
            If uploadFaildNum > 0 Then
                MessageBox.Show("上传失败" + uploadFaildNum.ToString() & "个附件")
            End If
        End If
    End Sub


End Class
