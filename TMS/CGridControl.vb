' The framework's settings-driven grid: a DevExpress GridControl whose columns, SQL, colours, formulas and
' footers come from GRID_BIZ_TYPE, GRID_CAR and GRID_COLOR (edited by ucGridSetting and frmGridSetting).
Imports System.ComponentModel
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports DevExpress.Utils
Imports DevExpress.Data
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports TMS.GUI.LogixConnector
Imports TMS.Model

Namespace TMS.GUI.Control

    Partial Public Class CGridControl
        Inherits DevExpress.XtraGrid.GridControl
        Implements ISupportInitialize

        Private _bizType As String = ""
        Private _ds As DataSet
        ''' <summary>
        ''' Left Nothing until LoadSettings runs, and reset to Nothing whenever BizType changes, so
        ''' gridDs, BizRow and CarRows reload it lazily through EnsureSettings.
        ''' </summary>
        Private _viewPending As Boolean
        ''' <summary>
        ''' Set when BizType arrives before a GridView can be built (during ISupportInitialize, or
        ''' before MainView is a GridView); EndInit and OnHandleCreated check it and call ApplyView,
        ''' which clears it.
        ''' </summary>
        Private _view As GridView
        ''' <summary>
        ''' The GridView whose events are currently hooked; HookView swaps handlers when MainView
        ''' changes, so one view never gets the handlers twice.
        ''' </summary>
        Private _table As DataTable
        Private _calculating As Boolean
        Private _defaultLayout As DataTable
        ''' <summary>
        ''' Backing field for ShowRowNumber; Rows_PostPaint also reads it, so turning it off stops
        ''' the numbers being drawn there.
        ''' </summary>
        Private _showRowNumber As Boolean
        Private _showOdd As Boolean
        Private _menu As ContextMenuStrip
        ''' <summary>
        ''' True between BeginInit and EndInit, so a BizType set by designer code waits for MainView
        ''' and its columns to exist.
        ''' </summary>
        Private _initializing As Boolean
        ''' <summary>
        ''' Parallel caches for View_RowStyle: _bandRows(h) is the data row seen at handle h when
        ''' the bands were last computed, and _bandOn(h) says whether that row gets the band colour.
        ''' </summary>
        Private _bandRows As New List(Of DataRow), _bandOn As New List(Of Boolean)

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            container.Add(Me)
        End Sub

        Private Sub BeginInitGrid() Implements ISupportInitialize.BeginInit
            ' Raised before the base call so any BizType assignment in the designer's init block
            ' only loads settings and marks the view pending.
            _initializing = True
            MyBase.BeginInit()
        End Sub

        ''' <summary>After the designer has set MainView and its columns, a BizType given there builds the view.</summary>
        Private Sub EndInitGrid() Implements ISupportInitialize.EndInit
            MyBase.EndInit()
            _initializing = False
            ' Build first, then ApplyViewOptions, so the row-number and odd-row options land on
            ' the view that was just built.
            If _viewPending Then ApplyView()
            ApplyViewOptions()
        End Sub

#Region "Designer properties"
        ''' <summary>Offers "导出Excel" on the grid's context menu.</summary>
        Public Property CanExport As Boolean = True
        ''' <summary>Offers "打印" on the grid's context menu.</summary>
        Public Property CanPrint As Boolean
        ''' <summary>F1 copies the focused cell's text to the clipboard.</summary>
        Public Property CanF1Copy As Boolean
        ''' <summary>An edited cell value goes into the data row at once, not when the editor closes.</summary>
        Public Property QuickUpdateView As Boolean
        ''' <summary>Rows with the same value in this column share a band colour; the band flips when it changes.</summary>
        Public Property RowStyleField As String = ""

        ''' <summary>The row indicator shows the row number.</summary>
        Public Property ShowRowNumber As Boolean
            Get
                Return _showRowNumber
            End Get
            Set(value As Boolean)
                _showRowNumber = value
                ' Takes effect at once on an existing GridView; before a view exists
                ' ApplyViewOptions returns and EndInit or OnHandleCreated apply it later.
                ApplyViewOptions()
            End Set
        End Property

        ''' <summary>Odd rows get the view's odd-row colour.</summary>
        Public Property ShowOdd As Boolean
            Get
                Return _showOdd
            End Get
            Set(value As Boolean)
                _showOdd = value
                ApplyViewOptions()
            End Set
        End Property
#End Region

#Region "Custom module (ZD) row rules"
        ''' <summary>"/"-separated user codes that may edit every row.</summary>
        Public Property ZD_ADMIN_USER As String = ""
        ''' <summary>Column whose value marks the row approved (then read-only).</summary>
        Public Property ZD_APPROVE_FIELD As String = ""
        ''' <summary>Column holding the creator's user name.</summary>
        Public Property ZD_CREATE_BY_CODE As String = ""
        ''' <summary>Column holding the lock stamp (then read-only).</summary>
        Public Property ZD_EASY_CHECK As String = ""
        ''' <summary>Turns the custom-module row rules on.</summary>
        Public Property b_ZD As Boolean
        ''' <summary>Only the creator or an admin may edit a row.</summary>
        Public Property ZD_B_OWN As Boolean

        ''' <summary>A row is read-only when locked or approved, or, with ZD_B_OWN, when another user created it and
        ''' this user is no admin.</summary>
        Public Function IsRowReadOnly(row As DataRow) As Boolean
            ' With the rules off, no row, or a deleted row (whose fields cannot be read), the row
            ' is editable; the checks below go from lock stamp to approval to ownership and stop
            ' at the first that applies.
            If Not b_ZD OrElse row Is Nothing OrElse row.RowState = DataRowState.Deleted Then Return False
            If Filled(row, ZD_EASY_CHECK) Then Return True
            ' Any non-blank approval value other than "0" counts as approved, e.g. "1" or "Y"; "0"
            ' or blank keeps the row editable.
            If Filled(row, ZD_APPROVE_FIELD) AndAlso row(ZD_APPROVE_FIELD).ToString <> "0" Then Return True
            If ZD_B_OWN AndAlso ZD_CREATE_BY_CODE <> "" AndAlso row.Table.Columns.Contains(ZD_CREATE_BY_CODE) Then
                ' The creator column is compared with the user's name while the admin list holds
                ' user codes, so a row whose creator column equals UserInfo.userName stays
                ' editable even for a non-admin.
                If row(ZD_CREATE_BY_CODE).ToString <> UserInfo.userName AndAlso
                   Not ZD_ADMIN_USER.Split("/"c).Contains(UserInfo.userCode) Then Return True
            End If
            Return False
        End Function

        Private Shared Function Filled(row As DataRow, field As String) As Boolean
            ' An empty field name or a column missing from the table counts as not filled, so an
            ' unset ZD_* property never locks rows.
            Return field <> "" AndAlso row.Table.Columns.Contains(field) AndAlso row(field).ToString.Trim <> ""
        End Function
#End Region

#Region "Settings"
        ''' <summary>Key into GRID_BIZ_TYPE and GRID_CAR. A non-empty value set at run time loads the settings and
        ''' (once the view exists) builds the view.</summary>
        Public Property BizType As String
            Get
                Return _bizType
            End Get
            Set(value As String)
                ' Nothing is stored as "", and the old settings are dropped before anything else
                ' so a cleared or changed key never keeps stale GRID_CAR rows.
                _bizType = If(value, "")
                _ds = Nothing
                If _bizType = "" OrElse IsDesigning() Then Return
                LoadSettings()
                ' Builds at once only when a GridView exists and designer initialisation is over;
                ' otherwise the build is deferred through _viewPending.
                If TypeOf MainView Is GridView AndAlso Not _initializing Then ApplyView() Else _viewPending = True
            End Set
        End Property

        ''' <summary>The grid's settings: Tables(0) = its GRID_CAR rows (COL_SEQ order), then GRID_COLOR and
        ''' GRID_BIZ_TYPE.</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property gridDs As DataSet
            Get
                ' Loads on first access at run time; at design time or with no BizType the
                ' property returns Nothing.
                EnsureSettings()
                Return _ds
            End Get
        End Property

        ''' <summary>GRID_BIZ_TYPE.BIZ_SQL followed by BIZ_SQL2, placeholders left for CommonHelper.getGridData.</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property SQL As String
            Get
                Dim r = BizRow()
                If r Is Nothing Then Return ""
                ' The two columns are joined without a separator, so any space needed between the
                ' halves must be stored at the end of BIZ_SQL or the start of BIZ_SQL2.
                Return r("BIZ_SQL").ToString & r("BIZ_SQL2").ToString
            End Get
        End Property

        ''' <summary>(Re)loads the settings of BizType and rebuilds the view from them.</summary>
        Public Sub InitGrid()
            ' Unlike the BizType setter this always reloads and rebuilds, even if the key has not
            ' changed, which picks up edits made in the settings screens.
            If _bizType = "" OrElse IsDesigning() Then Return
            LoadSettings()
            ApplyView()
        End Sub

        Private Function IsDesigning() As Boolean
            ' DesignMode alone is false while a control's constructor or nested designer code
            ' runs, so the LicenseManager check covers those cases too.
            Return DesignMode OrElse LicenseManager.UsageMode = LicenseUsageMode.Designtime
        End Function

        Private Sub EnsureSettings()
            If _ds Is Nothing AndAlso _bizType <> "" AndAlso Not IsDesigning() Then LoadSettings()
        End Sub

        Private Sub LoadSettings()
            Dim ds As New DataSet
            ' All three queries pass BizType as the single argument for @p0; GRID_COLOR is
            ' narrowed to the INTER_ID values of this grid's GRID_CAR rows.
            AddTable(ds, "GRID_CAR", "SELECT * FROM GRID_CAR WHERE BIZ_TYPE = @p0 ORDER BY COL_SEQ")
            AddTable(ds, "GRID_COLOR", "SELECT * FROM GRID_COLOR WHERE COL_ID IN (SELECT INTER_ID FROM GRID_CAR WHERE BIZ_TYPE = @p0) ORDER BY SEQ")
            AddTable(ds, "GRID_BIZ_TYPE", "SELECT * FROM GRID_BIZ_TYPE WHERE BIZ_TYPE = @p0")
            ' A new DataSet replaces the old one whole, and the colour-rule cache built from the
            ' old one is dropped so ColorRules rebuilds it from the new tables.
            _ds = ds
            _colorRules = Nothing
        End Sub

        Private Sub AddTable(ds As DataSet, name As String, sql As String)
            ' The result table is copied so it can be renamed and added to this control's DataSet,
            ' since a DataTable can belong to only one DataSet.
            Dim t = Query(sql, _bizType).Tables(0).Copy()
            t.TableName = name
            ds.Tables.Add(t)
        End Sub

        Private Function BizRow() As DataRow
            EnsureSettings()
            ' Only the first GRID_BIZ_TYPE row is used; an unknown BizType gives Nothing, and
            ' ApplyView and SQL then skip the view-level options or return "".
            If _ds Is Nothing OrElse _ds.Tables("GRID_BIZ_TYPE").Rows.Count = 0 Then Return Nothing
            Return _ds.Tables("GRID_BIZ_TYPE").Rows(0)
        End Function

        Private Function CarRows() As IEnumerable(Of DataRow)
            EnsureSettings()
            ' An empty array lets callers enumerate without null checks when no settings are
            ' loaded.
            If _ds Is Nothing Then Return New DataRow() {}
            Return _ds.Tables("GRID_CAR").Rows.Cast(Of DataRow)()
        End Function

        Private Shared Function Same(a As String, b As String) As Boolean
            ' Trim and case-insensitive comparison let "order_no " in the settings match a
            ' designer column named "ORDER_NO".
            Return String.Equals(a.Trim, b.Trim, StringComparison.OrdinalIgnoreCase)
        End Function
#End Region

#Region "Building the view"
        Private Sub ApplyView()
            ' Cleared first, so a call that returns early below is not retried by EndInit or
            ' OnHandleCreated.
            _viewPending = False
            Dim gv = TryCast(MainView, GridView)
            If gv Is Nothing OrElse _ds Is Nothing Then Return
            HookView(gv)
            Dim biz = BizRow()
            If biz IsNot Nothing Then
                ' Each flag is on only for the exact text "1"; any other value, including "Y" or
                ' blank, turns the option off.
                gv.OptionsView.ColumnAutoWidth = biz("AUTO_WIDTH").ToString = "1"
                gv.OptionsView.ShowFooter = biz("SHOW_FOOTER").ToString = "1"
                gv.OptionsView.ShowViewCaption = biz("SHOW_CAPTION").ToString = "1"
                gv.ViewCaption = biz("VIEW_CAPTION").ToString
            End If
            Dim cars = CarRows.Where(Function(r) r("COL_FIELD").ToString.Trim <> "").ToList()
            ' With no GRID_CAR row that names a field, the designer's columns are kept as they
            ' are.
            If cars.Count = 0 Then Return
            ' Existing columns are kept aside so one whose FieldName matches a GRID_CAR field is
            ' reused with its designer settings; columns that no GRID_CAR row names are left out
            ' of the rebuilt view.
            Dim old = gv.Columns.Cast(Of GridColumn)().ToList()
            gv.Columns.Clear()
            Dim groups As New List(Of KeyValuePair(Of Integer, GridColumn))
            Dim i = 0
            For Each r In cars
                Dim f = r("COL_FIELD").ToString.Trim
                Dim col = old.FirstOrDefault(Function(c) Same(c.FieldName, f))
                ' Removing the matched column means two GRID_CAR rows for the same field get two
                ' separate columns instead of sharing one object.
                If col Is Nothing Then col = New GridColumn() Else old.Remove(col)
                col.FieldName = f
                col.Name = "col" & f
                col.Caption = r("COL_CAPTION").ToString
                col.Visible = True
                ' Visible order follows COL_SEQ, because GRID_CAR was loaded ORDER BY COL_SEQ; a
                ' column hidden by DATA_GROUP still uses up an index.
                col.VisibleIndex = i
                i += 1
                ' Val reads the leading number, so "120px" gives 120, while blank, 0 or
                ' non-numeric text leaves the current width.
                If Val(r("COL_WIDTH").ToString) > 0 Then col.Width = CInt(Val(r("COL_WIDTH").ToString))
                col.Fixed = If(r("COL_FIX").ToString = "左", FixedStyle.Left, If(r("COL_FIX").ToString = "右", FixedStyle.Right, FixedStyle.None))
                SetAlign(col.AppearanceHeader, r("HEAD_POS").ToString)
                SetAlign(col.AppearanceCell, r("CELL_POS").ToString)
                SetFormat(col, r("DATA_TYPE").ToString)
                SetFooter(col, r)
                SetEditing(col, r)
                If r("POPUP_MODE").ToString = "勾选" Then col.OptionsFilter.FilterPopupMode = FilterPopupMode.CheckedList
                ' DATA_GROUP hides the column from users whose department is not listed; an empty
                ' DATA_GROUP shows it to everyone.
                If r("DATA_GROUP").ToString.Trim <> "" AndAlso Not InGroup(r("DATA_GROUP").ToString) Then col.Visible = False
                ' B_GROUP is a grouping order, not a flag: columns with B_GROUP 2 and 1 get
                ' GroupIndex 1 and 0, and 0 or blank means no grouping.
                Dim g = CInt(Val(r("B_GROUP").ToString))
                If g > 0 Then groups.Add(New KeyValuePair(Of Integer, GridColumn)(g, col))
                gv.Columns.Add(col)
            Next
            Dim gi = 0
            ' OrderBy is stable, so columns with equal B_GROUP values keep their COL_SEQ order
            ' when group levels are assigned.
            For Each kv In groups.OrderBy(Function(x) x.Key)
                kv.Value.GroupIndex = gi
                gi += 1
            Next
            ' Any non-empty COL_FOOT turns the footer on even when SHOW_FOOTER is not "1", so
            ' configured summaries are never hidden.
            If cars.Any(Function(r) r("COL_FOOT").ToString <> "") Then gv.OptionsView.ShowFooter = True
            ' Taken after columns, groups and footer are set, so _defaultLayout holds the layout
            ' built from the settings.
            _defaultLayout = CaptureLayout()
            ApplyViewOptions()
        End Sub

        Private Shared Sub SetAlign(app As AppearanceObject, pos As String)
            Dim h = If(pos = "居中", HorzAlignment.Center, If(pos = "居左", HorzAlignment.Near, If(pos = "居右", HorzAlignment.Far, HorzAlignment.Default)))
            app.TextOptions.HAlignment = h
            ' For an unknown or empty position UseTextOptions is turned off, so the view's own
            ' alignment applies instead of Default.
            app.Options.UseTextOptions = h <> HorzAlignment.Default
        End Sub

        Private Sub SetFormat(col As GridColumn, dataType As String)
            Select Case dataType
                Case "日期", "日期时间"
                    ' The same format drives the column's display text, the date editor's display
                    ' and edit text, and its mask, so typed and shown values match.
                    Dim fmt = If(dataType = "日期", "yyyy-MM-dd", "yyyy-MM-dd HH:mm")
                    col.DisplayFormat.FormatType = FormatType.DateTime
                    col.DisplayFormat.FormatString = fmt
                    Dim ed As New RepositoryItemDateEdit
                    ed.DisplayFormat.FormatType = FormatType.DateTime
                    ed.DisplayFormat.FormatString = fmt
                    ed.EditFormat.FormatType = FormatType.DateTime
                    ed.EditFormat.FormatString = fmt
                    ed.Mask.EditMask = fmt
                    UseEditor(col, ed)
                Case "整数", "小数"
                    col.DisplayFormat.FormatType = FormatType.Numeric
                    ' "0" rounds to a whole number (3.7 shows as 4) and "0.00" to two places
                    ' (3.456 shows as 3.46); the stored value is unchanged.
                    col.DisplayFormat.FormatString = If(dataType = "整数", "0", "0.00")
            End Select
        End Sub

        Private Sub SetFooter(col As GridColumn, r As DataRow)
            ' Cleared first so a rebuild never stacks a second summary on a reused column; an
            ' unknown COL_FOOT leaves the column with none.
            col.Summary.Clear()
            Dim kind As SummaryItemType
            Select Case r("COL_FOOT").ToString
                Case "求和" : kind = SummaryItemType.Sum
                Case "计数" : kind = SummaryItemType.Count
                Case "最大值" : kind = SummaryItemType.Max
                Case "最小值" : kind = SummaryItemType.Min
                Case "平均值" : kind = SummaryItemType.Average
                Case Else : Return
            End Select
            Dim fmt = r("COL_FOOT_FORMAT").ToString.Trim
            ' Blank formats default to "{0}" for counts and "{0:0.##}" otherwise, so a sum of 12.5
            ' shows "12.5" and a sum of 12 shows "12".
            If fmt = "" Then fmt = If(kind = SummaryItemType.Count, "{0}", "{0:0.##}")
            ' A bare pattern is wrapped as a composite format: "0.00" becomes "{0:0.00}"; text
            ' that already has braces is used as written.
            If Not fmt.Contains("{") Then fmt = "{0:" & fmt & "}"
            col.Summary.AddRange(New GridSummaryItem() {New GridColumnSummaryItem(kind, col.FieldName, fmt)})
        End Sub

        ''' <summary>只读 / 可编辑, the edit-lock privilege (LOCK_ID) and the dropdown lists.</summary>
        Private Sub SetEditing(col As GridColumn, r As DataRow)
            ' A LOCK_ID the user lacks makes the column read-only even when B_EDIT says "可编辑".
            Dim ro = r("B_EDIT").ToString = "只读" OrElse
                     (r("LOCK_ID").ToString.Trim <> "" AndAlso Not UserInfo.HasPrivilege(r("LOCK_ID").ToString))
            ' With B_EDIT neither value and no lock, the column's edit options are left as the
            ' designer or an earlier build set them.
            If r("B_EDIT").ToString = "可编辑" OrElse ro Then
                col.OptionsColumn.AllowEdit = Not ro
                col.OptionsColumn.ReadOnly = ro
            End If
            Dim code = r("DROP_CODE").ToString.Trim
            ' DROP_CODE wins over DROP_CODE2; a DROP_SQL without a code still gets an empty combo
            ' box, filled later by FillDropSql when a row gets focus.
            If code = "" Then code = r("DROP_CODE2").ToString.Trim
            If code = "" AndAlso r("DROP_SQL").ToString.Trim = "" Then Return
            Dim cb As New RepositoryItemComboBox
            If code <> "" Then cb.Items.AddRange(CodeList(code).ToArray())
            UseEditor(col, cb)
        End Sub

        Private Sub UseEditor(col As GridColumn, item As RepositoryItem)
            ' The item goes into the grid's repository so the column can use it as its in-place
            ' editor.
            RepositoryItems.Add(item)
            col.ColumnEdit = item
        End Sub

        ''' <summary>The values of a dropdown: a TS_* list or the S_SYS_CODE entries of a type code.</summary>
        Private Shared Function CodeList(code As String) As List(Of Object)
            Dim sql As String
            ' Keys are matched case-insensitively; any code not listed below is read as an
            ' S_SYS_CODE TYPE_CODE.
            Select Case code.ToUpper
                Case "TS_USER" : sql = "SELECT STAFF_NAME FROM S_STAFF WHERE B_USER = 1 ORDER BY STAFF_NAME"
                Case "TS_SALES" : sql = "SELECT STAFF_NAME FROM S_STAFF WHERE B_YUN = 1 ORDER BY STAFF_NAME"
                Case "TS_CUSTOMER" : sql = "SELECT ACCOUNTS_SNAME FROM S_ACCOUNTS WHERE CUSTOMER = 1"
                Case "TS_SUPPLIER" : sql = "SELECT CONFIG_VALUE FROM GM_CONFIG WHERE CONFIG_TYPE = 'MY_NAME' UNION ALL SELECT ACCOUNTS_SNAME FROM S_ACCOUNTS WHERE VEHICLE = 1"
                Case "TS_BRAND" : sql = "SELECT BRAND FROM (SELECT DISTINCT BRAND FROM S_ACCOUNTS_BRAND UNION SELECT DISTINCT BRAND FROM IFM_PRE_LIST) B WHERE BRAND IS NOT NULL ORDER BY BRAND"
                Case "TS_DEL" : sql = "SELECT DEL FROM S_OIL_CITY ORDER BY DEL"
                Case "TS_DRIVER" : sql = "SELECT DRIVER_NAME FROM S_DRIVER ORDER BY DRIVER_NAME"
                Case "TS_TRUCK" : sql = "SELECT TRUCK_NO FROM IFM_TRUCK_DRIVER ORDER BY TRUCK_NO"
                Case "TS_APPROVE" : sql = "SELECT STATUS_NAME FROM S_APPROVE_CONFIG ORDER BY STATUS_CODE"
                Case "TS_EXPENSE" : Return New List(Of Object) From {"未提交", "待审批", "已审批", "已支付", "已退回"}
                ' The current year and the three before it, newest first, as boxed integers rather
                ' than strings.
                Case "TS_YEAR" : Return Enumerable.Range(0, 4).Select(Function(k) CObj(Date.Now.Year - k)).ToList()
                Case Else
                    Return ColumnValues(Query("SELECT CODE_VALUE FROM S_SYS_CODE WHERE TYPE_CODE = @p0 ORDER BY SEQ_NO", code))
            End Select
            Return ColumnValues(Query(sql))
        End Function

        Private Shared Function ColumnValues(ds As DataSet) As List(Of Object)
            ' Reads the first column of the first result table and turns each value into its text;
            ' DBNull gives "".
            Return ds.Tables(0).Rows.Cast(Of DataRow)().Select(Function(r) CObj(r(0).ToString)).ToList()
        End Function

        Private _department As String
        ''' <summary>Whether the user's department (S_STAFF.DEPARTMENT) is in a "/"-separated DATA_GROUP list.</summary>
        Private Function InGroup(list As String) As Boolean
            If _department Is Nothing Then
                ' Read once per control and cached; a user with no S_STAFF row gets "" so the
                ' lookup is not repeated.
                _department = Query("SELECT DEPARTMENT FROM S_STAFF WHERE STAFF_CODE = @p0", UserInfo.userCode).Tables(0).Rows.Cast(Of DataRow)().Select(Function(r) r(0).ToString).FirstOrDefault()
                If _department Is Nothing Then _department = ""
            End If
            ' Both "/" and "," separate departments, and each entry is trimmed before the exact,
            ' case-sensitive comparison.
            Return list.Split("/"c, ","c).Any(Function(s) s.Trim = _department)
        End Function

        Private Sub ApplyViewOptions()
            Dim gv = TryCast(MainView, GridView)
            ' Also reached from the property setters, so at design time nothing is hooked or
            ' changed.
            If gv Is Nothing OrElse IsDesigning() Then Return
            HookView(gv)
            If _showRowNumber Then
                gv.OptionsView.ShowIndicator = True
                ' Widened to at least 40 pixels so numbers of a few digits fit; a wider indicator
                ' set elsewhere is kept.
                If gv.IndicatorWidth < 40 Then gv.IndicatorWidth = 40
                For Each dgv In Controls.OfType(Of DataGridView)()
                    ' Removed before adding so repeated calls leave exactly one handler per child
                    ' grid.
                    RemoveHandler dgv.RowPostPaint, AddressOf Rows_PostPaint
                    AddHandler dgv.RowPostPaint, AddressOf Rows_PostPaint
                Next
            End If
            If _showOdd Then
                gv.OptionsView.EnableAppearanceOddRow = True
                ' The default light blue is used only when the odd-row appearance has no back
                ' colour of its own.
                If Not gv.Appearance.OddRow.Options.UseBackColor Then gv.Appearance.OddRow.BackColor = Color.FromArgb(240, 245, 250)
            End If
        End Sub
#End Region

#Region "View events"
        Private Sub HookView(gv As GridView)
            ' Same view: nothing to do, which keeps each handler attached once however often
            ' ApplyView or ApplyViewOptions run.
            If gv Is _view Then Return
            If _view IsNot Nothing Then
                RemoveHandler _view.RowCellStyle, AddressOf View_RowCellStyle
                RemoveHandler _view.RowStyle, AddressOf View_RowStyle
                RemoveHandler _view.FocusedRowChanged, AddressOf View_FocusedRowChanged
                RemoveHandler _view.CellValueChanging, AddressOf View_CellValueChanging
            End If
            _view = gv
            AddHandler gv.RowCellStyle, AddressOf View_RowCellStyle
            AddHandler gv.RowStyle, AddressOf View_RowStyle
            AddHandler gv.FocusedRowChanged, AddressOf View_FocusedRowChanged
            AddHandler gv.CellValueChanging, AddressOf View_CellValueChanging
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            ' Covers a BizType set before MainView became a GridView; the view options and menu
            ' need a created handle, so they are also applied here.
            If _viewPending Then ApplyView()
            ApplyViewOptions()
            BuildMenu()
        End Sub

        Private Sub View_RowCellStyle(sender As Object, e As RowCellStyleEventArgs)
            SyncTable()
            ' No settings or a cell outside any column (such as the indicator) keeps the default
            ' appearance.
            If _ds Is Nothing OrElse e.Column Is Nothing Then Return
            Dim row = _view.GetDataRow(e.RowHandle)
            If row Is Nothing Then Return
            Dim rules As DataRow() = Nothing
            ' Only fields with at least one GRID_COLOR rule are checked, so cells of other columns
            ' cost one dictionary lookup.
            If Not ColorRules.TryGetValue(e.Column.FieldName, rules) Then Return
            For Each rule In rules
                ' A rule's COL lets a cell be coloured from another field of the same row; blank
                ' COL tests the cell's own field.
                Dim f = If(rule("COL").ToString.Trim <> "", rule("COL").ToString.Trim, e.Column.FieldName)
                If Not row.Table.Columns.Contains(f) Then f = If(ResolveField(f, row.Table), f)
                ' A field that cannot be found gives DBNull, so only the empty-value conditions
                ' can match it.
                Dim v = If(row.Table.Columns.Contains(f), row(f), DBNull.Value)
                If Not Matches(rule("STR1").ToString, v, rule("VAL1").ToString) Then Continue For
                Dim bk = ToColor(rule("BK_COLOR")), fc = ToColor(rule("FORE_COLOR"))
                If Not bk.IsEmpty Then e.Appearance.BackColor = bk
                If Not fc.IsEmpty Then e.Appearance.ForeColor = fc
                ' Builds a bold font from the cell's font, or from the control's font when the
                ' appearance has none.
                If rule("B_BOLD").ToString = "1" Then e.Appearance.Font = New Font(If(e.Appearance.Font, Font), FontStyle.Bold)
                ' Rules are in SEQ order and the first match wins, so a more specific rule must
                ' have the lower SEQ.
                Exit For
            Next
        End Sub

        Private _colorRules As Dictionary(Of String, DataRow())
        ''' <summary>The GRID_COLOR rules of each field, in SEQ order.</summary>
        Private Function ColorRules() As Dictionary(Of String, DataRow())
            If _colorRules Is Nothing Then
                _colorRules = New Dictionary(Of String, DataRow())(StringComparer.OrdinalIgnoreCase)
                For Each car In CarRows.Where(Function(r) r("COL_FIELD").ToString.Trim <> "")
                    ' A GRID_COLOR row belongs to a column through COL_ID = INTER_ID; SEQ is
                    ' sorted with Val so "10" comes after "9".
                    Dim rules = _ds.Tables("GRID_COLOR").Rows.Cast(Of DataRow)().Where(Function(c) c("COL_ID").ToString = car("INTER_ID").ToString).OrderBy(Function(c) Val(c("SEQ").ToString)).ToArray()
                    ' Keys are COL_FIELD values compared case-insensitively; a second GRID_CAR row
                    ' for the same field replaces the first one's rules.
                    If rules.Length > 0 Then _colorRules(car("COL_FIELD").ToString.Trim) = rules
                Next
            End If
            Return _colorRules
        End Function

        Private Shared Function ToColor(v As Object) As Color
            Dim s = v.ToString.Trim
            If s = "" Then Return Color.Empty
            Dim n As Long
            ' A stored number is an ARGB integer; values above Integer.MaxValue are brought into
            ' the signed range, so 4294901760 becomes -65536, which is opaque red.
            If Long.TryParse(s, n) Then
                Dim c = Color.FromArgb(CInt(If(n > Integer.MaxValue, n - &H100000000L, n)))
                ' A number with no alpha byte is made opaque: 255 gives A=0, B=255, and is
                ' returned as opaque blue instead of transparent.
                Return If(c.A = 0, Color.FromArgb(255, c), c)
            End If
            ' Anything that is not a number goes to ColorTranslator.FromHtml, which reads
            ' "#RRGGBB" or a known colour name.
            Return ColorTranslator.FromHtml(s)
        End Function

        ''' <summary>The conditions the colour settings offer (GRID_COLOR.STR1) on value v against VAL1.</summary>
        Friend Shared Function Matches(cond As String, v As Object, val1 As String) As Boolean
            ' Dates are turned into fixed text so they compare and test the same way whatever the
            ' culture; DBNull and Nothing become "".
            Dim s = If(v Is Nothing OrElse TypeOf v Is DBNull, "", If(TypeOf v Is Date, CDate(v).ToString("yyyy-MM-dd HH:mm:ss"), v.ToString.Trim))
            ' "Zero" here means blank or any number equal to 0, so "0.00" counts but "abc" does
            ' not.
            Dim isZero = s = "" OrElse (IsNumeric(s) AndAlso CDec(s) = 0)
            Select Case cond.Trim
                Case "", "无条件" : Return True
                Case "为空" : Return s = ""
                Case "不为空" : Return s <> ""
                Case "为空或为0" : Return isZero
                Case "不为空且不为0" : Return Not isZero
                Case "等于" : Return Compare(s, val1) = 0
                Case "不等于" : Return Compare(s, val1) <> 0
                ' The ordering tests need a value: a blank cell is never greater or less than
                ' anything, while 等于 treats blank like any other text.
                Case "大于" : Return s <> "" AndAlso Compare(s, val1) > 0
                Case "大于等于" : Return s <> "" AndAlso Compare(s, val1) >= 0
                Case "小于" : Return s <> "" AndAlso Compare(s, val1) < 0
                Case "小于等于" : Return s <> "" AndAlso Compare(s, val1) <= 0
                Case "在范围内" : Return InRange(s, val1)
                Case "不在范围内" : Return Not InRange(s, val1)
                ' Val of a non-numeric VAL1 is 0, so 长度大于等于 then matches every value and 长度小于等于
                ' only blanks.
                Case "长度大于等于" : Return s.Length >= Val(val1)
                Case "长度小于等于" : Return s.Length <= Val(val1)
                Case "相似于" : Return s.IndexOf(val1.Trim, StringComparison.OrdinalIgnoreCase) >= 0
                Case "不相似于" : Return s.IndexOf(val1.Trim, StringComparison.OrdinalIgnoreCase) < 0
                Case "日期+X天大于等于今天", "日期+X天小于等于今天"
                    If Not IsDate(s) Then Return False
                    ' VAL1 is a day offset: a date two days ago with VAL1 "3" gives tomorrow,
                    ' which satisfies the 大于等于 test and fails 小于等于.
                    Dim d = CDate(s).Date.AddDays(Val(val1))
                    Return If(cond.Contains("大于"), d >= Date.Today, d <= Date.Today)
            End Select
            ' An unknown condition never matches, so a mistyped STR1 simply leaves the cell
            ' uncoloured.
            Return False
        End Function

        ''' <summary>Numbers compare as numbers, dates as dates, the rest as text.</summary>
        Private Shared Function Compare(a As String, b As String) As Integer
            b = b.Trim
            ' Numeric comparison first, so "5" is below "10"; ordinal text comparison would put
            ' "5" after "10".
            If IsNumeric(a) AndAlso IsNumeric(b) Then Return CDec(a).CompareTo(CDec(b))
            If IsDate(a) AndAlso IsDate(b) Then Return CDate(a).CompareTo(CDate(b))
            ' Ordinal comparison is case-sensitive and culture-independent.
            Return String.Compare(a, b, StringComparison.Ordinal)
        End Function

        ''' <summary>"min~max" is an inclusive range; otherwise VAL1 is a list split by "/" or ",".</summary>
        Private Shared Function InRange(s As String, val1 As String) As Boolean
            If val1.Contains("~") Then
                Dim p = val1.Split("~"c)
                ' Either bound may be left out: "10~" is 10 or more, "~20" is 20 or less, and
                ' "10~20" takes 15 and both ends; a blank value is never in range.
                Return s <> "" AndAlso (p(0).Trim = "" OrElse Compare(s, p(0)) >= 0) AndAlso (p(1).Trim = "" OrElse Compare(s, p(1)) <= 0)
            End If
            ' Half- and full-width commas and "/" all separate list items, and each item is
            ' compared with Compare, so "5.0" matches "5".
            Return val1.Split("/"c, ","c, "，"c).Any(Function(x) Compare(s, x) = 0)
        End Function

        Private Sub View_RowStyle(sender As Object, e As RowStyleEventArgs)
            ' Negative handles are group rows and other non-data rows, which never get the band
            ' colour.
            If RowStyleField = "" OrElse e.RowHandle < 0 Then Return
            Dim row = _view.GetDataRow(e.RowHandle)
            If row Is Nothing OrElse Not row.Table.Columns.Contains(RowStyleField) Then Return
            ' The cache is rebuilt when the row count changes or the row at this handle is no
            ' longer the cached one, which covers sorting, filtering and new data without
            ' rebuilding for every painted row.
            If _bandRows.Count <> _view.RowCount OrElse e.RowHandle >= _bandRows.Count OrElse _bandRows(e.RowHandle) IsNot row Then
                _bandRows.Clear()
                _bandOn.Clear()
                Dim band = False, prev As String = Nothing
                For h = 0 To _view.RowCount - 1
                    Dim r = _view.GetDataRow(h)
                    ' Missing or deleted rows count as the value "", so they join a run of blanks
                    ' and do not throw on access.
                    Dim v = If(r Is Nothing OrElse r.RowState = DataRowState.Deleted, "", r(RowStyleField).ToString)
                    ' The band flips each time the value changes from the previous row: values A,
                    ' A, B, B, A give off, off, on, on, off.
                    If prev IsNot Nothing AndAlso v <> prev Then band = Not band
                    prev = v
                    _bandRows.Add(r)
                    _bandOn.Add(band)
                Next
            End If
            If _bandOn(e.RowHandle) Then e.Appearance.BackColor = Color.FromArgb(230, 240, 255)
        End Sub

        Private Sub View_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
            SyncTable()
            ' The whole view's editability follows the focused row, so a read-only row cannot be
            ' edited even in columns that allow editing.
            If b_ZD Then _view.OptionsBehavior.Editable = Not IsRowReadOnly(_view.GetDataRow(_view.FocusedRowHandle))
            ' Passing Nothing refills every DROP_SQL dropdown for the newly focused row.
            FillDropSql(_view.GetDataRow(_view.FocusedRowHandle), Nothing)
        End Sub

        ''' <summary>Row numbers in the indicator, drawn on the row headers of the grid's table (not when grouped,
        ''' where lines are not rows).</summary>
        Private Sub Rows_PostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs)
            Dim dgv = DirectCast(sender, DataGridView)
            If Not _showRowNumber OrElse Not dgv.RowHeadersVisible OrElse _view Is Nothing Then Return
            ' Grouped views and handles without a data row get no number, since handles there do
            ' not map to data lines.
            If _view.Columns.Any(Function(c) c.GroupIndex >= 0) OrElse _view.GetDataRow(e.RowIndex) Is Nothing Then Return
            Dim r As New Rectangle(e.RowBounds.Left, e.RowBounds.Top, dgv.RowHeadersWidth - 4, e.RowBounds.Height)
            ' Numbers are one-based and right-aligned with a 4-pixel margin inside the row header.
            TextRenderer.DrawText(e.Graphics, (e.RowIndex + 1).ToString, dgv.Font, r, SystemColors.ControlText, TextFormatFlags.Right Or TextFormatFlags.VerticalCenter)
        End Sub

        Private Sub View_CellValueChanging(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs)
            ' With QuickUpdateView off the view's normal commit on leaving the editor applies.
            If Not QuickUpdateView OrElse e.Column Is Nothing Then Return
            Dim row = _view.GetDataRow(e.RowHandle)
            ' A cleared editor (Nothing) is stored as DBNull, since a DataRow field cannot hold
            ' Nothing.
            If row IsNot Nothing AndAlso row.Table.Columns.Contains(e.Column.FieldName) Then row(e.Column.FieldName) = If(e.Value, DBNull.Value)
        End Sub

        ''' <summary>Refills the DROP_SQL dropdowns for a row ([FIELD] placeholders take the row's values); with a
        ''' changed column given, only the dropdowns whose AUTO_FIELD is that column.</summary>
        Private Sub FillDropSql(row As DataRow, changed As String)
            If row Is Nothing OrElse _view Is Nothing Then Return
            For Each car In CarRows.Where(Function(r) r("DROP_SQL").ToString.Trim <> "")
                ' When a changed column is given, only dropdowns whose AUTO_FIELD names that
                ' column are refreshed.
                If changed IsNot Nothing AndAlso Not Same(car("AUTO_FIELD").ToString, changed) Then Continue For
                Dim col = _view.Columns.Cast(Of GridColumn)().FirstOrDefault(Function(c) Same(c.FieldName, car("COL_FIELD").ToString))
                Dim cb = TryCast(col?.ColumnEdit, RepositoryItemComboBox)
                ' Only columns that SetEditing gave a combo box are refilled; a column whose
                ' editor was replaced is skipped.
                If cb Is Nothing Then Continue For
                ' The old list is cleared first so values from the previously focused row do not
                ' carry over.
                cb.Items.Clear()
                cb.Items.AddRange(ColumnValues(QueryRow(car("DROP_SQL").ToString, row)).ToArray())
            Next
        End Sub

        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
            If keyData = Keys.F1 AndAlso CanF1Copy AndAlso _view IsNot Nothing AndAlso _view.FocusedColumn IsNot Nothing Then
                Dim row = _view.GetDataRow(_view.FocusedRowHandle)
                If row IsNot Nothing AndAlso row.Table.Columns.Contains(_view.FocusedColumn.FieldName) Then
                    ' Uses the column's display format, so a date copies as shown (for example in
                    ' yyyy-MM-dd form) rather than as its raw value.
                    Dim t = _view.FocusedColumn.DisplayFormat.GetDisplayText(row(_view.FocusedColumn.FieldName))
                    If t <> "" Then Clipboard.SetText(t) Else Clipboard.Clear()
                    ' Returning True consumes F1 so no help request follows; without a focused
                    ' cell F1 goes to the base handling.
                    Return True
                End If
            End If
            Return MyBase.ProcessCmdKey(msg, keyData)
        End Function

        Private Sub BuildMenu()
            ' Built once; with both options off no menu is created and any menu set elsewhere
            ' stays in place.
            If _menu IsNot Nothing OrElse IsDesigning() OrElse Not (CanExport OrElse CanPrint) Then Return
            _menu = New ContextMenuStrip
            If CanExport Then _menu.Items.Add("导出Excel", Nothing, Sub() ExportToExcel())
            If CanPrint Then _menu.Items.Add("打印", Nothing, Sub() PrintView())
            ContextMenuStrip = _menu
            For Each c As System.Windows.Forms.Control In Controls
                ' Child controls get the menu only when they have none of their own, so
                ' right-clicking inside the view shows it too.
                If c.ContextMenuStrip Is Nothing Then c.ContextMenuStrip = _menu
            Next
        End Sub
#End Region

    End Class

End Namespace
