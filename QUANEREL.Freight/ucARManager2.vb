' Backs a vehicle-charge grid screen: it filters and loads rows into grdTrans, lets the user edit
' and save them, attaches files to a vehicle, and bulk-marks or clears reconciliation fields. All
' data actions share the ds dataset that RefreshData fills, and every save goes through
' LogHelper.SaveChargeLog and then UpdateDataSet followed by ds.AcceptChanges. Load must run first
' because it sets which buttons and editing modes the current user's privileges allow. The
' attachment handlers read CAR_ID from the selected grid row and pass it to dialogs or to the
' attachment insert, so a row must be selected.
Imports QUANEREL.Common
Imports DevExpress.XtraEditors
Imports TMS.GUI.Control
Imports TMS.GUI.LogixConnector.UIProxy

Partial Public Class ucARManager2
    Inherits TMS.GUI.Control.CUserControl

    Friend WithEvents PopupMenu2 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnAccAr As TMS.GUI.Control.CButton
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAccAp As TMS.GUI.Control.CButton
    Friend WithEvents btnEdtAp As TMS.GUI.Control.CButton
    Friend WithEvents btnEdtAr As TMS.GUI.Control.CButton
    Friend WithEvents btnImpBC As TMS.GUI.Control.CButton
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents grd2 As TMS.GUI.Control.CGridControl
    Friend WithEvents grv2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn39 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn40 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoExEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents GridColumn42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn45 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn46 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn47 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn48 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn49 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn50 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn51 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn56 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer

    ''' <summary>
    ''' Each control is enabled from a privilege code via UserInfo.HasPrivilege. Grid editing, the
    ''' save button and the edit buttons share one code, so a user who can change cells can also
    ''' save them. The search panel is then built from the "车辆收入表" key into FlowLayoutPanel1, and
    ''' combo editors on this control are initialized.
    ''' </summary>
    Private Sub ucCarManager_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        btnImpBC.Enabled = TMS.Model.UserInfo.HasPrivilege("050205")

        btnEdtAp.Enabled = TMS.Model.UserInfo.HasPrivilege("050201")
        btnEdtAr.Enabled = TMS.Model.UserInfo.HasPrivilege("050201")
        BarButtonItem9.Enabled = TMS.Model.UserInfo.HasPrivilege("050201")
        grvTrans.OptionsBehavior.Editable = TMS.Model.UserInfo.HasPrivilege("050201")
        CSaveButton1.Enabled = TMS.Model.UserInfo.HasPrivilege("050201")
        DropDownButton2.Enabled = TMS.Model.UserInfo.HasPrivilege("050201")
        CSaveButton1.Enabled = TMS.Model.UserInfo.HasPrivilege("050201")
        btnAccAr.Enabled = TMS.Model.UserInfo.HasPrivilege("050203")
        btnAccAp.Enabled = TMS.Model.UserInfo.HasPrivilege("050204")

        DropDownButton1.Enabled = TMS.Model.UserInfo.HasPrivilege("050202")

        CommonHelper.InitSearchPanel("车辆收入表", FlowLayoutPanel1)
        CommonHelper.InitComboBoxEdit(Me)
    End Sub

    ''' <summary>
    ''' Builds the filter from the search panel and refuses to query with no condition at all, which
    ''' would otherwise load the whole list. A successful query replaces ds and the grid source, so
    ''' any unsaved edits in the old ds are dropped.
    ''' </summary>
    Private Sub RefreshData()
        Dim slimit As String = GetSlimit()
        If slimit = "" Then
            ShowAlertMsg("请至少选择一项查询条件")
            Exit Sub
        End If

        ' The grid's own SQL is combined with the panel filter by getGridData. The result's first
        ' table becomes the grid source.
        ds = CommonHelper.getGridData(grdTrans.SQL, slimit, "IFM_PRE_LIST")
        grdTrans.DataSource = ds.Tables(0)

        ' Groups are expanded after each load so grouped rows are visible without clicking.
        grvTrans.ExpandAllGroups()
    End Sub

    Private Function GetSlimit() As String
        Return CommonHelper.getSearchPnlSlimit(FlowLayoutPanel1)
    End Function

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        RefreshData()
    End Sub

    Private Sub miLook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miLook.Click
        ' Exits quietly when no row is selected, since CAR_ID is needed to open the viewer.
        Dim row As DataRow = CommonHelper.GetSelectDataRow(grdTrans)
        If row Is Nothing Then Exit Sub
        Dim pkid As String = row.Item("CAR_ID").ToString
        Dim form As New frmCarAttachment2
        form.ItemId = pkid
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub miAuto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miAuto.Click
        Dim row As DataRow = CommonHelper.GetSelectDataRow(grdTrans)
        If row Is Nothing Then Exit Sub
        ' Unlike the view action, this dialog is refused while ds holds unsaved edits, so the user
        ' must save first.
        If ds.HasChanges Then
            ShowAlertMsg("请先保存")
            Exit Sub
        End If
        Dim pkid As String = row.Item("CAR_ID").ToString
        Dim vin As String = row.Item("VIN").ToString
        Dim form As New frmCarAttachment
        form.VIN = vin
        form.ItemId = pkid
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub miMenul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miMenul.Click
        Dim row As DataRow = CommonHelper.GetSelectDataRow(grdTrans)
        If row Is Nothing Then Exit Sub

        Dim pkid As String = row.Item("CAR_ID").ToString

        ' Lets the user pick one local file, uploads it under a generated id, then records the
        ' link in ifm_car_attachment. A failed upload skips the insert, but a failed insert leaves
        ' the uploaded file in place.
        Dim openfile As New OpenFileDialog()
        Dim result As DialogResult = openfile.ShowDialog()
        If result = Windows.Forms.DialogResult.OK Then

            Dim filename = openfile.FileName ' 要上传的文件的绝对路径 
            Dim shortfilename As String = System.IO.Path.GetFileName(filename)
            ' The same qid names the uploaded file on the server and keys the attachment row,
            ' which is what ties the two together.
            Dim qid As String = GetPKID()
            ' Splits the name at the last dot. For "photo.jpg", dotIndex is 5, flaw is "photo" and
            ' fext is "jpg". For "archive.tar.gz", flaw is "archive.tar" and fext is "gz". For
            ' "README", dotIndex becomes 6, so fext is "" and the server name ends with a bare
            ' dot.
            Dim dotIndex As Integer = shortfilename.LastIndexOf(".")
            If dotIndex < 0 Then dotIndex = shortfilename.Length
            Dim flaw As String = shortfilename.Substring(0, dotIndex)
            Dim fext As String = shortfilename.Substring(Math.Min(dotIndex + 1, shortfilename.Length))

            If UploadFile(filename, "\Attachment\" & qid & "." & fext) Then
                ' The insert lists no columns, so its four values must match the table's column
                ' order: id, car id, base name, extension. Each value has its single quotes
                ' doubled so it stays inside its SQL string literal.
                If ExecuteNonQuerySQL("CommonBiz", "ExeSql", "insert into ifm_car_attachment values('" & _
                                      qid.Replace("'", "''") & "','" & pkid.Replace("'", "''") & "','" & _
                                      flaw.Replace("'", "''") & "','" & fext.Replace("'", "''") & "')") Then
                    MessageBox.Show("上传完成", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    MessageBox.Show("数据库写入失败", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                MessageBox.Show("上传失败", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        End If
        openfile.Dispose()

    End Sub

    Private Sub CButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        ' The log is written while the rows still carry their changed states. After AcceptChanges
        ' those states are cleared and the changes could no longer be told apart.
        LogHelper.SaveChargeLog(ds, "车辆收入表保存")
        If UpdateDataSet(ds) Then
            ' Clearing row states after a successful save stops later HasChanges checks and saves
            ' from treating these edits as pending again. On failure the edits stay pending.
            ds.AcceptChanges()
            ShowNormalMsg("已保存")
        End If
    End Sub

    Private Sub CResetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CResetButton1.Click
        CommonHelper.resetSearchPnl(FlowLayoutPanel1)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick

        ' Pending edits are refused because the save below writes the whole dataset and would
        ' commit and log unrelated edits together with the marks.
        If ds IsNot Nothing AndAlso ds.HasChanges Then
            ShowAlertMsg("数据有改变，请先保存，或者重新检索一下")
            Exit Sub
        End If

        ' Both a Nothing result and an empty selection end the action before any prompt appears.
        Dim rows() As DataRow = CommonHelper.GetMultiSelectedDataRow(grdTrans)
        If rows Is Nothing Then
            Exit Sub
        End If
        If rows.Length = 0 Then
            Exit Sub
        End If

        If Not ds Is Nothing AndAlso ds.Tables(0).Rows.Count > 0 Then
            ' After confirmation, the user enters one reconciliation number in frmValue. That
            ' trimmed text is written to CHECK_FREIGHT on every selected row.
            If MessageBox.Show("将标记当前选中的所有小车，是否继续？", "提示", MessageBoxButtons.YesNo) =
                Windows.Forms.DialogResult.Yes Then
                Dim form2 As New frmValue
                form2.Text = "输入对账编号"
                If form2.ShowDialog = Windows.Forms.DialogResult.OK Then
                    For Each row In rows
                        ' Deleted rows are skipped because reading or writing their fields raises
                        ' an exception.
                        If row.RowState <> DataRowState.Deleted Then
                            row.Item("CHECK_FREIGHT") = form2.edtValue.Text.Trim
                        End If
                    Next
                    LogHelper.SaveChargeLog(ds, "车辆收入表对账")
                    ' On failure the new CHECK_FREIGHT values stay pending in ds. The next mark
                    ' attempt is then blocked until the user saves or refreshes.
                    If UpdateDataSet(ds) Then
                        ds.AcceptChanges()
                        ShowNormalMsg("已标记")
                    Else
                        ShowErrorMsg("操作失败，请刷新后重试")
                    End If
                End If
                form2.Dispose()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears COMPARE_FREIGHT on every non-deleted loaded row, not only the selected ones. The
    ''' change stays in ds and reaches the database only when the save button runs.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        If ds Is Nothing Then Exit Sub
        For Each row As DataRow In ds.Tables(0).Rows
            If row.RowState <> DataRowState.Deleted Then row.Item("COMPARE_FREIGHT") = DBNull.Value
        Next
    End Sub

End Class
