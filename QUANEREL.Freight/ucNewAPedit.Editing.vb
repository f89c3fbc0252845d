' Edits one AP project held as a DataSet of three tables: the single S_AP_PROJECT header row, its
' S_AP_PROJECT_DETAIL lines and its S_AP_PROJECT_SUPPLIER rows. All three live in the shared ds
' field and are bound to the form and two grids. LoadByJump fills ds through NewData or EditData
' and then calls BindData, so ds must exist before any button handler runs, and every handler
' reads Rows(0) of the header table. The header's APPROVE_STATUS controls what can change: most
' handlers refuse once it equals "已审核", and SetEditable recomputes read-only state after loading
' and after each approve or unapprove. Edits stay in ds until Save, Check or Uncheck sends the
' whole DataSet through UIProxy.UpdateDataSet.
Imports QUANEREL.Common
Imports TMS.GUI.LogixConnector
Imports TMS.Model
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports TMS.GUI.Control
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Windows.Forms
Imports DevExpress.XtraEditors.Repository
Imports System.Globalization

Partial Public Class ucNewAPedit
    Inherits TMS.GUI.Control.CUserControl

    ''' <summary>
    ''' Each button and grid is switched on by its own privilege code. SetEditable then narrows the
    ''' header editors and both grids by approval status, so its result overrides the grvData and
    ''' grvSupplier settings made here.
    ''' </summary>
    Private Sub ucNewAPedit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnCheck.Enabled = UserInfo.HasPrivilege("060802")
        btnUncheck.Enabled = UserInfo.HasPrivilege("060803")
        btnAddrow.Enabled = UserInfo.HasPrivilege("060801")
        btnExcel.Enabled = UserInfo.HasPrivilege("060801")
        btnDelrow.Enabled = UserInfo.HasPrivilege("060801")
        btnPolset1.Enabled = UserInfo.HasPrivilege("060801")
        btnPolset2.Enabled = UserInfo.HasPrivilege("060801")
        btndelset1.Enabled = UserInfo.HasPrivilege("060801")
        btndelSet2.Enabled = UserInfo.HasPrivilege("060801")
        grvData.OptionsBehavior.Editable = UserInfo.HasPrivilege("060801")

        btnDelSUpplier.Enabled = UserInfo.HasPrivilege("060804")
        btnNewSupplier.Enabled = UserInfo.HasPrivilege("060804")
        grvSupplier.OptionsBehavior.Editable = UserInfo.HasPrivilege("060804")

        btnGenAR.Enabled = UserInfo.HasPrivilege("060806")
        btnGenAP.Enabled = UserInfo.HasPrivilege("060806")

        SetEditable()
    End Sub
    ''' <summary>
    ''' The command "new" builds an empty project. Any other command treats obj.ID as the PROJECT_ID
    ''' of an existing project to load. In both cases binding comes after the data is fetched.
    ''' </summary>
    Public Overrides Sub LoadByJump(ByVal obj As TMS.Model.JumpToModel)
        MyBase.LoadByJump(obj)
        InitComboBoxEdit(Me)

        If obj.CommandName = "new" Then
            NewData()
            BindData()
        Else
            projectID = obj.ID
            EditData()
            BindData()
        End If

    End Sub
    ''' <summary>
    ''' The " and 1=0" filter matches no row, so each query returns only the table schema. One
    ''' header row is added with a fresh key from UIProxy.GetPKID, and that key is also kept in
    ''' projectID for new supplier and imported detail rows. The empty detail and supplier tables
    ''' are merged in so that BindData can find them by name.
    ''' </summary>
    Private Sub NewData()
        ds = UIProxy.GetDataSet("S_AP_PROJECT", " and 1=0")
        Dim dr As DataRow
        dr = ds.Tables(0).NewRow
        dr("PROJECT_ID") = UIProxy.GetPKID
        projectID = dr("PROJECT_ID").ToString
        ds.Tables(0).Rows.Add(dr)
        ds.Merge(UIProxy.GetDataSet("S_AP_PROJECT_DETAIL", " AND 1=0"))
        ds.Merge(UIProxy.GetDataSet("S_AP_PROJECT_SUPPLIER", " AND 1=0"))

    End Sub
    ''' <summary>
    ''' Must follow NewData or EditData. It binds the header fields and both grids to the tables of
    ''' ds by name, then applies the approval-based read-only state.
    ''' </summary>
    Private Sub BindData()
        BindFields(Me, ds)
        grdData.DataSource = ds.Tables("S_AP_PROJECT_DETAIL")
        grdSupplier.DataSource = ds.Tables("S_AP_PROJECT_SUPPLIER")
        SetEditable()
    End Sub
    ''' <summary>
    ''' All three tables are queried with the same PROJECT_ID filter and merged into one DataSet.
    ''' The handlers in this class assume the header query returns a row.
    ''' </summary>
    Private Sub EditData()
        Dim filter As String = ProjectIdFilter()
        ds = UIProxy.GetDataSet("S_AP_PROJECT", filter)
        ds.Merge(UIProxy.GetDataSet("S_AP_PROJECT_DETAIL", filter))
        ds.Merge(UIProxy.GetDataSet("S_AP_PROJECT_SUPPLIER", filter))


    End Sub
    ''' <summary>
    ''' projectID is parsed as an integer in the invariant culture and formatted again before it is
    ''' appended, so only the parsed number reaches the filter text. For example, " 42 " becomes "
    ''' and PROJECT_ID=42". Text that cannot be parsed throws ArgumentException, and no query is
    ''' run.
    ''' </summary>
    Private Function ProjectIdFilter() As String
        Dim id As Decimal
        If Not Decimal.TryParse(projectID, NumberStyles.Integer, CultureInfo.InvariantCulture, id) Then
            Throw New ArgumentException("PROJECT_ID")
        End If
        Return " and PROJECT_ID=" & id.ToString(CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Sets POL_LEVEL on each selected detail row to the fixed value "完全匹配" without any address
    ''' lookup. Nothing happens when no row is selected.
    ''' </summary>
    Private Sub CButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPolset1.Click
        If ds.Tables("S_AP_PROJECT").Rows(0)("APPROVE_STATUS").ToString = "已审核" Then
            ShowAlertMsg("已审核后无法执行该操作")
            Return
        End If

        Dim drs As DataRow() = GetMultiSelectedDataRow(grdData)
        If drs Is Nothing Then Return
        If drs.Length = 0 Then Return
        For Each dr As DataRow In drs
            dr("POL_LEVEL") = "完全匹配"
        Next
    End Sub

    ''' <summary>
    ''' The row is only added to ds, with its own INTER_ID and projectID as PROJECT_ID. It reaches
    ''' the database on the next Save, Check or Uncheck.
    ''' </summary>
    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewSupplier.Click
        If ds.Tables("S_AP_PROJECT").Rows(0)("APPROVE_STATUS").ToString = "已审核" Then
            ShowAlertMsg("已审核后无法执行修改承运商")
            Return
        End If
        Dim dr As DataRow = ds.Tables("S_AP_PROJECT_SUPPLIER").NewRow

        dr("INTER_ID") = UIProxy.GetPKID
        dr("PROJECT_ID") = projectID
        ds.Tables("S_AP_PROJECT_SUPPLIER").Rows.Add(dr)

    End Sub

    ''' <summary>
    ''' Delete only marks an already saved row as Deleted, so UpdateDataSet can remove it later. A
    ''' row added since the last AcceptChanges leaves the table at once.
    ''' </summary>
    Private Sub CButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelSUpplier.Click
        If ds.Tables("S_AP_PROJECT").Rows(0)("APPROVE_STATUS").ToString = "已审核" Then
            ShowAlertMsg("已审核后无法执行删除承运商")
            Return
        End If
        Dim dr As DataRow = GetSelectDataRow(grdSupplier)
        If dr Is Nothing Then Return
        If MessageBox.Show("确定要删除承运商 [" & dr("GROUP_NAME").ToString & "] 吗？", "提示", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            dr.Delete()
        End If
    End Sub

    ''' <summary>
    ''' The old values are captured first so that a failed update can restore them. APPROVE_BY
    ''' stores the user name directly followed by the server date and time, with no separator.
    ''' UpdateDataSet sends the whole DataSet, so pending detail and supplier edits are saved
    ''' together with the approval.
    ''' </summary>
    Private Sub CButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheck.Click
        Dim oldStatus As Object = ds.Tables("S_AP_PROJECT").Rows(0)("APPROVE_STATUS")
        Dim oldApproveBy As Object = ds.Tables("S_AP_PROJECT").Rows(0)("APPROVE_BY")
        ds.Tables("S_AP_PROJECT").Rows(0)("APPROVE_STATUS") = "已审核"
        ds.Tables("S_AP_PROJECT").Rows(0)("APPROVE_BY") = UserInfo.userName & UIProxy.GetAppServerDateTime
        If UIProxy.UpdateDataSet(ds) Then
            ' AcceptChanges runs only after a successful update. If the update fails, the previous
            ' status is restored before the SetEditable call below.
            ds.AcceptChanges()
            ShowAlertMsg("已审核")
        Else
            ds.Tables("S_AP_PROJECT").Rows(0)("APPROVE_STATUS") = oldStatus
            ds.Tables("S_AP_PROJECT").Rows(0)("APPROVE_BY") = oldApproveBy
            ShowErrorMsg("审核失败，请检查字段长度和网络情况")
        End If
        SetEditable()
    End Sub
    ''' <summary>
    ''' The header editors and detail grid are editable only while APPROVE_STATUS is empty and the
    ''' user holds 060801, so any non-empty status locks them. The supplier grid is locked only by
    ''' the exact value "已审核" and otherwise follows 060804.
    ''' </summary>
    Private Sub SetEditable()
        Dim bEditable As Boolean = ds.Tables("S_AP_PROJECT").Rows(0)("APPROVE_STATUS").ToString = ""

        If Not UserInfo.HasPrivilege("060801") Then bEditable = False
        CTextEdit1.Properties.ReadOnly = Not bEditable
        CDateEdit1.Properties.ReadOnly = Not bEditable
        CDateEdit2.Properties.ReadOnly = Not bEditable
        grvData.OptionsBehavior.Editable = bEditable
        If ds.Tables("S_AP_PROJECT").Rows(0)("APPROVE_STATUS").ToString = "已审核" Then
            grvSupplier.OptionsBehavior.Editable = False
        Else
            grvSupplier.OptionsBehavior.Editable = UserInfo.HasPrivilege("060804")
        End If

    End Sub
    ''' <summary>
    ''' Mirrors the Check handler. Both fields are cleared to empty strings, which SetEditable
    ''' treats as editable, and both are restored if the update fails.
    ''' </summary>
    Private Sub CButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUncheck.Click
        Dim oldStatus As Object = ds.Tables("S_AP_PROJECT").Rows(0)("APPROVE_STATUS")
        Dim oldApproveBy As Object = ds.Tables("S_AP_PROJECT").Rows(0)("APPROVE_BY")
        ds.Tables("S_AP_PROJECT").Rows(0)("APPROVE_STATUS") = ""
        ds.Tables("S_AP_PROJECT").Rows(0)("APPROVE_BY") = ""
        If UIProxy.UpdateDataSet(ds) Then
            ds.AcceptChanges()
            ShowAlertMsg("已取消审核")
        Else
            ds.Tables("S_AP_PROJECT").Rows(0)("APPROVE_STATUS") = oldStatus
            ds.Tables("S_AP_PROJECT").Rows(0)("APPROVE_BY") = oldApproveBy
            ShowErrorMsg("取消审核失败，请检查字段长度和网络情况")
        End If
        SetEditable()

    End Sub

    ''' <summary>
    ''' Rejects the import when the project is approved, reads a sheet, and stops on a null or empty
    ''' result before asking how to treat the existing detail rows.
    ''' </summary>
    Private Sub CButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcel.Click
        If ds.Tables("S_AP_PROJECT").Rows(0)("APPROVE_STATUS").ToString = "已审核" Then
            ShowAlertMsg("已审核后无法导入EXCEL")
            Return
        End If

        Dim dt As DataTable = GetExcelDataTable("1=1")
        If dt Is Nothing Then Return
        If dt.Rows.Count = 0 Then
            ShowAlertMsg("模板没有数据可以导入")
            Return
        End If
        If ds.Tables("S_AP_PROJECT_DETAIL").Rows.Count > 0 Then
            ' Yes deletes every existing detail row before appending, No keeps them and appends,
            ' and Cancel returns before anything has changed.
            Select Case MessageBox.Show("表格内已有数据，是否需要重新导入表格内数据？选‘是’则表格数据将被覆盖，选'否'则追加导入，选'取消'则取消本次操作。", "", MessageBoxButtons.YesNoCancel)
                Case DialogResult.Yes
                    ' Deleting from the last index down keeps the loop correct when unsaved rows
                    ' drop out of the collection on Delete.
                    For i As Integer = ds.Tables("S_AP_PROJECT_DETAIL").Rows.Count - 1 To 0 Step -1
                        ds.Tables("S_AP_PROJECT_DETAIL").Rows(i).Delete()
                    Next
                Case DialogResult.No
                Case DialogResult.Cancel
                    Return
            End Select
        End If

        Dim dr As DataRow
        Dim importError As Boolean = False
        For Each row As DataRow In dt.Rows
            dr = ds.Tables("S_AP_PROJECT_DETAIL").NewRow
            dr("PROJECT_ID") = projectID
            dr("INTER_ID") = UIProxy.GetPKID
            ' Excel headers are matched to grid column captions, not field names. A caption
            ' missing from the sheet leaves that field unset. A value that cannot be assigned is
            ' dropped, the row is still added, and the import ends with a warning.
            For Each col As GridColumn In grvData.Columns
                Try
                    If row.Table.Columns.Contains(col.Caption) Then
                        dr(col.FieldName) = row(col.Caption)
                    End If
                Catch ex As Exception
                    importError = True
                End Try

            Next
            ds.Tables("S_AP_PROJECT_DETAIL").Rows.Add(dr)

        Next
        If importError Then
            ShowAlertMsg("部分数据无法导入，请检查模板数据")
        Else
            ShowNormalMsg("导入完成")
        End If

    End Sub
    ''' <summary>
    ''' Same as the POL_LEVEL handler, but sets DEL_LEVEL to "完全匹配" on each selected row.
    ''' </summary>
    Private Sub CButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndelset1.Click
        If ds.Tables("S_AP_PROJECT").Rows(0)("APPROVE_STATUS").ToString = "已审核" Then
            ShowAlertMsg("已审核后无法执行该操作")
            Return
        End If

        Dim drs As DataRow() = GetMultiSelectedDataRow(grdData)
        If drs Is Nothing Then Return
        If drs.Length = 0 Then Return
        For Each dr As DataRow In drs
            dr("DEL_LEVEL") = "完全匹配"
        Next
    End Sub

    ''' <summary>
    ''' PROJECT_ID is copied from the header row rather than from the projectID field. After NewData
    ''' or EditData both hold the same key.
    ''' </summary>
    Private Sub CButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddrow.Click
        If ds.Tables("S_AP_PROJECT").Rows(0)("APPROVE_STATUS").ToString = "已审核" Then
            ShowAlertMsg("已审核后无法新增行")
            Return
        End If

        Dim dr As DataRow = ds.Tables("S_AP_PROJECT_DETAIL").NewRow
        dr("INTER_ID") = UIProxy.GetPKID
        dr("PROJECT_ID") = ds.Tables("S_AP_PROJECT").Rows(0)("PROJECT_ID")
        ds.Tables("S_AP_PROJECT_DETAIL").Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' drs is an array taken before any deletion, so deleting rows does not change its contents.
    ''' Rows are deleted from its end backwards.
    ''' </summary>
    Private Sub CButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelrow.Click
        If ds.Tables("S_AP_PROJECT").Rows(0)("APPROVE_STATUS").ToString = "已审核" Then
            ShowAlertMsg("已审核后无法执行删除操作")
            Return
        End If

        Dim drs As DataRow() = GetMultiSelectedDataRow(grdData)
        If drs Is Nothing Then Return
        If drs.Length = 0 Then Return
        If MessageBox.Show("确定要删除所选行吗？", "提示", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            For i As Integer = drs.Length - 1 To 0 Step -1
                drs(i).Delete()
            Next
        End If
    End Sub


    ''' <summary>
    ''' Geocodes the DEL text of each selected row through BizHelper.getGeoResult and writes the
    ''' level, province, city and district back. For example, a level of "市" is stored as "城市" and
    ''' "省" as "省份", while any other level passes through unchanged.
    ''' </summary>
    Private Sub CButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndelSet2.Click
        If ds.Tables("S_AP_PROJECT").Rows(0)("APPROVE_STATUS").ToString = "已审核" Then
            ShowAlertMsg("已审核后无法执行该操作")
            Return
        End If

        Dim drs As DataRow() = GetMultiSelectedDataRow(grdData)
        If drs Is Nothing Then Return
        If drs.Length = 0 Then Return
        Dim geo As geo
        For Each dr As DataRow In drs
            geo = BizHelper.getGeoResult(dr("DEL").ToString, Me)
            dr("DEL_LEVEL") = If(geo.level = "市", "城市", If(geo.level = "省", "省份", geo.level)) ' the levels as the matching spells them
            dr("DEL_PROVINCE") = geo.province
            dr("DEL_CITY") = geo.city
            dr("DEL_AREA") = geo.district
        Next
    End Sub

    ''' <summary>
    ''' Same as the DEL handler above, but reads POL and writes the POL_LEVEL, POL_PROVINCE,
    ''' POL_CITY and POL_AREA columns.
    ''' </summary>
    Private Sub CButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPolset2.Click
        If ds.Tables("S_AP_PROJECT").Rows(0)("APPROVE_STATUS").ToString = "已审核" Then
            ShowAlertMsg("已审核后无法执行该操作")
            Return
        End If

        Dim drs As DataRow() = GetMultiSelectedDataRow(grdData)
        If drs Is Nothing Then Return
        If drs.Length = 0 Then Return
        Dim geo As geo
        For Each dr As DataRow In drs
            geo = BizHelper.getGeoResult(dr("POL").ToString, Me)
            dr("POL_LEVEL") = If(geo.level = "市", "城市", If(geo.level = "省", "省份", geo.level)) ' the levels as the matching spells them
            dr("POL_PROVINCE") = geo.province
            dr("POL_CITY") = geo.city
            dr("POL_AREA") = geo.district
        Next
    End Sub

    ''' <summary>
    ''' CREATE_BY and CREATE_DATE are overwritten before validation on every save that has changes.
    ''' If CheckData then fails, these values stay set in ds and go out with the next successful
    ''' update. UpdateDataSet is still called when there are no changes.
    ''' </summary>
    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If ds.HasChanges Then
            ds.Tables("S_AP_PROJECT").Rows(0)("CREATE_BY") = UserInfo.userName
            ds.Tables("S_AP_PROJECT").Rows(0)("CREATE_DATE") = UIProxy.GetAppServerDateTime
        End If
        If Not CheckData() Then Return

        If UIProxy.UpdateDataSet(ds) Then
            ds.AcceptChanges()
            ShowAlertMsg("保存成功")
        Else
            ShowErrorMsg("保存失败，请检查字段长度和网络情况")

        End If

    End Sub
    ''' <summary>
    ''' Compares every pair of non-deleted detail rows. Two rows with different INTER_ID but equal
    ''' CUSTOMER, BRAND, POL, DEL and CAR_MODEL block the save at the first match. Values are
    ''' compared as strings, so DBNull equals an empty string. Deleted rows are skipped because
    ''' their current values cannot be read. The check is quadratic: 500 rows mean 250,000
    ''' comparisons.
    ''' </summary>
    Private Function CheckData() As Boolean
        For Each dr As DataRow In ds.Tables("S_AP_PROJECT_DETAIL").Rows
            If dr.RowState = DataRowState.Deleted Then Continue For
            For Each dr1 As DataRow In ds.Tables("S_AP_PROJECT_DETAIL").Rows
                If dr1.RowState = DataRowState.Deleted Then Continue For
                If dr("INTER_ID").ToString <> dr1("INTER_ID").ToString AndAlso _
                    dr("CUSTOMER").ToString = dr1("CUSTOMER").ToString AndAlso _
                    dr("BRAND").ToString = dr1("BRAND").ToString AndAlso _
                    dr("POL").ToString = dr1("POL").ToString AndAlso _
                    dr("DEL").ToString = dr1("DEL").ToString AndAlso _
                    dr("CAR_MODEL").ToString = dr1("CAR_MODEL").ToString Then
                    MessageBox.Show(dr1("CUSTOMER").ToString & "/" & dr("BRAND").ToString & "/" & dr("POL").ToString & "/" & dr("DEL").ToString & "已重复录入，不能保存")
                    Return False

                End If
            Next

        Next
        Return True
    End Function

    ''' <summary>
    ''' Both generate buttons pass an empty string to GetAR and getAP. They are enabled at load by
    ''' privilege 060806 and are not checked against approval status.
    ''' </summary>
    Private Sub CButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenAR.Click
        GetAR("")


    End Sub

    Private Sub CButton2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenAP.Click
        getAP("")
    End Sub


End Class
