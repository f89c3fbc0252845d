' A grid editor for one configurable module. On load it reads the module's settings row from
' S_MODUAL_SET, matched by the parent container's Text, and those settings decide which buttons
' show, which columns hold the key, creator, create date and check marks, and how the grid is set
' up. Search fills the shared DataSet ds from the grid's SQL plus a filter built from the search
' panel. Add, Excel import, delete, check and uncheck only change ds in memory until a save pushes
' it through UIProxy.UpdateDataSet. The Load handler must run before any button, since every
' handler reads MyRow and tableName.
Imports TMS.Model
Imports TMS.GUI.LogixConnector

Public Class ucMyModual
    ''' <summary>
    ''' Stays Nothing until Load, when KEY_CODE is set, or a search fills it; only the add handler
    ''' checks for Nothing.
    ''' </summary>
    Public ds As DataSet
    Private tableName As String = ""
    ''' <summary>
    ''' Settings row whose values are column names in the edited table, so MyRow("KEY_CODE") names
    ''' the primary-key column rather than holding a key.
    ''' </summary>
    Private MyRow As DataRow
    ''' <summary>
    ''' Set from B_OWNER = "1"; when True, delete is limited to the row's creator or a listed admin.
    ''' </summary>
    Private b_own As Boolean = False
    Private Sub CSearchButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSearchButton1.Click
        LoadData()
    End Sub
    Private slimit As String
    Private Sub ucMyReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CommonHelper.InitSearchPanel(Me.Parent.Text, FlowLayoutPanel1)
        CommonHelper.InitComboBoxEdit(Me)
        ' Doubling quotes keeps a module name containing an apostrophe inside the SQL literal;
        ' Rows(0) throws if no settings row matches.
        MyRow = TMS.GUI.LogixConnector.UIProxy.GetDataSet("S_MODUAL_SET", " and MODUAL_NAME = '" & Me.Parent.Text.Replace("'", "''") & "'").Tables(0).Rows(0)
        tableName = TMS.GUI.LogixConnector.UIProxy.GetSingleValBySQL("SELECT TABLE_NAME FROM S_MODUAL_SET WHERE MODUAL_NAME = '" & Me.Parent.Text.Replace("'", "''") & "'")
        grdList.BizType = Me.Parent.Text

        ' An empty KEY_CODE leaves no key to assign new rows, so add, save, delete, import and
        ' export are all hidden.
        If MyRow("KEY_CODE").ToString <> "" Then
            CAddButton1.Visible = True
            CSaveButton1.Visible = True
            CDeleteButton1.Visible = True
            CButton1.Visible = True
            CButton2.Visible = True

        Else
            CAddButton1.Visible = False
            CSaveButton1.Visible = False
            CDeleteButton1.Visible = False
            CButton1.Visible = False
            CButton2.Visible = False
        End If

        ' PAY_MODUAL is optional; without that column btnPayApply keeps its designer visibility.
        If MyRow.Table.Columns.Contains("PAY_MODUAL") Then
            If MyRow("PAY_MODUAL").ToString <> "" Then
                btnPayApply.Visible = True
            Else
                btnPayApply.Visible = False
            End If
        End If

        ' CHECK_NAME renames the check button, and the cancel button gets the "取消" prefix, e.g.
        ' "复核" becomes "取消复核".
        If MyRow("CHECK_NAME").ToString().Trim <> "" Then
            btnCheck.Text = MyRow("CHECK_NAME").ToString().Trim
            btnCancelCheck.Text = "取消" & MyRow("CHECK_NAME").ToString().Trim
        End If
        If MyRow("EASY_CHECK").ToString <> "" Then
            btnCheck.Visible = True
            btnCancelCheck.Visible = True
            ' Privilege code is "80" + PRIVILEGE_ID + "01", so PRIVILEGE_ID "123" gives "8012301";
            ' without it both buttons show but stay disabled.
            If TMS.Model.UserInfo.HasPrivilege("80" + MyRow("PRIVILEGE_ID").ToString + "01") Then
                btnCheck.Enabled = True
                btnCancelCheck.Enabled = True
            Else
                btnCheck.Enabled = False
                btnCancelCheck.Enabled = False
            End If
        Else
            btnCheck.Visible = False
            btnCancelCheck.Visible = False
        End If

        ' B_SAVE = "1" overrides the KEY_CODE result: only save remains, moved into the add
        ' button's spot so no gap is left.
        If MyRow("B_SAVE").ToString = "1" Then
            CAddButton1.Visible = False
            CSaveButton1.Visible = True
            CDeleteButton1.Visible = False
            CButton1.Visible = False
            CButton2.Visible = False
            CSaveButton1.Location = CAddButton1.Location
        End If

        If MyRow("B_OWNER").ToString = "1" Then
            b_own = True
        Else
            b_own = False
        End If

        ' These settings go to the grid before InitGrid so the grid is built with them.
        grdList.ZD_ADMIN_USER = MyRow("ADMIN_USER").ToString
        grdList.ZD_APPROVE_FIELD = MyRow("APPROVE_FIELD").ToString
        grdList.ZD_CREATE_BY_CODE = MyRow("CREATE_BY_CODE").ToString
        grdList.ZD_EASY_CHECK = MyRow("EASY_CHECK").ToString
        grdList.b_ZD = True
        grdList.ZD_B_OWN = b_own
        '初始化grid
        grdList.InitGrid()
        If MyRow("KEY_CODE").ToString <> "" Then
            '初始化数据集
            ds = CommonHelper.getGridData(grdList.SQL, " and 1=0", tableName)
            ' Renamed so the import handler can find the table with ds.Tables(tableName).
            ds.Tables(0).TableName = tableName
            grdList.DataSource = ds.Tables(0)
        Else

        End If

    End Sub
    Public Sub LoadData()
        ' Filter text from the search panel, appended to the grid's SQL; a new search replaces ds
        ' and drops unsaved edits.
        slimit = CommonHelper.getSearchPnlSlimit(FlowLayoutPanel1)
        ds = CommonHelper.getGridData(grdList.SQL, slimit, tableName)
        ds.Tables(0).TableName = tableName
        '将数据集用于绑定grid
        grdList.DataSource = ds.Tables(0)
        If MyRow("B_AUTO_CAL").ToString = "1" Then
            grdList.DoCalcAllRows()
        End If
    End Sub

    Private Sub CResetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CResetButton1.Click
        CommonHelper.resetSearchPnl(FlowLayoutPanel1)
    End Sub

    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        ' The grid validates rows against the key column; any non-empty message stops the save.
        Dim s_check_msg As String = grdList.CheckRptData(MyRow("KEY_CODE").ToString)
        If s_check_msg <> "" Then
            ShowAlertMsg(s_check_msg)
            Return
        End If

        ' Logging runs before AcceptChanges, so the log still sees which rows were added, changed
        ' or deleted; a failed update leaves changes pending for another try.
        If UIProxy.UpdateDataSet(ds) Then
            LogHelper.SaveChargeLog(ds, Me.Parent.Text)
            ds.AcceptChanges()
            ShowNormalMsg("保存成功")
        End If
    End Sub

    Private Sub CDeleteButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CDeleteButton1.Click
        ' Delete only marks rows Deleted; nothing reaches the server until save.
        Dim rows As DataRow() = CommonHelper.GetMultiSelectedDataRow(grdList)
        If rows Is Nothing OrElse rows.Length = 0 Then Return
        For Each dr As DataRow In rows
            ' The creator column is compared with userName, while the admin list is split on "/"
            ' and compared with userCode, e.g. "A01/A02"; other users' rows stay and raise one
            ' alert each.
            If b_own AndAlso MyRow("CREATE_BY_CODE").ToString <> "" Then
                If dr(MyRow("CREATE_BY_CODE").ToString).ToString = UserInfo.userName Then
                    dr.Delete()
                    Continue For
                Else
                    If MyRow("ADMIN_USER").ToString.Split("/"c).Contains(UserInfo.userCode) Then
                        dr.Delete()
                        Continue For
                    Else
                        ShowAlertMsg("非本人或管理员不可删除")
                        Continue For
                    End If
                End If
            Else
                dr.Delete()
                Continue For
            End If


        Next
    End Sub

    Private Sub CAddButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAddButton1.Click
        If ds Is Nothing Then ShowAlertMsg("请先检索") : Return

        Dim newDr As DataRow = ds.Tables(0).NewRow
        ' New key from UIProxy.GetPKID; creator and create date are filled only when their column
        ' names are configured.
        newDr(MyRow("KEY_CODE").ToString) = UIProxy.GetPKID
        If MyRow("CREATE_BY_CODE").ToString <> "" Then newDr(MyRow("CREATE_BY_CODE").ToString) = UserInfo.userName
        If MyRow("CREATE_DATE_CODE").ToString() <> "" Then newDr(MyRow("CREATE_DATE_CODE").ToString) = UIProxy.GetAppServerDateTime
        ds.Tables(0).Rows.Add(newDr)
    End Sub

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        ' Excel headers are matched to grid column captions, not field names; a cell that fails to
        ' convert is silently skipped.
        Dim dtExcel As DataTable = CommonHelper.GetExcelDataTable("1=1")
        If dtExcel Is Nothing Then Return
        If dtExcel.Rows.Count = 0 Then ShowAlertMsg("模板没有数据可以导入") : Return
        For Each drExcel As DataRow In dtExcel.Rows
            Dim newDr As DataRow = ds.Tables(tableName).NewRow
            Dim col As DevExpress.XtraGrid.Columns.GridColumn
            For Each col In GridView1.Columns
                Try
                    If drExcel.Table.Columns.Contains(col.Caption) Then
                        newDr(col.FieldName) = drExcel(col.Caption)
                    End If
                Catch ex As Exception
                End Try
            Next

            ' Key, creator and date are set after the copy, so any Excel values for those columns
            ' are overwritten.
            newDr(MyRow("KEY_CODE").ToString) = UIProxy.GetPKID
            If MyRow("CREATE_BY_CODE").ToString <> "" Then newDr(MyRow("CREATE_BY_CODE").ToString) = UserInfo.userName
            If MyRow("CREATE_DATE_CODE").ToString() <> "" Then newDr(MyRow("CREATE_DATE_CODE").ToString) = UIProxy.GetAppServerDateTime
            ds.Tables(tableName).Rows.Add(newDr)
        Next
    End Sub

    Private Sub CButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton2.Click
        grdList.ExportToExcel()
    End Sub

    Private Sub btnCancelCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelCheck.Click
        Dim rows As DataRow() = CommonHelper.GetMultiSelectedDataRow(grdList)
        If rows Is Nothing OrElse rows.Length = 0 Then Return
        For Each dr As DataRow In rows
            ' Uncheck clears the checker column and, if configured, the check-date column to
            ' DBNull.
            dr(MyRow("EASY_CHECK").ToString) = DBNull.Value
            If MyRow("EASY_CHECK_DATE").ToString.Trim <> "" Then dr(MyRow("EASY_CHECK_DATE").ToString.Trim) = DBNull.Value
        Next
        ' Saves at once only when B_CHECK_SAVE = "1"; otherwise the change waits for the save
        ' button.
        If MyRow("B_CHECK_SAVE").ToString = "1" Then
            Dim s_check_msg As String = grdList.CheckRptData(MyRow("KEY_CODE").ToString)
            If s_check_msg <> "" Then
                ShowAlertMsg(s_check_msg)
                Return
            End If

            If UIProxy.UpdateDataSet(ds) Then
                LogHelper.SaveChargeLog(ds, Me.Parent.Text)
                ds.AcceptChanges()
                ShowNormalMsg("已取消，且保存成功")
            End If
        End If
    End Sub

    Private Sub CButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheck.Click
        Dim rows As DataRow() = CommonHelper.GetMultiSelectedDataRow(grdList)
        If rows Is Nothing OrElse rows.Length = 0 Then Return
        For Each dr As DataRow In rows
            dr(MyRow("EASY_CHECK").ToString) = UserInfo.userName
            ' Check date is the client's local time, unlike add and import, which take the app
            ' server's time.
            If MyRow("EASY_CHECK_DATE").ToString.Trim <> "" Then dr(MyRow("EASY_CHECK_DATE").ToString.Trim) = DateTime.Now
        Next
        If MyRow("B_CHECK_SAVE").ToString = "1" Then
            Dim s_check_msg As String = grdList.CheckRptData(MyRow("KEY_CODE").ToString)
            If s_check_msg <> "" Then
                ShowAlertMsg(s_check_msg)
                Return
            End If

            If UIProxy.UpdateDataSet(ds) Then
                LogHelper.SaveChargeLog(ds, Me.Parent.Text)
                ds.AcceptChanges()
                ' An empty CHECK_NAME falls back to the default "审核" wording, matching the default
                ' button text.
                If MyRow("CHECK_NAME").ToString().Trim = "" Then
                    ShowNormalMsg("已审核，且保存成功")
                Else
                    ShowNormalMsg("已" & MyRow("CHECK_NAME").ToString().Trim & "，且保存成功")
                End If

            End If
        End If
    End Sub
    Private Sub btnPayApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPayApply.Click
        Dim rows As DataRow() = CommonHelper.GetMultiSelectedDataRow(grdList)
        If rows Is Nothing OrElse rows.Length = 0 Then ShowErrorMsg("请选择需要付款的数据") : Return
    End Sub
End Class
