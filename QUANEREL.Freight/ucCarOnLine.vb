' A search-driven list of cars comes from the grid's SQL, and a detail grid shows the
' IFM_CAR_ONLINE rows of the focused car. A left-hand tree of fleet groups and drivers narrows the
' list, and buttons stamp actual load, ship or arrive dates on the selected cars. One DataSet, ds,
' holds both the list and the detail table, and every save pushes the whole set through
' UpdateDataSet. The tree and search panel are built on Load, but filtering and the detail grid
' only work after RefreshData has filled ds and dv.
Imports TMS.GUI.LogixConnector.UIProxy
Imports QUANEREL.Common.CommonHelper
Imports QUANEREL.Common
Imports TMS.Model
Public Class ucCarOnLine

    ''' <summary>
    ''' Table 0 is the car list; the IFM_CAR_ONLINE table is merged in beside it, and detail rows
    ''' are fetched into it one car at a time.
    ''' </summary>
    Public ds As DataSet
    ''' <summary>
    ''' Stays Nothing until the first refresh, which is why the tree click handler returns early
    ''' when it is unset.
    ''' </summary>
    Dim dv As DataView

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        RefreshData()
    End Sub

    Public Sub RefreshData()
        Dim slimit As String = GetSlimit()
        ' An empty condition means neither the search panel nor the data role gave any criteria,
        ' so no query is run.
        If slimit = "" Then
            ShowAlertMsg("请至少选择一项查询条件")
            Exit Sub
        End If

        ds = getGridData(grdCar.SQL, slimit, "IFM_PRE_LIST")

        ' The " AND 1=0" condition returns no rows, so this only adds an empty IFM_CAR_ONLINE
        ' table that ShowLine can select from and merge into by name. Because ds is replaced,
        ' detail rows cached by an earlier refresh are dropped.
        ds.Merge(GetDataSet("IFM_CAR_ONLINE", " AND 1=0"))
        ' A fresh view also clears any tree filter left from the previous refresh.
        dv = New DataView(ds.Tables(0))
        grdCar.DataSource = dv

        tvLeft.Refresh()

        ShowLine()
    End Sub

    Private Function GetSlimit() As String
        ' The data-role condition is appended to the panel's condition, so the result is empty
        ' only when both parts are empty.
        Return getSearchPnlSlimit(FlowLayoutPanel1) & GetDataRole("IFM_PRE_LIST")
    End Function

    Sub ShowLine()

        Dim dr As DataRow = GetSelectDataRow(grdCar)
        If dr Is Nothing Then
            grdInfo.DataSource = Nothing
            Exit Sub
        End If

        ' Detail rows act as a cache: if the table already holds rows for this car they are
        ' reused, and otherwise they are fetched from the server and merged in.
        If ds.Tables("IFM_CAR_ONLINE").Select("CAR_ID='" & dr.Item("CAR_ID").ToString & "'").Length > 0 Then
            ' DefaultView is the table's one shared view, so each call replaces the filter set by
            ' the last one.
            Dim dv As DataView = ds.Tables("IFM_CAR_ONLINE").DefaultView
            dv.RowFilter = "CAR_ID='" & dr.Item("CAR_ID").ToString & "'"
            grdInfo.DataSource = dv
        Else
            ds.Tables("IFM_CAR_ONLINE").Merge(GetDataSet("IFM_CAR_ONLINE", " AND CAR_ID='" & dr.Item("CAR_ID").ToString.Replace("'", "''") & "'").Tables(0))

            Dim dv As DataView = ds.Tables("IFM_CAR_ONLINE").DefaultView
            dv.RowFilter = "CAR_ID='" & dr.Item("CAR_ID").ToString & "'"
            grdInfo.DataSource = dv
        End If

    End Sub

    Private Sub ucCarOnLine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The search panel is built before InitControl fills the combo boxes and the tree.
        InitSearchPanel("在途管理", Me.FlowLayoutPanel1)
        InitControl()
    End Sub

    Sub InitControl()
        InitComboBoxEdit(Me)

        tvLeft.Nodes.Clear()
        Dim dt As DataTable = GetDataSet("IFM_TRUCK_DRIVER", " AND 1=1 ").Tables(0)

        Dim supplierArray As ArrayList
        ' The configured fleet name becomes the first root node, and drivers with no supplier or
        ' with that supplier name go under it.
        Dim gnm As String = GetGmConfig(GmConfig.CHE_DUI)
        supplierArray = New ArrayList
        supplierArray.Add(gnm)
        tvLeft.Nodes.Add(gnm, gnm)

        For Each dr As DataRow In dt.Rows
            If dr.Item("SUPPLIER_NAME").ToString = "" OrElse dr.Item("SUPPLIER_NAME").ToString = gnm Then
                tvLeft.Nodes(0).Nodes.Add(dr.Item("INTER_ID").ToString, dr.Item("DRIVER_NAME").ToString & " - " & dr.Item("TRUCK_NO").ToString)
            End If
        Next

        ' A second pass adds one root per distinct other supplier, in first-seen order;
        ' supplierArray stops duplicates. Rows with suppliers A, B, A give roots for the own
        ' fleet, A with two drivers, and B.
        For Each dr As DataRow In dt.Rows
            If dr.Item("SUPPLIER_NAME").ToString <> "" AndAlso Not supplierArray.Contains(dr.Item("SUPPLIER_NAME").ToString) Then
                tvLeft.Nodes.Add(dr.Item("SUPPLIER_NAME").ToString, dr.Item("SUPPLIER_NAME").ToString)
                supplierArray.Add(dr.Item("SUPPLIER_NAME").ToString)

                For Each dr2 As DataRow In dt.Select("SUPPLIER_NAME='" & dr.Item("SUPPLIER_NAME").ToString.Replace("'", "''") & "'")
                    tvLeft.Nodes(dr2.Item("SUPPLIER_NAME").ToString).Nodes.Add(dr2.Item("INTER_ID").ToString, dr2.Item("DRIVER_NAME").ToString & " - " & dr2.Item("TRUCK_NO").ToString)
                Next
            End If
        Next

        tvLeft.ExpandAll()
    End Sub

    Private Sub tvLeft_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles tvLeft.NodeMouseClick
        If dv Is Nothing Then Exit Sub
        ' A root node filters on GROUP_NAME equal to its text. A child's text has the form "driver
        ' - truck", so the part before the first hyphen, e.g. "Zhang" from "Zhang - X1", is
        ' matched against DRIVER.
        If e.Node.Level = 0 Then
            Dim supplier_name As String = e.Node.Text.Trim
            dv.RowFilter = "GROUP_NAME='" & supplier_name.Replace("'", "''") & "'"
        Else
            Dim driver As String = e.Node.Text.Split("-"c)(0).Trim
            dv.RowFilter = "DRIVER='" & driver.Replace("'", "''") & "'"
        End If
    End Sub

    Private Sub btnWh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWh.Click
        Dim drlist() As DataRow = GetMultiSelectedDataRow(grdCar)
        If drlist Is Nothing OrElse drlist.Length = 0 Then
            Exit Sub
        End If

        ' The date dialog opens with today as its default.
        Dim form As New frmGetDate("实际装车日期", "实际装车日期", Date.Today)

        If form.ShowDialog() = Windows.Forms.DialogResult.OK Then
            For Each dr As DataRow In drlist
                dr.Item("ACT_LOAD_DATE") = form.result
            Next

            ' AcceptChanges runs only after a successful save, so after a failure the edits stay
            ' pending for a later save.
            If UpdateDataSet(ds) Then
                ds.AcceptChanges()
                ShowNormalMsg("已标记装车")
            End If
        End If
    End Sub

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click
        Dim drlist() As DataRow = GetMultiSelectedDataRow(grdCar)
        If drlist Is Nothing OrElse drlist.Length = 0 Then
            Exit Sub
        End If

        Dim form As New frmGetDate("实际发运日期", "实际发运日期", Date.Today)

        If form.ShowDialog() = Windows.Forms.DialogResult.OK Then
            For Each dr As DataRow In drlist
                dr.Item("ACT_TRANS_DATE") = form.result
            Next

            If UpdateDataSet(ds) Then
                ds.AcceptChanges()
                ShowNormalMsg("已标记发运")
            End If
        End If
    End Sub

    Private Sub btnArrive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnArrive.Click
        Dim drlist() As DataRow = GetMultiSelectedDataRow(grdCar)
        If drlist Is Nothing OrElse drlist.Length = 0 Then
            Exit Sub
        End If

        Dim form As New frmGetDate("实际运抵日期", "实际运抵日期", Date.Today)

        If form.ShowDialog() = Windows.Forms.DialogResult.OK Then
            For Each dr As DataRow In drlist
                dr.Item("ACT_ARRIVE_DATE") = form.result
            Next

            If UpdateDataSet(ds) Then
                ds.AcceptChanges()
                ShowNormalMsg("已标记运抵")
            End If
        End If
    End Sub

    Private Sub CResetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CResetButton1.Click
        resetSearchPnl(FlowLayoutPanel1)
    End Sub

    Private Sub grvCar_RowCellStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles grvCar.RowCellStyle
        ' Negative row handles are not data rows and are skipped.
        If e.RowHandle >= 0 Then
            If grvCar.GetDataRow(e.RowHandle) Is Nothing Then
                Exit Sub
            End If

            ' An empty arrive date marks a car that has not yet arrived, and that cell is shown in
            ' pink.
            If e.Column.FieldName.ToUpper() = "ACT_ARRIVE_DATE" AndAlso grvCar.GetDataRow(e.RowHandle).Item("ACT_ARRIVE_DATE").ToString = "" Then

                e.Appearance.BackColor = Color.Pink
            End If
        End If
    End Sub

    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        If UpdateDataSet(ds) Then
            ds.AcceptChanges()
            ShowNormalMsg("已保存")
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' After confirmation, the focused detail row is marked deleted; the delete reaches the
        ' database only on the next save.
        Dim dr As DataRow = GetSelectDataRow(grdInfo)
        If dr Is Nothing Then
            Exit Sub
        End If

        If MessageBox.Show("确定要删除所选行吗？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            dr.Delete()
        End If
    End Sub

    Private Sub CButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton3.Click
        Dim dr As DataRow = GetSelectDataRow(grdCar)
        If dr Is Nothing Then
            Exit Sub
        End If

        ' Builds a new tracking row for the focused car, copying its identity, group, driver,
        ' truck and VIN; it is held in ds until Save.
        Dim row As DataRow = ds.Tables("IFM_CAR_ONLINE").NewRow
        row.Item("INTER_ID") = GetPKID()
        row.Item("CAR_ID") = dr.Item("CAR_ID")
        row.Item("GROUP_NAME") = dr.Item("GROUP_NAME")
        row.Item("DRIVER") = dr.Item("DRIVER")
        row.Item("TRUCK_NO") = dr.Item("TRUCK_NO")
        ' The online date and the create date come from two separate app-server time calls.
        row.Item("ONLINE_DATE") = GetAppServerDateTime()
        row.Item("ONLINE_STATUS") = "在途"
        row.Item("VIN") = dr.Item("VIN")
        ' The sequence number is the highest current sequence for this car plus one. For example,
        ' existing rows 1 and 3 give 4.
        Dim maxSeq As Object = ds.Tables("IFM_CAR_ONLINE").Compute("MAX(SEQ_NO)", "CAR_ID='" & dr.Item("CAR_ID").ToString.Replace("'", "''") & "'")
        ' When the car has no rows yet, MAX returns DBNull and the first row gets 1.
        row.Item("SEQ_NO") = If(IsDBNull(maxSeq), 0, CInt(maxSeq)) + 1
        row.Item("CREATE_BY") = UserInfo.userName
        row.Item("CREATE_DATE") = GetAppServerDateTime()

        ds.Tables("IFM_CAR_ONLINE").Rows.Add(row)
    End Sub

    Private Sub grvCar_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles grvCar.FocusedRowChanged
        ' Keeps the detail grid in step with the focused car.
        ShowLine()
    End Sub

End Class
