Imports TMS.GUI.LogixConnector
Imports TMS.GUI.Control
Imports TMS.Model
Imports DevExpress.XtraEditors

''' <summary>
''' Builds and runs the SQL behind grid screens, fills search and detail panels from configuration
''' tables, and prepares the editors those panels hold. Most members are shared and send every query
''' or save through UIProxy. getGridData expands user and privilege placeholders in a query, then
''' runs it with an extra condition string. InitComboBoxEdit walks a control tree and hands "TS_"
''' codes to InitTScomboBoxEdit or, for popup editors, to a new CommonHelper instance. That instance
''' keeps the popup's editor, grid, table and view in fields that its key, text and double-click
''' handlers share to filter rows and pick one. Other helpers import an Excel sheet, read grid
''' selections, look up configuration values and build brand restrictions.
''' </summary>
Public Class CommonHelper
    ''' <summary>
    ''' Expands the placeholders [user_privilege], [group_name], [user] and [data_privilege] in
    ''' grdSql, then runs the query through CommonBiz.GetDataBySql and renames the first result
    ''' table to tableName. Every value placed inside a quoted literal has its single quotes doubled
    ''' so it stays inside that literal. A placeholder absent from the text is skipped. One that
    ''' appears several times is replaced at every occurrence, because String.Replace replaces all
    ''' of them.
    ''' </summary>
    Public Shared Function getGridData(ByVal grdSql As String, ByVal slimit As String, ByVal tableName As String) As DataSet
        If grdSql.Contains("[user_privilege]") Then
            If UserInfo.isAdminDataUser Then
                ' For an admin data user, the placeholder becomes the quoted user name followed by
                ' "or 1=1", so a condition such as "owner = [user_privilege]" holds for every row.
                ' For anyone else it matches only the user's own name.
                grdSql = grdSql.Replace("[user_privilege]", "'" & Replace(UserInfo.userName, "'", "''") & "' or 1=1 ")
            Else
                grdSql = grdSql.Replace("[user_privilege]", "'" & Replace(UserInfo.userName, "'", "''") & "'")
            End If
        End If

        If grdSql.Contains("[group_name]") Then
            ' Reads the MY_NAME value from gm_config and puts it in as a quoted literal.
            Dim g As String = UIProxy.GetSingleValBySQL("select config_value from gm_config where config_type = 'MY_NAME'")
            grdSql = grdSql.Replace("[group_name]", "'" & Replace(g, "'", "''") & "'")
        End If

        ' [user] always becomes just the quoted user name, with no widening for admin users.
        If grdSql.Contains("[user]") Then
            grdSql = grdSql.Replace("[user]", "'" & Replace(UserInfo.userName, "'", "''") & "'")
        End If

        If grdSql.Contains("[data_privilege]") Then
            ' Takes the first S_STAFF row for the current user code. The user must have such a row
            ' whenever this placeholder is used, since Rows(0) throws on an empty table.
            Dim staffRow As DataRow = UIProxy.GetDataSet("S_STAFF", " and STAFF_CODE='" & Replace(UserInfo.userCode, "'", "''") & "'").Tables(0).Rows(0)
            ' TITLE sets the scope. "个人" (personal) or blank gives a one-name list holding the
            ' user. "部门" (department) gives a subquery of every staff name in the same department.
            ' "全部" (all) gives the user's name plus "or 1=1". Any other title leaves the
            ' placeholder as it is. Each replacement is parenthesised so it can follow IN, e.g.
            ' "created_by in [data_privilege]" becomes "created_by in ('u1')".
            If staffRow("TITLE").ToString = "个人" OrElse staffRow("TITLE").ToString = "" Then
                grdSql = grdSql.Replace("[data_privilege]", "('" & Replace(UserInfo.userName, "'", "''") & "')")
            ElseIf staffRow("TITLE").ToString = "部门" Then
                grdSql = grdSql.Replace("[data_privilege]", "(select staff_name from s_staff where department='" & Replace(staffRow("DEPARTMENT").ToString, "'", "''") & "')")
            ElseIf staffRow("TITLE").ToString = "全部" Then
                grdSql = grdSql.Replace("[data_privilege]", "('" & Replace(UserInfo.userName, "'", "''") & "') or 1=1")
            End If
        End If
        ' When the query marks the spot for extra conditions with {slimit}, slimit is spliced in
        ' there. Otherwise it is appended to the end, so slimit must be text that can follow the
        ' query's last clause, such as " AND ...".
        If grdSql.Contains("{slimit}") Then
            Dim dsResult As DataSet = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", grdSql.Replace("{slimit}", slimit))
            ' Renames the first table so callers can find it by tableName. The result is used
            ' directly, so a query that returns no DataSet throws here.
            dsResult.Tables(0).TableName = tableName
            Return dsResult
        Else
            Dim ds As DataSet = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", grdSql & slimit)
            ds.Tables(0).TableName = tableName
            Return ds
        End If

    End Function
    ''' <summary>
    ''' Runs raw SQL through the same CommonBiz.GetDataBySql call as getGridData, with no
    ''' placeholder expansion. A null result passes through as Nothing; otherwise the first table is
    ''' renamed to tableName.
    ''' </summary>
    Public Shared Function GetDataBySql(ByVal sql As String, ByVal tableName As String) As DataSet
        Dim rDs As DataSet = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", sql)
        If rDs IsNot Nothing Then
            rDs.Tables(0).TableName = tableName
            Return rDs
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Queues a message by inserting one unread S_MESSAGE row sent by the current user, and returns
    ''' UIProxy.UpdateDataSet's result.
    ''' </summary>
    Public Shared Function SendMsg(ByVal title As String, ByVal msg As String, ByVal sendTo As String) As Boolean
        ' The always-false " AND 1=0" returns no rows but brings back the table's schema, so
        ' NewRow has the columns filled in below.
        Dim msgDs As DataSet = UIProxy.GetDataSet("S_MESSAGE", " AND 1=0")
        Dim msgRow As DataRow = msgDs.Tables(0).NewRow
        ' The key comes from UIProxy.GetPKID. SEND_TIME uses the application server's clock rather
        ' than the local machine's, so send times from different clients line up.
        msgRow("MESSAGE_ID") = UIProxy.GetPKID
        msgRow("TITLE") = title
        msgRow("CONTENT") = msg
        msgRow("SEND_TIME") = UIProxy.GetAppServerDateTime
        msgRow("SEND_BY") = UserInfo.userName
        msgRow("SEND_TO") = sendTo
        ' 0 marks the message as not yet read.
        msgRow("B_READ") = 0
        msgDs.Tables(0).Rows.Add(msgRow)
        Return UIProxy.UpdateDataSet(msgDs)
    End Function

    ''' <summary>
    ''' Rebuilds a detail panel from the GRID_NEW_FIELD rows for tableName in SEQ order, so the
    ''' panel's layout order follows SEQ.
    ''' </summary>
    Public Shared Sub InitDetailPanel(ByVal tableName As String, ByVal pnl As FlowLayoutPanel)
        pnl.Controls.Clear()
        Dim ds As DataTable = UIProxy.GetDataSet("GRID_NEW_FIELD", " and FIELD_TABLE = '" & Replace(tableName, "'", "''") & "' order by SEQ").Tables(0)
        For Each row As DataRow In ds.Rows
            ' FIELD_TYPE is compared after upper-casing, so "DATE" and "date" both give the date
            ' editor. Any other value, blank included, gives a string editor.
            If row("FIELD_TYPE").ToString.ToUpper = "DATE" Then
                Dim new_date As New ucFormEditDate(row("FIELD_NAME").ToString, row("FIELD_TABLE").ToString, row("FIELD_CODE").ToString)
                pnl.Controls.Add(new_date)
                ' B_BREAK "1" makes this control the last one on its row of the flow layout, so
                ' the next control starts a new row.
                If row("B_BREAK").ToString = "1" Then
                    pnl.SetFlowBreak(new_date, True)
                End If
            Else
                Dim new_String As New ucFormEditString(row("FIELD_NAME").ToString, row("FIELD_TABLE").ToString, row("FIELD_CODE").ToString)
                pnl.Controls.Add(new_String)
                If row("B_BREAK").ToString = "1" Then
                    pnl.SetFlowBreak(new_String, True)
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Rebuilds a search panel from the GRID_SEARCH rows for searchBizCode in SEARCH_SEQ order.
    ''' Each row adds one control chosen by SEARCH_TYPE, and B_BREAK "1" ends the layout row after
    ''' that control.
    ''' </summary>
    Public Shared Sub InitSearchPanel(ByVal searchBizCode As String, ByVal pnl As FlowLayoutPanel)
        pnl.Controls.Clear()
        Dim ds As DataTable = UIProxy.GetDataSet("GRID_SEARCH", " AND SEARCH_BIZ_CODE='" & Replace(searchBizCode, "'", "''") & "' ORDER BY SEARCH_SEQ").Tables(0)
        For Each row As DataRow In ds.Rows
            ' SEARCH_TYPE values are matched exactly: "文本" (text), "日期" (date, also passed
            ' PRE_DATE), "批量查询" (batch query), "标准下拉框" (standard drop-down), "自定义下拉框" (custom
            ' drop-down) and "客户资料组件" (customer data component). The last one, and any unknown
            ' type, adds no control.
            If row("SEARCH_TYPE").ToString = "文本" Then
                Dim UCC As New ucSearchEditString(row("SEARCH_TITLE").ToString, row("SEARCH_TABLE").ToString, row("SEARCH_FIELD").ToString)
                pnl.Controls.Add(UCC)
                If row("B_BREAK").ToString = "1" Then
                    pnl.SetFlowBreak(UCC, True)
                End If
            ElseIf row("SEARCH_TYPE").ToString = "日期" Then
                Dim UCC As New ucSearchEditDate(row("SEARCH_TITLE").ToString, row("SEARCH_TABLE").ToString, row("SEARCH_FIELD").ToString, row("PRE_DATE").ToString)
                pnl.Controls.Add(UCC)
                If row("B_BREAK").ToString = "1" Then
                    pnl.SetFlowBreak(UCC, True)
                End If
            ElseIf row("SEARCH_TYPE").ToString = "批量查询" Then
                Dim UCC As New ucSearchEditMuti(row("SEARCH_TITLE").ToString, row("SEARCH_TABLE").ToString, row("SEARCH_FIELD").ToString)
                pnl.Controls.Add(UCC)
                If row("B_BREAK").ToString = "1" Then
                    pnl.SetFlowBreak(UCC, True)
                End If
            ElseIf row("SEARCH_TYPE").ToString = "标准下拉框" Then
                ' TS_CUSTOMER and TS_SUPPLIER get the popup-grid control, and every other code
                ' gets the MRU control. InitComboBoxEdit then fills the editors nested in the new
                ' control before it joins the panel.
                If row("DROP_CODE").ToString = "TS_CUSTOMER" OrElse row("DROP_CODE").ToString = "TS_SUPPLIER" Then
                    Dim UCC As New ucSearchEditDropDownPopup(row("SEARCH_TITLE").ToString, row("SEARCH_TABLE").ToString, row("SEARCH_FIELD").ToString, row("DROP_CODE").ToString)
                    InitComboBoxEdit(UCC)
                    pnl.Controls.Add(UCC)
                    If row("B_BREAK").ToString = "1" Then
                        pnl.SetFlowBreak(UCC, True)
                    End If
                Else
                    Dim UCC As New ucSearchEditDropDownMRU(row("SEARCH_TITLE").ToString, row("SEARCH_TABLE").ToString, row("SEARCH_FIELD").ToString, row("DROP_CODE").ToString)
                    InitComboBoxEdit(UCC)
                    pnl.Controls.Add(UCC)
                    If row("B_BREAK").ToString = "1" Then
                        pnl.SetFlowBreak(UCC, True)
                    End If
                End If
            ElseIf row("SEARCH_TYPE").ToString = "自定义下拉框" Then
                ' A custom drop-down takes its options from GRID_SEARCH_DROP rows whose SEARCH_ID
                ' equals this row's INTER_ID, which is inserted unquoted as a number.
                Dim SDs As DataTable = UIProxy.GetDataSet("GRID_SEARCH_DROP", " and SEARCH_ID = " & row("INTER_ID").ToString).Tables(0)
                Dim UCC As New ucSearchEditDropDownSQL(row("SEARCH_TITLE").ToString, SDs)
                pnl.Controls.Add(UCC)
                If row("B_BREAK").ToString = "1" Then
                    pnl.SetFlowBreak(UCC, True)
                End If
            ElseIf row("SEARCH_TYPE").ToString = "客户资料组件" Then
            End If
        Next
    End Sub

    ''' <summary>
    ''' Calls ResetSearch on each direct child that implements ISearch. Controls nested deeper are
    ''' not visited.
    ''' </summary>
    Public Shared Sub resetSearchPnl(ByVal pnl As FlowLayoutPanel)
        For Each ctl As Control In pnl.Controls
            If TypeOf ctl Is ISearch Then
                DirectCast(ctl, ISearch).ResetSearch()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Concatenates the sLimit text of each recognised search control, in panel order. Only the
    ''' first matching TypeOf branch runs, so a control adds its text once even if it matches
    ''' several types. Unrecognised controls add nothing, and an empty panel gives "".
    ''' </summary>
    Public Shared Function getSearchPnlSlimit(ByVal pnl As FlowLayoutPanel) As String
        Dim slimi As String = ""
        For Each ctl As Control In pnl.Controls
            If TypeOf ctl Is ucSearchEditString Then
                slimi = slimi & DirectCast(ctl, ucSearchEditString).sLimit
            ElseIf TypeOf ctl Is ucSearchEditDate Then
                slimi = slimi & DirectCast(ctl, ucSearchEditDate).sLimit
            ElseIf TypeOf ctl Is ucSearchEditDropDown Then
                slimi = slimi & DirectCast(ctl, ucSearchEditDropDown).sLimit
            ElseIf TypeOf ctl Is ucSearchEditDropDownSQL Then
                slimi = slimi & DirectCast(ctl, ucSearchEditDropDownSQL).sLimit
            ElseIf TypeOf ctl Is ucSearchEditMuti Then
                slimi = slimi & DirectCast(ctl, ucSearchEditMuti).sLimit
            ElseIf TypeOf ctl Is ucSearchEditDropDownMRU Then
                slimi = slimi & DirectCast(ctl, ucSearchEditDropDownMRU).sLimit
            ElseIf TypeOf ctl Is ucSearchEditDropDownPopup Then
                slimi = slimi & DirectCast(ctl, ucSearchEditDropDownPopup).sLimit
            End If
        Next
        Return slimi
    End Function

    ''' <summary>
    ''' Opens the menu just below the button: X is the button's left edge and Y its height, both
    ''' relative to the button.
    ''' </summary>
    Public Shared Sub MenuButtonClick(ByVal btn As DropDownButton, ByVal Pm As ContextMenu)
        Dim p As Point = New Point
        p.X = 0
        p.Y = btn.Size.Height
        Pm.Show(btn, p)
    End Sub

    ''Excel
    Public Shared Function GetExcelDataTable(Optional ByVal sLimit As String = "1=1") As DataTable

        ' Lets the user pick an .xlsx or .xls file and a sheet, then reads that sheet into a
        ' DataTable named after it. Row 0 supplies the column names, row 1 decides the column
        ' types, and rows from 1 on become data rows. Cancelling either dialog returns Nothing. An
        ' error while building columns or reading cells shows its message and also returns
        ' Nothing.
        Dim openExcelDialog As New OpenFileDialog
        ' The .xlsx filter is listed first, so the dialog opens with it selected.
        openExcelDialog.Filter = "Excel2007 Files (*.xlsx)|*.xlsx|Excel2003 Files (*.xls)|*.xls"
        If openExcelDialog.ShowDialog <> DialogResult.OK Then
            Return Nothing
        End If
        Dim FilePath As String = openExcelDialog.FileName
        If FilePath.Trim = "" Then
            Return Nothing
        End If

        ' Opens the workbook with Aspose.Cells. A file that cannot be opened throws here, outside
        ' both Try blocks.
        Dim wd As New Aspose.Cells.Workbook(FilePath)

        ' Collects the sheet names in a one-column table that frmExcelTable can offer as choices.
        Dim sheetTable As New DataTable
        sheetTable.Columns.Add("TABLE_NAME")
        For Each sheet As Aspose.Cells.Worksheet In wd.Worksheets
            Dim newRow As DataRow = sheetTable.NewRow
            newRow("TABLE_NAME") = sheet.Name
            sheetTable.Rows.Add(newRow)
        Next

        ''表名选择
        Dim sheetName As String
        ' A workbook with a single sheet is read without asking. With more sheets, the user picks
        ' one in frmExcelTable and tbName supplies its name.
        If sheetTable.Rows.Count = 1 Then
            sheetName = sheetTable.Rows(0)(0).ToString
        Else
            Using shelectForm As New frmExcelTable
                shelectForm.ExcelTable = sheetTable
                If shelectForm.ShowDialog = DialogResult.OK Then
                    sheetName = shelectForm.tbName
                Else
                    Return Nothing
                End If
            End Using
        End If

        ''数据获取
        Dim BaseDt As New DataTable(sheetName)
        ' The sheet is looked up by the same name that was listed in sheetTable.
        Dim wt As Aspose.Cells.Worksheet = wd.Worksheets(sheetName)
        Try
            For i As Integer = 0 To wt.Cells.MaxColumn
                ' Each column's type comes from its cell in row 1, the first data row. A DateTime
                ' cell gives a DateTime column. A numeric cell also gives one when its header
                ' contains "日期" (date) or "时间" (time), since such a value can be stored as a
                ' number; e.g. a numeric cell under "到货日期" gives a DateTime column. Everything
                ' else becomes a String column. Two identical headers make Columns.Add throw,
                ' which ends in the message box and Nothing.
                Select Case wt.Cells.Rows(1)(i).Type
                    Case Aspose.Cells.CellValueType.IsDateTime
                        BaseDt.Columns.Add(wt.Cells.Rows(0)(i).StringValue, GetType(DateTime))
                    Case Aspose.Cells.CellValueType.IsNumeric
                        If wt.Cells.Rows(0)(i).StringValue.Contains("日期") OrElse wt.Cells.Rows(0)(i).StringValue.Contains("时间") Then
                            BaseDt.Columns.Add(wt.Cells.Rows(0)(i).StringValue, GetType(DateTime))
                        Else
                            BaseDt.Columns.Add(wt.Cells.Rows(0)(i).StringValue)
                        End If
                    Case Else
                        BaseDt.Columns.Add(wt.Cells.Rows(0)(i).StringValue)
                End Select
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return Nothing
        End Try

        Try
            ' Data rows run from sheet row 1 to MaxDataRow, which keeps the header row out. Empty
            ' cells become DBNull. String columns get the cell value as trimmed text, and DateTime
            ' columns get the cell's DateTimeValue, so a numeric date is stored as a date. A cell
            ' that does not fit its column's type ends the import with the message and Nothing.
            For r As Integer = 1 To wt.Cells.MaxDataRow
                Dim newRow As DataRow = BaseDt.NewRow
                For c As Integer = 0 To wt.Cells.MaxColumn
                    If wt.Cells.Rows(r)(c).Value Is Nothing Then
                        newRow(c) = DBNull.Value
                    Else
                        If BaseDt.Columns(c).DataType Is GetType(String) Then
                            newRow(c) = wt.Cells.Rows(r)(c).Value.ToString.Trim
                        ElseIf BaseDt.Columns(c).DataType Is GetType(DateTime) Then
                            newRow(c) = wt.Cells.Rows(r)(c).DateTimeValue
                        Else
                            newRow(c) = wt.Cells.Rows(r)(c).Value
                        End If
                    End If
                Next
                BaseDt.Rows.Add(newRow)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return Nothing
        End Try

        Return BaseDt
    End Function

    ''' <summary>
    ''' Returns the DataRow behind the focused row of the grid's default view. It returns Nothing
    ''' when the view has no rows or when any exception occurs.
    ''' </summary>
    Public Shared Function GetSelectDataRow(ByVal grd As DevExpress.XtraGrid.GridControl) As DataRow
        Try

            Dim grv As DevExpress.XtraGrid.Views.Base.ColumnView = grd.DefaultView
            If grv.RowCount = 0 Then
                Return Nothing
            End If

            ' FocusedRowHandle is a view handle, not a table index, so it has to go through
            ' GetDataRow. Once the view is sorted or filtered, the two numbers differ.
            Dim SelectRowIndex As Integer = grv.FocusedRowHandle
            Dim SelectRow As DataRow = grv.GetDataRow(SelectRowIndex)
            Return SelectRow

        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>Saves a DataSet and accepts its changes once saved, so a later save does not send them
    ''' again; a failed save leaves them pending.</summary>
    Public Shared Function SaveAndAccept(ByVal ds As DataSet) As Boolean
        If Not UIProxy.UpdateDataSet(ds) Then Return False
        ds.AcceptChanges()
        Return True
    End Function

    ''' <summary>
    ''' Returns the DataRows behind the selected rows of the grid's MainView, in GetSelectedRows
    ''' order. It returns Nothing when the view has no rows, when nothing is selected, or when an
    ''' exception occurs, including a MainView that is not a GridView.
    ''' </summary>
    Public Shared Function GetMultiSelectedDataRow(ByVal grd As DevExpress.XtraGrid.GridControl) As DataRow()
        Try
            Dim grv As DevExpress.XtraGrid.Views.Grid.GridView = grd.MainView
            If grv.RowCount = 0 Then
                Return Nothing
            End If
            ' Each selected handle is turned into its DataRow, in an array sized exactly to the
            ' selection; three selected handles give a three-element array.
            Dim intAyry As Integer() = grv.GetSelectedRows
            If intAyry.Length <> 0 Then
                Dim dataRowAyry(intAyry.Length - 1) As DataRow
                For i As Integer = 0 To intAyry.Length - 1
                    Dim dataRow As DataRow = grv.GetDataRow(intAyry(i))
                    dataRowAyry(i) = dataRow
                Next
                Return dataRowAyry
            Else
                Return Nothing
            End If

        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Gives the same result as the GridControl overload, but reads the given GridView instead of
    ''' the grid's MainView.
    ''' </summary>
    Public Shared Function GetMultiSelectedDataRow(ByVal grdView As DevExpress.XtraGrid.Views.Grid.GridView) As DataRow()
        Try
            Dim grv As DevExpress.XtraGrid.Views.Grid.GridView = grdView
            If grv.RowCount = 0 Then
                Return Nothing
            End If
            Dim intAyry As Integer() = grv.GetSelectedRows
            If intAyry.Length <> 0 Then
                Dim dataRowAyry(intAyry.Length - 1) As DataRow
                For i As Integer = 0 To intAyry.Length - 1
                    Dim dataRow As DataRow = grv.GetDataRow(intAyry(i))
                    dataRowAyry(i) = dataRow
                Next
                Return dataRowAyry
            Else
                Return Nothing
            End If

        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Sets ReadOnly on every DevExpress editor below control, recursing into each child, editors
    ''' included. The control passed in is not changed itself. An editor that throws on the change
    ''' is skipped together with its own children, and the walk continues.
    ''' </summary>
    Public Shared Sub SetIsReadOnly(ByVal control As Control, ByVal isReadOnly As Boolean)
        For Each ctr As Control In control.Controls
            If TypeOf ctr Is BaseEdit Then
                Try
                    DirectCast(ctr, BaseEdit).Properties.ReadOnly = isReadOnly
                Catch ex As Exception
                    Continue For
                End Try
            End If
            SetIsReadOnly(ctr, isReadOnly)
        Next
    End Sub

    ''' <summary>
    ''' Fills drop-down editors anywhere below control according to their TypeCode. An empty
    ''' TypeCode leaves the editor untouched. Codes starting with "TS_" go to InitTScomboBoxEdit, or
    ''' to a popup grid for popup editors. Other codes load CODE_VALUE items from S_SYS_CODE rows of
    ''' that TYPE_CODE in SEQ_NO order. These are added to the editor's existing items, so running
    ''' this twice lists them twice.
    ''' </summary>
    Public Shared Sub InitComboBoxEdit(ByVal control As Control)
        For Each ctr As Control In control.Controls
            Dim d0 As String
            If TypeOf ctr Is CComboBoxEdit Then
                d0 = DirectCast(ctr, CComboBoxEdit).TypeCode
                If d0 = "" Then
                    Continue For
                End If
                If d0.StartsWith("TS_") Then
                    InitTScomboBoxEdit(DirectCast(ctr, DevExpress.XtraEditors.ComboBoxEdit), d0)
                Else
                    Dim rds As DataSet = UIProxy.ExecuteQuery("CommonBiz", "GetData", "S_SYS_CODE", " AND TYPE_CODE='" & Replace(DirectCast(ctr, CComboBoxEdit).TypeCode, "'", "''") & "' ORDER BY SEQ_NO")
                    For Each rRow As DataRow In rds.Tables(0).Rows
                        DirectCast(ctr, CComboBoxEdit).Properties.Items.Add(rRow("CODE_VALUE").ToString)
                    Next
                End If

            ElseIf TypeOf ctr Is CMRUEdit Then
                d0 = DirectCast(ctr, CMRUEdit).TypeCode
                If d0 = "" Then
                    Continue For
                End If
                If d0.StartsWith("TS_") Then
                    InitTScomboBoxEdit(DirectCast(ctr, DevExpress.XtraEditors.ComboBoxEdit), d0)
                Else
                    Dim rds As DataSet = UIProxy.ExecuteQuery("CommonBiz", "GetData", "S_SYS_CODE", " AND TYPE_CODE='" & Replace(DirectCast(ctr, CMRUEdit).TypeCode, "'", "''") & "' ORDER BY SEQ_NO")
                    For Each rRow As DataRow In rds.Tables(0).Rows
                        DirectCast(ctr, CMRUEdit).Properties.Items.Add(rRow("CODE_VALUE").ToString)
                    Next
                End If
            ElseIf TypeOf ctr Is CPopupEdit Then
                Dim cc As String = DirectCast(ctr, CPopupEdit).TypeCode
                If cc = "" Then
                    Continue For
                End If
                If cc.StartsWith("TS_") Then
                    ' Each popup editor gets its own CommonHelper instance, because InitPopupEdit
                    ' keeps the editor, grid, table and view in instance fields that its handlers
                    ' read. The handlers registered on the editor keep that instance alive.
                    Dim c As New CommonHelper
                    c.InitPopupEdit(DirectCast(ctr, CPopupEdit), cc)
                    Continue For
                End If
                ' A popup editor without a "TS_" code is searched for nested editors like any
                ' other container. Combo and MRU editors are never searched inside.
                InitComboBoxEdit(ctr)
            Else
                InitComboBoxEdit(ctr)
            End If
        Next
    End Sub

    Public Function PayBank(ByVal bankID As String) As String
        Return Nothing
    End Function
    ''' <summary>
    ''' The popup editor this instance serves. InitPopupEdit sets it, and the double-click handler
    ''' writes the chosen row into it.
    ''' </summary>
    Dim c As CPopupEdit
    ''' <summary>
    ''' The grid inside the popup. GetSelectDataRow reads its focused row on double-click and on
    ''' Enter.
    ''' </summary>
    Dim grdCustomer As TMS.GUI.Control.CGridControl
    ''' <summary>
    ''' The main view of that grid. Up and Down in the editor move its focused row.
    ''' </summary>
    Dim grvCustomer1 As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' The table loaded for the popup. The editor also receives it as dtData.
    ''' </summary>
    Dim dtCustomer As DataTable
    ''' <summary>
    ''' The default view of dtCustomer, bound to the grid. The text handler sets its RowFilter, so
    ''' both the grid and the Enter check on Count see only matching rows.
    ''' </summary>
    Dim dvCus As DataView
    ''' <summary>
    ''' Attaches a popup grid to cp for a customer, supplier, driver or place code. Each branch
    ''' creates the grid and its view, adds fixed columns, loads the rows, binds them through a
    ''' DataView, sizes the popup and wires three handlers. Any other typeCode leaves an empty popup
    ''' with no handlers. Use one instance per editor, as InitComboBoxEdit does, because a second
    ''' call replaces every field the first editor's handlers rely on.
    ''' </summary>
    Public Sub InitPopupEdit(ByVal cp As CPopupEdit, ByVal typeCode As String)

        Dim pnl As New DevExpress.XtraEditors.PopupContainerControl
        c = cp
        c.Properties.PopupControl = pnl
        ' TS_CUSTOMER lists S_ACCOUNTS rows with CUSTOMER = 1, showing code, short name and full
        ' name.
        If typeCode = "TS_CUSTOMER" Then
            grdCustomer = New CGridControl
            grvCustomer1 = New DevExpress.XtraGrid.Views.Grid.GridView
            grdCustomer.MainView = grvCustomer1
            grdCustomer.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {grvCustomer1})

            grvCustomer1.OptionsBehavior.Editable = False
            pnl.Controls.Add(grdCustomer)
            grdCustomer.Dock = DockStyle.Fill
            DirectCast(grdCustomer.DefaultView, DevExpress.XtraGrid.Views.Grid.GridView).OptionsView.ShowGroupPanel = False

            grvCustomer1.Columns.Clear()
            Dim col4 As New DevExpress.XtraGrid.Columns.GridColumn()
            col4.FieldName = "ACCOUNTS_CODE"
            col4.Caption = "代码"
            col4.Width = 50
            col4.VisibleIndex = 1
            Dim col5 As New DevExpress.XtraGrid.Columns.GridColumn()
            col5.FieldName = "ACCOUNTS_SNAME"
            col5.Caption = "简称"
            col5.Width = 60
            col5.VisibleIndex = 2
            Dim col6 As New DevExpress.XtraGrid.Columns.GridColumn()
            col6.FieldName = "ACCOUNTS_CNAME"
            col6.Caption = "全称"
            col6.Width = 80
            col6.VisibleIndex = 3
            grvCustomer1.Columns.Add(col4)
            grvCustomer1.Columns.Add(col5)
            grvCustomer1.Columns.Add(col6)
            dtCustomer = UIProxy.GetDataSet("S_ACCOUNTS", " AND CUSTOMER = 1").Tables(0)
            dvCus = dtCustomer.DefaultView
            grdCustomer.DataSource = dvCus
            c.dtData = dtCustomer
            pnl.Size = New System.Drawing.Size(400, 220)

            ' Typing filters the rows, keys move through them and pick one, and a double-click
            ' picks one. All three handlers share this instance's fields.
            AddHandler c.KeyDown, AddressOf popCustomerKeyDown
            AddHandler c.EditValueChanged, AddressOf popCustomerEditValueChanged
            AddHandler grdCustomer.DoubleClick, AddressOf grdCustomerDoubleClick
        ElseIf typeCode = "TS_SUPPLIER" Then
            grdCustomer = New CGridControl
            grvCustomer1 = New DevExpress.XtraGrid.Views.Grid.GridView
            grdCustomer.MainView = grvCustomer1
            grdCustomer.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {grvCustomer1})

            grvCustomer1.OptionsBehavior.Editable = False
            pnl.Controls.Add(grdCustomer)
            grdCustomer.Dock = DockStyle.Fill
            DirectCast(grdCustomer.DefaultView, DevExpress.XtraGrid.Views.Grid.GridView).OptionsView.ShowGroupPanel = False

            grvCustomer1.Columns.Clear()
            Dim col4 As New DevExpress.XtraGrid.Columns.GridColumn()
            col4.FieldName = "ACCOUNTS_CODE"
            col4.Caption = "代码"
            col4.Width = 50
            col4.VisibleIndex = 1
            Dim col5 As New DevExpress.XtraGrid.Columns.GridColumn()
            col5.FieldName = "ACCOUNTS_SNAME"
            col5.Caption = "简称"
            col5.Width = 60
            col5.VisibleIndex = 2
            Dim col6 As New DevExpress.XtraGrid.Columns.GridColumn()
            col6.FieldName = "ACCOUNTS_CNAME"
            col6.Caption = "全称"
            col6.Width = 80
            col6.VisibleIndex = 3
            grvCustomer1.Columns.Add(col4)
            grvCustomer1.Columns.Add(col5)
            grvCustomer1.Columns.Add(col6)
            dtCustomer = UIProxy.GetDataSet("S_ACCOUNTS", " AND VEHICLE = 1").Tables(0)
            dvCus = dtCustomer.DefaultView
            grdCustomer.DataSource = dvCus
            c.dtData = dtCustomer
            pnl.Size = New System.Drawing.Size(400, 250)

            AddHandler c.KeyDown, AddressOf popCustomerKeyDown
            AddHandler c.EditValueChanged, AddressOf popCustomerEditValueChanged
            AddHandler grdCustomer.DoubleClick, AddressOf grdCustomerDoubleClick
        ElseIf typeCode = "TS_DRIVER" Then
            grdCustomer = New CGridControl
            grvCustomer1 = New DevExpress.XtraGrid.Views.Grid.GridView
            grdCustomer.MainView = grvCustomer1
            grdCustomer.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {grvCustomer1})
            grvCustomer1.OptionsBehavior.Editable = False
            pnl.Controls.Add(grdCustomer)
            grdCustomer.Dock = DockStyle.Fill
            DirectCast(grdCustomer.DefaultView, DevExpress.XtraGrid.Views.Grid.GridView).OptionsView.ShowGroupPanel = False

            grvCustomer1.Columns.Clear()
            Dim col4 As New DevExpress.XtraGrid.Columns.GridColumn()
            col4.FieldName = "INTER_NO"
            col4.Caption = "车号"
            col4.Width = 60
            col4.VisibleIndex = 1
            Dim col5 As New DevExpress.XtraGrid.Columns.GridColumn()
            col5.FieldName = "DRIVER_NAME"
            col5.Caption = "司机"
            col5.Width = 80
            col5.VisibleIndex = 2
            Dim col6 As New DevExpress.XtraGrid.Columns.GridColumn()
            col6.FieldName = "TRUCK_NO"
            col6.Caption = "车牌号"
            col6.Width = 80
            col6.VisibleIndex = 3
            Dim col7 As New DevExpress.XtraGrid.Columns.GridColumn()
            col7.FieldName = "SUPPLIER_NAME"
            col7.Caption = "承运单位"
            col7.Width = 80
            col7.VisibleIndex = 4

            grvCustomer1.Columns.Add(col4)
            grvCustomer1.Columns.Add(col5)
            grvCustomer1.Columns.Add(col6)
            grvCustomer1.Columns.Add(col7)
            dtCustomer = UIProxy.GetDataSet("IFM_TRUCK_DRIVER", " and 1=1 order by INTER_NO,DRIVER_NAME").Tables(0)
            dvCus = dtCustomer.DefaultView
            grdCustomer.DataSource = dvCus
            c.dtData = dtCustomer
            pnl.Size = New System.Drawing.Size(500, 300)

            AddHandler c.KeyDown, AddressOf popCustomerKeyDown
            AddHandler c.EditValueChanged, AddressOf popCustomerEditValueChanged
            AddHandler grdCustomer.DoubleClick, AddressOf grdCustomerDoubleClick
        ElseIf typeCode = "TS_DEL" Then
            grdCustomer = New CGridControl
            grvCustomer1 = New DevExpress.XtraGrid.Views.Grid.GridView
            grdCustomer.MainView = grvCustomer1
            grdCustomer.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {grvCustomer1})
            grvCustomer1.OptionsBehavior.Editable = False
            pnl.Controls.Add(grdCustomer)
            grdCustomer.Dock = DockStyle.Fill
            DirectCast(grdCustomer.DefaultView, DevExpress.XtraGrid.Views.Grid.GridView).OptionsView.ShowGroupPanel = False

            grvCustomer1.Columns.Clear()
            Dim col4 As New DevExpress.XtraGrid.Columns.GridColumn()
            col4.FieldName = "DEL"
            col4.Caption = "地点"
            col4.Width = 200
            col4.VisibleIndex = 1
            Dim col5 As New DevExpress.XtraGrid.Columns.GridColumn()
            col5.FieldName = "CITY"
            col5.Caption = "城市"
            col5.Width = 60
            col5.VisibleIndex = 2
            Dim col6 As New DevExpress.XtraGrid.Columns.GridColumn()
            col6.FieldName = "SHEN"
            col6.Caption = "省份"
            col6.Width = 60
            col6.VisibleIndex = 3

            grvCustomer1.Columns.Add(col4)
            grvCustomer1.Columns.Add(col5)
            grvCustomer1.Columns.Add(col6)

            dtCustomer = UIProxy.GetDataSet("S_OIL_CITY", " AND 1=1 ").Tables(0)
            dvCus = dtCustomer.DefaultView
            grdCustomer.DataSource = dvCus
            c.dtData = dtCustomer
            pnl.Size = New System.Drawing.Size(500, 220)

            AddHandler c.KeyDown, AddressOf popCustomerKeyDown
            AddHandler c.EditValueChanged, AddressOf popCustomerEditValueChanged
            AddHandler grdCustomer.DoubleClick, AddressOf grdCustomerDoubleClick
        End If
    End Sub

    ''' <summary>
    ''' Copies the focused grid row into the editor. The displayed column depends on which column
    ''' the table has, checked in the order DEL, ACCOUNTS_SNAME, DRIVER_NAME, so place rows show
    ''' DEL, account rows the short name and driver rows the driver name. It then closes the popup,
    ''' focuses the editor and moves focus to the next control in tab order.
    ''' </summary>
    Private Sub grdCustomerDoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim curRow As DataRow = GetSelectDataRow(grdCustomer)
        If curRow Is Nothing Then
            Exit Sub
        End If
        If curRow.Table.Columns.Contains("DEL") Then
            c.selectedRow = curRow
            c.Text = curRow("DEL").ToString
            c.ClosePopup()
            c.Focus()
            c.SelectNextControl(c, True, True, True, True)
        ElseIf curRow.Table.Columns.Contains("ACCOUNTS_SNAME") Then
            c.selectedRow = curRow
            c.Text = curRow("ACCOUNTS_SNAME").ToString
            c.ClosePopup()
            c.Focus()
            c.SelectNextControl(c, True, True, True, True)
        ElseIf curRow.Table.Columns.Contains("DRIVER_NAME") Then
            c.selectedRow = curRow
            c.Text = curRow("DRIVER_NAME").ToString
            c.ClosePopup()
            c.Focus()
            c.SelectNextControl(c, True, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Filters the popup's rows as the user types. Blank text shows every row. Otherwise the text,
    ''' escaped by EscapeLikeValue, must appear anywhere in one of three columns chosen by TypeCode;
    ''' typing "5%" becomes "5[%]" and matches a literal percent sign. A filter that still fails to
    ''' parse is reset to no filter instead of throwing. A TypeCode with no branch keeps the
    ''' previous filter.
    ''' </summary>
    Private Sub popCustomerEditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim pop As CPopupEdit = sender
        If pop.Text.Trim = "" Then
            dvCus.RowFilter = ""
        Else
            Try
                Dim txt As String = EscapeLikeValue(pop.Text)
                If pop.TypeCode = "TS_CUSTOMER" OrElse pop.TypeCode = "TS_SUPPLIER" Then
                    dvCus.RowFilter = "ACCOUNTS_CODE LIKE '%" & txt & "%' or accounts_cname  LIKE '%" & txt & "%'  or accounts_sname  LIKE '%" & txt & "%' "
                ElseIf pop.TypeCode = "TS_DEL" Then
                    dvCus.RowFilter = "DEL LIKE '%" & txt & "%' or CITY  LIKE '%" & txt & "%'  or SHEN  LIKE '%" & txt & "%' "
                ElseIf pop.TypeCode = "TS_DRIVER" Then
                    dvCus.RowFilter = "INTER_NO LIKE '%" & txt & "%' or DRIVER_NAME  LIKE '%" & txt & "%'  or TRUCK_NO  LIKE '%" & txt & "%' "
                End If
            Catch ex As Exception
                dvCus.RowFilter = ""
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Makes text fit inside a quoted LIKE pattern of a DataView RowFilter. The characters [, ], %
    ''' and * are each wrapped in brackets so they match themselves, and single quotes are doubled
    ''' so the literal stays closed. E.g. "a*b'c" becomes "a[*]b''c".
    ''' </summary>
    Private Shared Function EscapeLikeValue(ByVal value As String) As String
        Dim sb As New System.Text.StringBuilder(value.Length)
        For Each ch As Char In value
            Select Case ch
                Case "["c, "]"c, "%"c, "*"c
                    sb.Append("[").Append(ch).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(ch)
            End Select
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Handles keys while the editor has focus. KeyDown runs before the key changes the text, so an
    ''' empty Text on Backspace means the editor was already empty. That case and Escape both close
    ''' the popup. Any other key with text present opens a closed popup, except Enter, which must
    ''' not reopen it while a row is being chosen.
    ''' </summary>
    Private Sub popCustomerKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Dim pop As CPopupEdit = sender

        If e.KeyCode = Keys.Back AndAlso pop.Text = "" Then
            pop.ClosePopup()
            Exit Sub
        End If

        If e.KeyCode = Keys.Escape Then
            pop.ClosePopup()
            Exit Sub
        End If

        If pop.Text <> "" Then
            If Not pop.IsPopupOpen Then
                If e.KeyCode <> Keys.Enter Then
                    pop.ShowPopup()
                    pop.Focus()
                End If
            End If
        End If
        ' Down and Up move the grid's focused row, so a row can be picked without the mouse.
        If e.KeyCode = Keys.Down Then
            grvCustomer1.MoveNext()
        ElseIf e.KeyCode = Keys.Up Then
            grvCustomer1.MovePrev()
        ElseIf e.KeyCode = Keys.Enter Then

            ' With no rows left after filtering, Enter keeps the typed text, closes the popup and
            ' moves on. Otherwise the focused row becomes the choice, and its display column is
            ' chosen by TypeCode, matching what the double-click handler shows.
            If dvCus.Count = 0 Then
                pop.ClosePopup()
                pop.Focus()
                pop.SelectNextControl(pop, True, True, True, True)
                Exit Sub
            End If

            Dim curRow As DataRow = GetSelectDataRow(grdCustomer)
            If curRow Is Nothing Then
                Exit Sub
            End If

            pop.selectedRow = curRow
            If pop.TypeCode = "TS_CUSTOMER" Then
                pop.Text = curRow("ACCOUNTS_SNAME").ToString
            ElseIf pop.TypeCode = "TS_DEL" Then
                pop.Text = curRow("DEL").ToString
            ElseIf pop.TypeCode = "TS_SUPPLIER" Then
                pop.Text = curRow("ACCOUNTS_SNAME").ToString
            ElseIf pop.TypeCode = "TS_DRIVER" Then
                pop.Text = curRow("DRIVER_NAME").ToString
            End If
            pop.ClosePopup()
            pop.Focus()
            pop.SelectNextControl(pop, True, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Fills a DevExpress combo box's items for a "TS_" code, compared after upper-casing.
    ''' Database-backed codes clear the list and add one item per row. TS_EXPENSE and TS_YEAR use
    ''' fixed lists, and TS_APPROVE reads its config table. Unknown codes leave the box unchanged.
    ''' </summary>
    Public Shared Sub InitTScomboBoxEdit(ByVal cc As DevExpress.XtraEditors.ComboBoxEdit, ByVal MytypeCode As String)
        Select Case MytypeCode.ToUpper
            Case "TS_USER"
                Dim ds As DataSet = UIProxy.GetDataSet("S_STAFF", " AND B_USER = 1 ORDER BY STAFF_NAME"), row As DataRow
                cc.Properties.Items.Clear()
                For Each row In ds.Tables(0).Rows
                    cc.Properties.Items.Add(row("STAFF_NAME").ToString)
                Next
                ' Selecting index 0 and then clearing Text leaves the box showing nothing once the
                ' list is loaded. Only the first five codes do this; the later ones leave
                ' selection and text as they were.
                cc.SelectedIndex = 0
                cc.Text = ""
                Exit Sub
            Case "TS_SALES"
                Dim ds As DataSet = UIProxy.GetDataSet("S_STAFF", "AND B_YUN=1 ORDER BY STAFF_NAME"), row As DataRow
                cc.Properties.Items.Clear()
                For Each row In ds.Tables(0).Rows
                    cc.Properties.Items.Add(row("STAFF_NAME").ToString)
                Next
                cc.SelectedIndex = 0
                cc.Text = ""
                Exit Sub
            Case "TS_CUSTOMER"
                Dim ds As DataSet = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", "SELECT ACCOUNTS_SNAME FROM S_ACCOUNTS where customer=1"), row As DataRow
                cc.Properties.Items.Clear()
                For Each row In ds.Tables(0).Rows
                    cc.Properties.Items.Add(row("ACCOUNTS_SNAME").ToString)
                Next
                cc.SelectedIndex = 0
                cc.Text = ""
                Exit Sub
            Case "TS_BRAND"
                ' Collects brands from both tables. UNION removes duplicates, nulls are filtered
                ' out, and the result is sorted ascending.
                Dim ds As DataSet = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", "select brand from  (select distinct brand from s_accounts_brand union  select distinct brand from ifm_pre_list ) where brand is not null order by brand asc"), row As DataRow
                cc.Properties.Items.Clear()
                For Each row In ds.Tables(0).Rows
                    cc.Properties.Items.Add(row("BRAND").ToString)
                Next
                cc.SelectedIndex = 0
                cc.Text = ""
                Exit Sub
            Case "TS_DEL"
                Dim ds As DataSet = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", "select del from s_oil_city order by del "), row As DataRow
                cc.Properties.Items.Clear()
                For Each row In ds.Tables(0).Rows
                    cc.Properties.Items.Add(row("DEL").ToString)
                Next
                cc.SelectedIndex = 0
                cc.Text = ""
                Exit Sub
            Case "TS_SUPPLIER"
                ' The MY_NAME value is aliased to ACCOUNTS_SNAME so both halves of the UNION ALL
                ' share the one column name the loop reads. UNION ALL keeps a duplicate if that
                ' name is also an account's short name.
                Dim ds As DataSet = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", "SELECT CONFIG_VALUE ACCOUNTS_SNAME  FROM GM_CONFIG WHERE CONFIG_TYPE = 'MY_NAME' UNION ALL SELECT ACCOUNTS_SNAME FROM S_ACCOUNTS WHERE VEHICLE =1 "), row As DataRow
                cc.Properties.Items.Clear()
                For Each row In ds.Tables(0).Rows
                    cc.Properties.Items.Add(row("ACCOUNTS_SNAME").ToString)
                Next
            Case "TS_SUPPLIER2"
                ' Same as TS_SUPPLIER, but with full names under ACCOUNTS_CNAME.
                Dim ds As DataSet = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", "SELECT CONFIG_VALUE ACCOUNTS_CNAME  FROM GM_CONFIG WHERE CONFIG_TYPE = 'MY_NAME' UNION ALL SELECT ACCOUNTS_CNAME FROM S_ACCOUNTS WHERE VEHICLE =1 "), row As DataRow
                cc.Properties.Items.Clear()
                For Each row In ds.Tables(0).Rows
                    cc.Properties.Items.Add(row("ACCOUNTS_CNAME").ToString)
                Next
            Case "TS_DRIVER"
                Dim ds As DataSet = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", "SELECT * FROM S_DRIVER WHERE 1=1 ORDER BY DRIVER_NAME ASC"), row As DataRow
                cc.Properties.Items.Clear()
                For Each row In ds.Tables(0).Rows
                    cc.Properties.Items.Add(row("DRIVER_NAME").ToString)
                Next
            Case "TS_TRUCK"
                Dim ds As DataSet = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", "SELECT TRUCK_NO FROM IFM_TRUCK_DRIVER WHERE 1=1 ORDER BY TRUCK_NO ASC"), row As DataRow
                cc.Properties.Items.Clear()
                For Each row In ds.Tables(0).Rows
                    cc.Properties.Items.Add(row("TRUCK_NO").ToString)
                Next
            Case "TS_EXPENSE"
                cc.Properties.Items.Clear()
                ' Fixed expense statuses in this order: not submitted, pending approval, approved,
                ' paid, returned.
                cc.Properties.Items.Add("未提交")
                cc.Properties.Items.Add("待审批")
                cc.Properties.Items.Add("已审批")
                cc.Properties.Items.Add("已支付")
                cc.Properties.Items.Add("已退回")

            Case "TS_APPROVE"
                cc.Properties.Items.Clear()
                ' Approval statuses come from s_approve_config in STATUS_CODE order and are shown
                ' by STATUS_NAME.
                Dim ds As DataTable = UIProxy.GetDataSet("s_approve_config", " AND 1=1 ORDER BY STATUS_CODE ").Tables(0), row As DataRow
                For Each row In ds.Rows
                    cc.Properties.Items.Add(row("STATUS_NAME").ToString)
                Next

            Case "TS_YEAR"
                cc.Properties.Items.Clear()
                ' Adds the current year and the three before it, newest first, as integers; in
                ' year Y the items are Y, Y-1, Y-2, Y-3.
                cc.Properties.Items.Add(Date.Now.Year)
                cc.Properties.Items.Add(Date.Now.Year - 1)
                cc.Properties.Items.Add(Date.Now.Year - 2)
                cc.Properties.Items.Add(Date.Now.Year - 3)

            Case Else

        End Select
    End Sub

    ''' <summary>
    ''' Returns the GM_CONFIG value whose CONFIG_TYPE matches the given setting. Each listed case
    ''' maps to the text of its own member name. Case Else falls back to con.ToString(), so a member
    ''' without a case still maps to its name.
    ''' </summary>
    Public Shared Function GetGmConfig(ByVal con As GmConfig) As String
        Dim ss As String = ""
        Select Case con
            Case GmConfig.DEL
                ss = "DEL"
            Case GmConfig.GAODE_KEY
                ss = "GAODE_KEY"
            Case GmConfig.MY_NAME
                ss = "MY_NAME"
            Case GmConfig.CREATE_GROUP_ID
                ss = "CREATE_GROUP_ID"
            Case GmConfig.GPS_ID
                ss = "GPS_ID"
            Case GmConfig.DRIVER_METERS
                ss = "DRIVER_METERS"
            Case GmConfig.DRIVER_METERS_POL
                ss = "DRIVER_METERS_POL"
            Case GmConfig.LOG
                ss = "LOG"
            Case GmConfig.TRUCK_NO
                ss = "TRUCK_NO"
            Case GmConfig.CUSTOMER_NAME
                ss = "CUSTOMER_NAME"
            Case GmConfig.KONG_MAX
                ss = "KONG_MAX"
            Case GmConfig.IMPORT_BRAND
                ss = "IMPORT_BRAND"
            Case GmConfig.METERS_DAO
                ss = "METERS_DAO"
            Case GmConfig.IS_SUPPLIER
                ss = "IS_SUPPLIER"
            Case GmConfig.DEL_DISTRICT
                ss = "DEL_DISTRICT"
            Case GmConfig.BAIDU_MAP
                ss = "BAIDU_MAP"
            Case GmConfig.BAIDU_API_URL
                ss = "BAIDU_API_URL"
            Case GmConfig.CCK
                ss = "CCK"
            Case GmConfig.FENBAN_HOUR
                ss = "FENBAN_HOUR"
            Case GmConfig.DMG_CHARGE_CAL
                ss = "DMG_CHARGE_CAL"
            Case GmConfig.VIN_REPEAT
                ss = "VIN_REPEAT"
            Case GmConfig.JS_HUI
                ss = "JS_HUI"
            Case GmConfig.IMP_CALC
                ss = "IMP_CALC"
            Case GmConfig.BAOXIAN_BLP
                ss = "BAOXIAN_BLP"
            Case GmConfig.HUI_TYPE
                ss = "HUI_TYPE"
            Case GmConfig.HUI_FINISH_DATE
                ss = "HUI_FINISH_DATE"
            Case GmConfig.BAIDU_AK
                ss = "BAIDU_AK"
            Case GmConfig.VIN_CHARGE
                ss = "VIN_CHARGE"
            Case GmConfig.CAR_WEIGHT
                ss = "CAR_WEIGHT"
            Case GmConfig.CHECK_BEFORE_IMP
                ss = "CHECK_BEFORE_IMP"
            Case GmConfig.USE_BANK
                ss = "USE_BANK"
            Case GmConfig.FEN_ORDER
                ss = "FEN_ORDER"
            Case GmConfig.SAN_REMARK
                ss = "SAN_REMARK"
            Case GmConfig.OWNER
                ss = "OWNER"
            Case GmConfig.CP_SF
                ss = "CP_SF"
            Case Else
                ss = con.ToString()
        End Select
        Dim val As String = UIProxy.GetSingleValBySQL("SELECT CONFIG_VALUE FROM GM_CONFIG WHERE CONFIG_TYPE ='" & ss & "'")
        Return val
    End Function

    ''****设置权限*****
    Public Shared Function GetDataRole(Optional ByVal tableName As String = "IFM_PRE_LIST") As String
        ' Builds a WHERE fragment that limits tableName.BRAND for the current user. Brands in
        ' S_STAFF_DATAROLE form an IN list of allowed brands, and brands in S_STAFF_DATAROLE2 form
        ' a NOT IN list of excluded ones. Each part is a single space when its table has no rows,
        ' so a user with no entries gets two spaces and no restriction.
        Dim sWhere As String = ""
        Dim sWhere1 As String = ""
        ' STAFF_ID is inserted unquoted in both lookups below, so it is used as a number, and the
        ' current user code must have a staff row.
        Dim strAccountID As String = UIProxy.GetSingleValBySQL("SELECT STAFF_ID FROM S_STAFF WHERE STAFF_CODE= '" & Replace(UserInfo.userCode, "'", "''") & "'")
        ''*****根据操作帐号求小车查询权限****
        ''得到查询数据权限
        Dim reDt1 As DataTable = UIProxy.GetDataSet("S_STAFF_DATAROLE", " AND STAFF_ID=" & strAccountID).Tables(0)
        If reDt1.Rows.Count = 0 Then
            sWhere = " "
        Else
            For Each reroD1 As DataRow In reDt1.Rows
                sWhere = sWhere & ",'" & Replace(reroD1("BRAND").ToString, "'", "''") & "'"
            Next
            ' Each brand was added as ",'X'", so the leading comma is removed once at the end.
            ' Brands A and B give "'A','B'", which becomes " AND IFM_PRE_LIST.BRAND IN ('A','B')"
            ' with the default tableName.
            sWhere = sWhere.Remove(0, 1)
            sWhere = " AND " & tableName & ".BRAND IN (" & sWhere & ")"
        End If
        Dim reDt As DataTable = UIProxy.GetDataSet("S_STAFF_DATAROLE2", " AND STAFF_ID=" & strAccountID).Tables(0)
        If reDt.Rows.Count = 0 Then
            sWhere1 = " "
        Else
            For Each reroD As DataRow In reDt.Rows
                sWhere1 = sWhere1 & ",'" & Replace(reroD("BRAND").ToString, "'", "''") & "'"
            Next
            sWhere1 = sWhere1.Remove(0, 1)
            sWhere1 = " AND " & tableName & ".BRAND NOT IN (" & sWhere1 & ")"
        End If
        Return sWhere & sWhere1
    End Function

    ''' <summary>A URL of the vendor's web API as the code names it, pointed at appSettings VendorApiBase (default http://127.0.0.1:8765/): scheme and host are replaced, path and query kept.</summary>
    Public Shared Function VendorUrl(ByVal url As String) As String
        ' The base address comes from the VendorApiBase app setting, or from the built-in default
        ' when that setting is missing or empty.
        Dim base As String = System.Configuration.ConfigurationManager.AppSettings("VendorApiBase")
        If String.IsNullOrEmpty(base) Then base = "http://127.0.0.1:8765/"
        ' Mono keeps a connection slot for each response the callers leave open (2 per host by default), so the third call would wait forever.
        System.Net.ServicePointManager.FindServicePoint(New Uri(base)).ConnectionLimit = Integer.MaxValue
        Dim rest As String = If(url.Contains("://"), url.Substring(url.IndexOf("://") + 3), url)
        Dim slash As Integer = rest.IndexOf("/"c)
        Return base.TrimEnd("/"c) & If(slash < 0, "/", rest.Substring(slash))
    End Function
End Class
