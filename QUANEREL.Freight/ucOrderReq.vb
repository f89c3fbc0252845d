' Lists the IFM_PRE_REQ request rows for one transport date or an inclusive date range, and
' supports editing, adding, deleting, Excel import and bulk sending. The data set field ds is
' loaded by RefreshData, which the Load handler calls first, and every other handler reads or
' saves through that same data set. Each save calls UIProxy.UpdateDataSet and then AcceptChanges
' only when it succeeds, so failed changes stay pending for a retry. Delete and send refuse to run
' while unsaved changes exist. Import merges Excel rows into ds, overwriting a row that has the
' same VIN and transport date instead of adding a second one.
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraPrinting
Imports TMS.GUI.Control
Imports TMS.GUI.LogixConnector
Imports QUANEREL.Common
Public Class ucOrderReq

    Private Sub ucPreOrder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.txtCreateDate.Text = Date.Today.ToString("yyyy-MM-dd")
        RefreshData()
    End Sub
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        RefreshData()
    End Sub
    Private ds As DataSet
    ''' <summary>
    ''' Builds a filter fragment that starts with AND, with single quotes doubled. Dates are
    ''' compared as fixed-width year-month-day text, which sorts in date order, so both range ends
    ''' are included.
    ''' </summary>
    Private Sub RefreshData()
        Dim sc As String = ""
        If Me.chkTo.Checked Then
            sc = " AND TO_CHAR(TRANS_DATE,'yyyy-MM-dd')>='" + Me.txtCreateDate.Text.Replace("'", "''") + "' AND TO_CHAR(TRANS_DATE,'yyyy-MM-dd')<='" + Me.edtDateTo.Text.Replace("'", "''") + "' "
        Else
            sc = " AND TO_CHAR(TRANS_DATE,'yyyy-MM-dd')='" + Me.txtCreateDate.Text.Replace("'", "''") + "' "
        End If
        ' Replaces the whole data set, so any unsaved edits in the grid are discarded.
        ds = UIProxy.GetDataSet("IFM_PRE_REQ", sc)
        Me.grdList.DataSource = ds.Tables(0)
    End Sub
    Dim tempId As String = "0"

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Rows stay Added or Modified when the update fails, so a later save can send them again.
        If UIProxy.UpdateDataSet(ds) Then
            ds.AcceptChanges()
            Me.ShowNormalMsg("保存成功")
        Else
            Me.ShowAlertMsg("保存失败,请刷新后重试")
        End If
    End Sub


    Private dtDataImp As DataTable

    Public b_imp As Boolean = False

    ''' <summary>
    ''' Imports the chosen sheet by matching sheet column headers to grid column captions, then
    ''' saves the whole batch in one update.
    ''' </summary>
    Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click
        dtDataImp = CommonHelper.GetExcelDataTable("1=1")

        ' The import stops quietly when the helper returns Nothing.
        If dtDataImp Is Nothing Then
            Return
        End If
        b_imp = False
        Dim impErr As String = ""
        Dim row As DataRow
        Dim rowImp As DataRow
        Dim col As DevExpress.XtraGrid.Columns.GridColumn
        Try
            For Each rowImp In dtDataImp.Rows
                ' A new row with a fresh ID is built for every sheet row, but it is thrown away if
                ' a matching existing row is found below.
                row = ds.Tables("IFM_PRE_REQ").NewRow
                row("ID") = UIProxy.GetPKID()
                For Each col In gvList.Columns
                    Try
                        ' The uploaded-flag column is never taken from the sheet.
                        If col.Caption = "已上传" Then
                            Continue For
                        End If
                        If rowImp.Table.Columns.Contains(col.Caption) Then
                            row(col.FieldName) = rowImp(col.Caption)
                        End If
                    Catch ex As Exception
                        ' Column errors do not stop the import; only the first message is kept and
                        ' shown after saving.
                        If impErr = "" Then impErr = col.Caption + ": " + ex.Message

                    End Try
                Next
                row("CREATE_DATE") = Date.Today
                ' Rows with a blank VIN skip the duplicate check and are always added.
                If rowImp("车架号").ToString <> "" Then
                    ' Matches on VIN plus the transport date formatted as yyyy-MM-dd; only the
                    ' first match is overwritten.
                    If ds.Tables("IFM_PRE_REQ").Select("VIN='" + rowImp("车架号").ToString + "' and TRANS_DATE='" + Convert.ToDateTime(rowImp("运输日期").ToString).ToString("yyyy-MM-dd") + "'").Length > 0 Then
                        Dim rssql As DataRow = ds.Tables("IFM_PRE_REQ").Select("VIN='" + rowImp("车架号").ToString + "' and TRANS_DATE='" + Convert.ToDateTime(rowImp("运输日期").ToString).ToString("yyyy-MM-dd") + "'")(0)
                        For Each col In gvList.Columns
                            Try
                                If col.Caption = "已上传" Then
                                    Continue For
                                End If
                                If rowImp.Table.Columns.Contains(col.Caption) Then
                                    rssql(col.FieldName) = rowImp(col.Caption)
                                End If
                            Catch ex As Exception
                                If impErr = "" Then impErr = col.Caption + ": " + ex.Message
                            End Try
                        Next
                        rssql("CREATE_DATE") = Date.Today
                        Continue For
                    End If
                End If

                ds.Tables("IFM_PRE_REQ").Rows.Add(row)
            Next
            If UIProxy.UpdateDataSet(ds) Then
                ds.AcceptChanges()
                b_imp = True
            Else
                b_imp = False
                Me.ShowAlertMsg("保存失败，请检查网络情况，并重试")
            End If
        Catch ex As Exception
            Me.ShowErrorMsg(ex.Message)
        End Try
        ' SaveSuccess reports success only when b_imp was set by a successful update above.
        Me.SaveSuccess()
        If impErr <> "" Then Me.ShowErrorMsg(impErr)
    End Sub
    Public Sub SaveSuccess()
        If b_imp Then
            Me.ShowNormalMsg("已成功导入")
        End If
    End Sub

    Private Sub chkTo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTo.CheckedChanged
        If chkTo.Checked = True Then
            edtDateTo.Enabled = True
        Else
            edtDateTo.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The first click unlocks the grid; the second click locks it and saves. If that save fails,
    ''' the label stays 保存 and the next click unlocks the grid again.
    ''' </summary>
    Private Sub btnEdit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If Me.gvList.OptionsBehavior.Editable = False Then
            Me.gvList.OptionsBehavior.Editable = True
            Me.btnAdd.Enabled = True
            btnEdit.Text = "保存"
        Else
            Me.gvList.OptionsBehavior.Editable = False
            For Each dr As DataRow In Me.ds.Tables(0).Rows
                '判断数据是未做过更改
                If dr.RowState = DataRowState.Modified Then
                    ' Every edited row has its selection flag cleared before saving.
                    dr("B_WX") = DBNull.Value   '将状态改变未未选中
                End If
            Next
            If UIProxy.UpdateDataSet(ds) Then
                ds.AcceptChanges()
                btnEdit.Text = "编辑"
                Me.btnAdd.Enabled = False
            End If
        End If
        Exit Sub
    End Sub

    Private Sub btnDeleteHead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteHead.Click
        Dim dr As DataRow = Common.CommonHelper.GetSelectDataRow(Me.grdList)
        If dr Is Nothing Then
            Exit Sub
        End If
        ' Blocking on pending changes makes the following update commit only this one deletion.
        If ds.HasChanges() Then
            ShowAlertMsg("数据有改动，请先保存")
            Exit Sub
        End If
        If MessageBox.Show("真的要删除这条记录吗？小程序端的信息也会被同步删除！", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            Dim id As String = dr("ID").ToString()
            dr.Delete()
            ' The row is deleted remotely first, and the local deletion is saved only when that
            ' call returns "ok".
            If BizHelper.DeleteReq(id) = "ok" Then
                If UIProxy.UpdateDataSet(ds) Then
                    ds.AcceptChanges()
                    Me.ShowNormalMsg("已删除")
                Else
                    Me.ShowAlertMsg("保存失败,请刷新后重试")
                End If
            Else
                ' Restores the row that was marked for deletion when the remote delete fails.
                dr.RejectChanges()
                Me.ShowAlertMsg("删除失败")
            End If
        End If
    End Sub

    Private Sub btnSendAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendAll.Click
        For Each dr As DataRow In ds.Tables("IFM_PRE_REQ").Rows
            ' Any Added, Modified or Deleted row stops the send before anything is transmitted.
            If dr.RowState = DataRowState.Added OrElse dr.RowState = DataRowState.Modified OrElse dr.RowState = DataRowState.Deleted Then
                MessageBox.Show("有未保存数据，请先保存")
                Exit Sub
            End If
        Next
        Dim msg As String = BizHelper.SendReqList()
        Me.ShowNormalMsg(msg)
        ' Reloads after sending so the grid shows the state written back by the send.
        RefreshData()

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The new row gets only an ID and the server time; it is saved through the edit button's
        ' second click.
        Dim dr As DataRow = ds.Tables(0).NewRow()
        dr("ID") = UIProxy.GetPKID()
        dr("CREATE_DATE") = UIProxy.GetAppServerDateTime()
        ds.Tables(0).Rows.Add(dr)
    End Sub

End Class
