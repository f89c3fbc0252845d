' Shows dispatch sheets (派车单) in a grid filtered by a search panel, saves grid edits, opens a
' sheet in a shared edit form, and bulk-updates fields from an Excel sheet. RefreshData loads the
' table into ds, and the other actions work on that same DataSet. Edits and imports change its
' rows in memory, and only the save button writes them back. Save and import do nothing until a
' refresh has filled ds.
Imports QUANEREL.Common.CommonHelper
Imports TMS.GUI.LogixConnector
Public Class ucTransList
    Dim ds As DataSet
    ''' <summary>
    ''' One edit form is created with the control and reused for every double-click, so it keeps its
    ''' state between openings.
    ''' </summary>
    Dim frmEdit As New frmTransEdit

    Private Sub ucTransList_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Call QUANEREL.Common.CommonHelper.InitSearchPanel("派车单列表", FlowLayoutPanel1)
        Call QUANEREL.Common.CommonHelper.InitComboBoxEdit(Me)
    End Sub

    Private Sub btnRefresh_Click(sender As System.Object, e As System.EventArgs) Handles btnRefresh.Click
        Call RefreshData()
    End Sub

    Private Sub RefreshData()
        ' The search panel's fields become a condition string passed with the grid's own SQL. The
        ' new ds replaces the old one, so unsaved edits are dropped.
        Dim condition As String = QUANEREL.Common.CommonHelper.getSearchPnlSlimit(FlowLayoutPanel1)
        ds = QUANEREL.Common.CommonHelper.getGridData(Me.grdTrans.SQL, condition, "IFM_JOB_TRANS")
        Me.grdTrans.DataSource = ds.Tables("IFM_JOB_TRANS")
    End Sub

    Private Sub CSaveButton1_Click(sender As System.Object, e As System.EventArgs) Handles CSaveButton1.Click
        If ds Is Nothing Then Exit Sub

        If UIProxy.UpdateDataSet(ds) Then
            ' Changes are accepted only after a successful update, so a failed save keeps the row
            ' states and the user can save again.
            Call ds.AcceptChanges()
            ShowNormalMsg("已保存")
        End If
    End Sub

    Private Sub CResetButton1_Click(sender As System.Object, e As System.EventArgs) Handles CResetButton1.Click
        Call QUANEREL.Common.CommonHelper.resetSearchPnl(FlowLayoutPanel1)
    End Sub

    '双击打开派车单: frmEdit gets the grid and the row, so its 上一张 / 下一张 walk the listed sheets
    Private Sub grdTrans_DoubleClick(sender As Object, e As System.EventArgs) Handles grdTrans.DoubleClick
        Dim r As DataRow = QUANEREL.Common.CommonHelper.GetSelectDataRow(grdTrans)
        If r Is Nothing Then Exit Sub
        frmEdit.grv = grvTrans
        frmEdit.iRow = grvTrans.FocusedRowHandle
        frmEdit.transID = r("TRANS_ID").ToString
        ' Shown before, the form loads no more on Show: it binds the sheet here.
        If frmEdit.IsHandleCreated Then frmEdit.BindData()
        frmEdit.Show()
        frmEdit.Activate()
    End Sub

    Private Sub grvTrans_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles grvTrans.RowStyle
        If e.RowHandle < 0 Then Exit Sub
    End Sub

    '补充信息导入
    Private Sub btnImpBC_Click(sender As System.Object, e As System.EventArgs) Handles btnImpBC.Click
        If ds Is Nothing Then Exit Sub

        Dim dt As DataTable = QUANEREL.Common.CommonHelper.GetExcelDataTable("1=1")
        If dt Is Nothing Then
            '未找到数据，退出
            Exit Sub
        End If

        If dt.Columns.Contains("派车单编号") = False Then
            ShowAlertMsg("没有找到【派车单编号】列，不能执行更新")
            Exit Sub
        End If

        Dim rowCount As Integer = 0

        For Each rRow As DataRow In ds.Tables("IFM_JOB_TRANS").Rows
            ' Deleted rows are skipped because reading their fields throws, and rows with no sheet
            ' number cannot be matched.
            If rRow.RowState = DataRowState.Deleted Then Continue For

            If rRow("TRANS_NO").ToString() = "" Then Continue For
            ' Single quotes are doubled so a sheet number containing ' still forms a valid Select
            ' filter. Only the first matching Excel row is used.
            Dim rs = dt.Select("派车单编号='" & rRow("TRANS_NO").ToString.Replace("'", "''") & "'")
            If rs.Length = 0 Then Continue For

            '更新其他可录入字段
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In grvTrans.Columns
                ' Excel columns are matched by the grid column's caption but written by its
                ' FieldName, so sheet headers must equal the on-screen captions.
                If dt.Columns.Contains(col.Caption) = False Then Continue For
                Try
                    If col.ReadOnly = True Then Continue For
                    If col.OptionsColumn.AllowEdit = False Then Continue For

                    ' A blank Excel cell never clears a field.
                    If rs(0)(col.Caption).ToString <> "" Then

                        If rRow(col.FieldName).ToString <> rs(0)(col.Caption).ToString Then
                            '将字段更新到dataset中
                            rRow(col.FieldName) = rs(0)(col.Caption)

                            ' This counts changed fields, not rows: two sheets with three changed
                            ' columns each give 6.
                            rowCount = rowCount + 1
                        End If
                    End If
                Catch ex As Exception

                End Try

            Next

        Next

        ' Nothing has reached the database yet; the user must still press save.
        MessageBox.Show("本次导入更新了 " & rowCount.ToString & " 个数据字段，请确认后点击保存")
    End Sub
End Class
