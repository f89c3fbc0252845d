' Stand-in for DevExpress.XtraGrid.Views.Base (DevExpress WinForms): BaseView and ColumnView, which keep the
' rows of a DataTable, DataView or JArray in display order (sorted, grouped, found) apart from their data-source
' indices, with the focused row, the selection and cell values.
Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports Newtonsoft.Json.Linq

Namespace DevExpress.XtraGrid.Views.Base

    Public Enum ScrollVisibility
        Auto = 0
        Never = 1
        Always = 2
    End Enum

    Public Enum ShowFilterPanelMode
        [Default] = 0
        ShowAlways = 1
        Never = 2
    End Enum

    Public Enum GridAnimationType
        [Default] = 0
        AnimateAllContent = 1
        AnimateFocusedItem = 2
        NeverAnimate = 3
    End Enum

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property PrevFocusedRowHandle As Integer
        Public ReadOnly Property FocusedRowHandle As Integer
        Public Sub New(prevFocusedRowHandle As Integer, focusedRowHandle As Integer)
            Me.PrevFocusedRowHandle = prevFocusedRowHandle
            Me.FocusedRowHandle = focusedRowHandle
        End Sub
    End Class
    Public Delegate Sub FocusedRowChangedEventHandler(sender As Object, e As FocusedRowChangedEventArgs)

    Public Class FocusedColumnChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property PrevFocusedColumn As GridColumn
        Public ReadOnly Property FocusedColumn As GridColumn
        Public Sub New(prevFocusedColumn As GridColumn, focusedColumn As GridColumn)
            Me.PrevFocusedColumn = prevFocusedColumn
            Me.FocusedColumn = focusedColumn
        End Sub
    End Class
    Public Delegate Sub FocusedColumnChangedEventHandler(sender As Object, e As FocusedColumnChangedEventArgs)

    ''' <summary>A cell's value as the user changes it (CellValueChanging) or once it is in the row (CellValueChanged).</summary>
    Public Class CellValueChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
        Public Sub New(rowHandle As Integer, column As GridColumn, value As Object)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Value = value
        End Sub
    End Class
    Public Delegate Sub CellValueChangedEventHandler(sender As Object, e As CellValueChangedEventArgs)

    Public Class ColumnViewOptionsBehavior
        Friend Owner As ColumnView
        Private _editable As Boolean = True, _readOnly As Boolean
        ''' <summary>Cells can be edited; when False the view only shows and selects.</summary>
        Public Property Editable As Boolean
            Get
                Return _editable
            End Get
            Set(value As Boolean)
                _editable = value : Owner?.OnColumnChanged(False)
            End Set
        End Property
        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value : Owner?.OnColumnChanged(False)
            End Set
        End Property
        Public Property AllowAddRows As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowDeleteRows As DefaultBoolean = DefaultBoolean.Default
        Public Property AutoHorzWidth As Boolean
        Public Property CopyToClipboardWithColumnHeaders As Boolean = True
        Public Property ImmediateUpdateRowPosition As Boolean = True
        Public Property AutoExpandAllGroups As Boolean
    End Class

    Public Class ColumnViewOptionsFind
        Friend Owner As ColumnView
        Private _visible As Boolean
        ''' <summary>Shows the find box above the rows; its text filters the rows on every shown column.</summary>
        Public Property AlwaysVisible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : Owner?.OnColumnChanged(True)
            End Set
        End Property
        Public Property FindMode As DevExpress.XtraEditors.FindMode
        Public Property FindDelay As Integer = 1000
        Public Property ShowCloseButton As Boolean = True
    End Class

    Public Class ColumnViewOptionsFilter
        Public Property AllowFilterEditor As Boolean = True
        Public Property ShowAllTableValuesInCheckedFilterPopup As Boolean = True
    End Class

    Public Class ViewPrintOptions
        Public Property AutoWidth As Boolean = True
        Public Property PrintFooter As Boolean = True
        Public Property PrintGroupFooter As Boolean = True
        Public Property PrintPreview As Boolean
    End Class

    ''' <summary>A view on the grid's data source: the part of a GridControl that shows its rows.</summary>
    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Private _grid As GridControl
        Private _caption As String = ""
        Friend InitCount As Integer
        Public Property Name As String = ""
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property Tag As Object

        ''' <summary>The grid that shows this view; setting it makes the view the grid's main view when it has none.</summary>
        Public Property GridControl As GridControl
            Get
                Return _grid
            End Get
            Set(value As GridControl)
                If _grid Is value Then Return
                _grid = value
                If value IsNot Nothing AndAlso value.MainView Is Nothing Then value.MainView = Me
            End Set
        End Property

        Public Property ViewCaption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "") : OnColumnChanged(True)
            End Set
        End Property

        Public ReadOnly Property IsInitializing As Boolean
            Get
                Return InitCount > 0
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            InitCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            InitCount = Math.Max(0, InitCount - 1)
            If InitCount = 0 Then
                OnDataLayoutChanged()
                OnColumnChanged(True)
            End If
        End Sub

        ''' <summary>Takes the grid's data source (Nothing to empty the view).</summary>
        Friend MustOverride Sub SetDataSource(source As Object)
        Friend MustOverride Sub OnColumnChanged(relayout As Boolean)
        Friend MustOverride Sub OnDataLayoutChanged()

        ''' <summary>Re-reads the data source: order, groups, summaries and the shown cells.</summary>
        Public Overridable Sub RefreshData()
            OnDataLayoutChanged()
        End Sub

        Public Sub LayoutChanged()
            OnColumnChanged(True)
        End Sub
    End Class

    ''' <summary>A view of rows and columns. Row handles 0 … DataRowCount-1 are data rows in display order; group
    ''' rows have negative handles; GetDataSourceRowIndex gives a data row's index in the data source.</summary>
    Public MustInherit Class ColumnView
        Inherits BaseView

        Friend Class GroupRow
            Public Column As GridColumn
            Public Value As Object
            Public Level As Integer
            Public Expanded As Boolean
            Public Handles_ As New List(Of Integer)
            Public Children As New List(Of Integer)   ' handles in display order: sub-groups (negative) or data rows
        End Class

        Private _list As IList
        Private _bindingList As IBindingList
        Friend Table As DataTable
        Private ReadOnly rows As New List(Of Integer)             ' data row handle -> data-source index
        Private ReadOnly sourceToHandle As New Dictionary(Of Integer, Integer)
        Private ReadOnly keyToHandle As New Dictionary(Of Object, Integer)
        Friend ReadOnly Groups As New List(Of GroupRow)            ' group handle h -> Groups(-h - 1)
        Friend ReadOnly Display As New List(Of Integer)            ' shown line -> row handle
        Private ReadOnly selected As New HashSet(Of Object)
        Private _focused As Integer = GridControl.InvalidRowHandle
        Private _focusedKey As Object
        Private _focusedColumn As GridColumn
        Private _findText As String = ""
        Private summaryCache As New Dictionary(Of GridSummaryItem, Object)

        Public ReadOnly Property Columns As GridColumnCollection
        Public ReadOnly Property SortInfo As GridColumnSortInfoCollection
        Public ReadOnly Property OptionsBehavior As New ColumnViewOptionsBehavior With {.Owner = Me}
        Public ReadOnly Property OptionsFind As New ColumnViewOptionsFind With {.Owner = Me}
        Public ReadOnly Property OptionsFilter As New ColumnViewOptionsFilter
        Public ReadOnly Property OptionsPrint As New ViewPrintOptions
        Public Property VertScrollVisibility As ScrollVisibility
        Public Property HorzScrollVisibility As ScrollVisibility

        Public Event FocusedRowChanged As FocusedRowChangedEventHandler
        Public Event FocusedColumnChanged As FocusedColumnChangedEventHandler
        Public Event CellValueChanging As CellValueChangedEventHandler
        Public Event CellValueChanged As CellValueChangedEventHandler

        Protected Sub New()
            Columns = New GridColumnCollection(Me)
            SortInfo = New GridColumnSortInfoCollection(Me)
        End Sub

        '--- data source ------------------------------------------------------------------------------

        Friend Overrides Sub SetDataSource(source As Object)
            If _bindingList IsNot Nothing Then RemoveHandler _bindingList.ListChanged, AddressOf OnListChanged
            Table = Nothing
            If TypeOf source Is DataTable Then
                Table = DirectCast(source, DataTable)
                _list = Table.DefaultView
            ElseIf TypeOf source Is DataView Then
                Table = DirectCast(source, DataView).Table
                _list = DirectCast(source, DataView)
            ElseIf TypeOf source Is DataSet Then
                Dim ds = DirectCast(source, DataSet)
                If ds.Tables.Count > 0 Then Table = ds.Tables(0) : _list = Table.DefaultView Else _list = Nothing
            ElseIf TypeOf source Is IListSource Then
                _list = DirectCast(source, IListSource).GetList()
            Else
                _list = TryCast(source, IList)
            End If
            _bindingList = TryCast(_list, IBindingList)
            If _bindingList IsNot Nothing Then AddHandler _bindingList.ListChanged, AddressOf OnListChanged
            _focusedKey = Nothing
            selected.Clear()
            If Columns.Count = 0 AndAlso GridControl IsNot Nothing Then PopulateColumns()
            BuildRows(True)
            OnColumnChanged(True)
        End Sub

        ''' <summary>The data source's rows, as the view reads them.</summary>
        Friend ReadOnly Property DataList As IList
            Get
                Return _list
            End Get
        End Property

        ''' <summary>Adds a shown column for every field of the data source.</summary>
        Public Sub PopulateColumns()
            ' In this stub PopulateColumns only appends a column for each field and keeps the
            ' columns already in the collection. DevExpress removes the existing columns before
            ' creating the new ones.
            For Each f In FieldNames()
                Columns.AddField(f).Caption = f
            Next
        End Sub

        Private Function FieldNames() As List(Of String)
            Dim names As New List(Of String)
            If Table IsNot Nothing Then
                For Each c As DataColumn In Table.Columns
                    names.Add(c.ColumnName)
                Next
            ElseIf _list IsNot Nothing AndAlso _list.Count > 0 AndAlso TypeOf _list(0) Is JObject Then
                names.AddRange(DirectCast(_list(0), JObject).Properties().Select(Function(p) p.Name))
            End If
            Return names
        End Function

        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            ' a change made on a worker thread (frmEasyPlan's GPS lookup) is taken up on the grid's thread
            If GridControl IsNot Nothing AndAlso GridControl.IsHandleCreated AndAlso GridControl.InvokeRequired Then
                GridControl.BeginInvoke(New MethodInvoker(Sub() OnListChanged(sender, e)))
                Return
            End If
            If e.ListChangedType = ListChangedType.ItemChanged Then
                summaryCache.Clear()
                GridControl?.InvalidateView(Me)
            ElseIf e.ListChangedType <> ListChangedType.PropertyDescriptorAdded AndAlso
                   e.ListChangedType <> ListChangedType.PropertyDescriptorChanged AndAlso
                   e.ListChangedType <> ListChangedType.PropertyDescriptorDeleted Then
                BuildRows(False)
            End If
        End Sub

        Friend Overrides Sub OnDataLayoutChanged()
            If _list IsNot Nothing Then BuildRows(False)
        End Sub

        Friend Overrides Sub OnColumnChanged(relayout As Boolean)
            summaryCache.Clear()
            If GridControl IsNot Nothing AndAlso GridControl.MainView Is Me AndAlso Not IsInitializing Then GridControl.ViewChanged(relayout)
        End Sub

        ''' <summary>Re-reads the data source: find text, sorting and grouping give the display order; the focused and
        ''' selected rows stay on the same records.</summary>
        Private Sub BuildRows(newSource As Boolean)
            If IsInitializing AndAlso Not newSource Then Return
            Dim prevHandle = _focused
            Dim prevKey = If(newSource, Nothing, _focusedKey)
            rows.Clear() : sourceToHandle.Clear() : keyToHandle.Clear() : Groups.Clear() : Display.Clear() : summaryCache.Clear()
            Dim n As Integer = If(_list Is Nothing, 0, _list.Count)
            Dim idx As New List(Of Integer)
            For i = 0 To n - 1
                If MatchesFind(_list(i)) Then idx.Add(i)
            Next
            Dim groupCols = Columns.Where(Function(c) c.GroupIndex >= 0).OrderBy(Function(c) c.GroupIndex).ToList()
            Dim sortCols = groupCols.Concat(Columns.Where(Function(c) c.GroupIndex < 0 AndAlso c.SortOrder <> ColumnSortOrder.None).OrderBy(Function(c) c.SortStamp)).ToList()
            If sortCols.Count > 0 Then
                Dim keys = idx.ToDictionary(Function(i) i, Function(i) sortCols.Select(Function(c) ReadValue(_list(i), c.FieldName)).ToArray())
                idx.Sort(Function(a, b)
                             For k = 0 To sortCols.Count - 1
                                 Dim r = CompareValues(keys(a)(k), keys(b)(k))
                                 If r <> 0 Then Return If(sortCols(k).SortOrder = ColumnSortOrder.Descending, -r, r)
                             Next
                             Return a.CompareTo(b)
                         End Function)
            End If
            For Each i In idx
                sourceToHandle(i) = rows.Count
                rows.Add(i)
                keyToHandle(KeyOf(rows.Count - 1)) = rows.Count - 1
            Next
            If groupCols.Count = 0 Then
                For h = 0 To rows.Count - 1
                    Display.Add(h)
                Next
            Else
                Dim top As New List(Of Integer)
                BuildGroups(Enumerable.Range(0, rows.Count).ToList(), groupCols, 0, top)
                For Each g In top
                    AddDisplay(g)
                Next
            End If
            ' focus and selection follow their records
            Dim h2 As Integer = GridControl.InvalidRowHandle
            If prevKey IsNot Nothing Then h2 = HandleOfKey(prevKey)
            If h2 = GridControl.InvalidRowHandle AndAlso Display.Count > 0 Then
                h2 = If(prevHandle >= 0 AndAlso prevHandle < rows.Count AndAlso Not newSource, prevHandle, Display(0))
            End If
            selected.RemoveWhere(Function(k) HandleOfKey(k) = GridControl.InvalidRowHandle)
            _focused = h2
            _focusedKey = KeyOf(h2)
            If Not IsMultiSelect Then selected.Clear()
            If selected.Count = 0 AndAlso _focusedKey IsNot Nothing Then selected.Add(_focusedKey)
            GridControl?.RowsChanged(Me)
            If h2 <> prevHandle OrElse Not Object.Equals(prevKey, _focusedKey) Then
                RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(prevHandle, h2))
            End If
        End Sub

        Private Sub BuildGroups(rowHandles As List(Of Integer), groupCols As List(Of GridColumn), level As Integer, into As List(Of Integer))
            Dim col = groupCols(level)
            Dim cur As GroupRow = Nothing
            For Each h In rowHandles
                Dim v = ReadValue(_list(rows(h)), col.FieldName)
                If cur Is Nothing OrElse CompareValues(cur.Value, v) <> 0 Then
                    cur = New GroupRow With {.Column = col, .Value = v, .Level = level, .Expanded = OptionsBehavior.AutoExpandAllGroups}
                    Groups.Add(cur)
                    into.Add(-Groups.Count)
                End If
                cur.Handles_.Add(h)
            Next
            If level + 1 < groupCols.Count Then
                For Each g In into.Select(Function(x) Groups(-x - 1)).ToList()
                    BuildGroups(g.Handles_, groupCols, level + 1, g.Children)
                Next
            Else
                For Each g In into.Select(Function(x) Groups(-x - 1))
                    g.Children.AddRange(g.Handles_)
                Next
            End If
        End Sub

        Private Sub AddDisplay(h As Integer)
            Display.Add(h)
            If h < 0 AndAlso Groups(-h - 1).Expanded Then
                For Each c In Groups(-h - 1).Children
                    AddDisplay(c)
                Next
            End If
        End Sub

        Private Sub RebuildDisplay()
            If Groups.Count = 0 Then Return
            Display.Clear()
            For Each g In Enumerable.Range(0, Groups.Count).Where(Function(i) Groups(i).Level = 0)
                AddDisplay(-g - 1)
            Next
            If Not Display.Contains(_focused) AndAlso Display.Count > 0 Then SetFocus(Display(0), True)
            GridControl?.RowsChanged(Me)
        End Sub

        Public Sub ExpandAllGroups()
            For Each g In Groups
                g.Expanded = True
            Next
            RebuildDisplay()
        End Sub

        Public Sub CollapseAllGroups()
            For Each g In Groups
                g.Expanded = False
            Next
            RebuildDisplay()
        End Sub

        Friend Sub ToggleGroup(h As Integer)
            If h >= 0 OrElse -h - 1 >= Groups.Count Then Return
            Groups(-h - 1).Expanded = Not Groups(-h - 1).Expanded
            RebuildDisplay()
            SetFocus(h, True)
        End Sub

        Public Function IsGroupRow(rowHandle As Integer) As Boolean
            Return rowHandle < 0 AndAlso rowHandle <> GridControl.InvalidRowHandle AndAlso -rowHandle - 1 < Groups.Count
        End Function

        Public Function IsDataRow(rowHandle As Integer) As Boolean
            Return rowHandle >= 0 AndAlso rowHandle < rows.Count
        End Function

        Public Function IsValidRowHandle(rowHandle As Integer) As Boolean
            Return IsDataRow(rowHandle) OrElse IsGroupRow(rowHandle)
        End Function

        ''' <summary>The text of a group row: caption, value and the number of its rows.</summary>
        Friend Function GroupText(h As Integer) As String
            Dim g = Groups(-h - 1)
            Return String.Format("{0}: {1} ({2})", g.Column.Caption, DisplayText(g.Column, g.Value), g.Handles_.Count)
        End Function

        Friend Function GroupLevel(h As Integer) As Integer
            Return Groups(-h - 1).Level
        End Function

        Friend Function GroupExpanded(h As Integer) As Boolean
            Return Groups(-h - 1).Expanded
        End Function

        '--- find --------------------------------------------------------------------------------------

        ''' <summary>The find box's text; rows whose shown cells do not contain it are hidden.</summary>
        Public Property FindFilterText As String
            Get
                Return _findText
            End Get
            Set(value As String)
                value = If(value, "").Trim()
                If value = _findText Then Return
                _findText = value
                BuildRows(False)
            End Set
        End Property

        Private Function MatchesFind(item As Object) As Boolean
            If _findText = "" Then Return True
            For Each c In Columns
                ' This stub hides a row unless the whole trimmed find text appears as one
                ' case-insensitive substring of a visible column's shown text. DevExpress's find
                ' panel by default treats space-separated words as separate search conditions.
                If c.Visible AndAlso DisplayText(c, ReadValue(item, c.FieldName)).IndexOf(_findText, StringComparison.OrdinalIgnoreCase) >= 0 Then Return True
            Next
            Return False
        End Function

        '--- values ------------------------------------------------------------------------------------

        Private Shared Function CompareValues(a As Object, b As Object) As Integer
            Dim an = a Is Nothing OrElse TypeOf a Is DBNull, bn = b Is Nothing OrElse TypeOf b Is DBNull
            If an OrElse bn Then Return If(an AndAlso bn, 0, If(an, -1, 1))
            If IsNumber(a) AndAlso IsNumber(b) Then Return Convert.ToDecimal(a).CompareTo(Convert.ToDecimal(b))
            If a.GetType() Is b.GetType() AndAlso TypeOf a Is IComparable Then Return DirectCast(a, IComparable).CompareTo(b)
            Return String.Compare(a.ToString(), b.ToString(), StringComparison.CurrentCulture)
        End Function

        Private Shared Function IsNumber(v As Object) As Boolean
            Select Case Type.GetTypeCode(v.GetType())
                Case TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, TypeCode.UInt32,
                     TypeCode.Int64, TypeCode.UInt64, TypeCode.Decimal
                    Return True
                Case TypeCode.Double, TypeCode.Single
                    Dim d = Convert.ToDouble(v)
                    Return Not Double.IsNaN(d) AndAlso Not Double.IsInfinity(d) AndAlso Math.Abs(d) < 7.9E+28
            End Select
            Return False
        End Function

        ''' <summary>A field of a data-source item: DataRowView column, JObject property or object property.</summary>
        Friend Shared Function ReadValue(item As Object, field As String) As Object
            If item Is Nothing OrElse String.IsNullOrEmpty(field) Then Return Nothing
            Dim drv = TryCast(item, DataRowView)
            If drv IsNot Nothing Then
                Dim r = drv.Row
                Dim i = r.Table.Columns.IndexOf(field)
                If i < 0 OrElse r.RowState = DataRowState.Deleted OrElse r.RowState = DataRowState.Detached Then Return Nothing
                Return r(i)
            End If
            Dim jo = TryCast(item, JObject)
            If jo IsNot Nothing Then
                Dim t = jo.GetValue(field, StringComparison.OrdinalIgnoreCase)
                If t Is Nothing Then Return Nothing
                If TypeOf t Is JValue Then Return DirectCast(t, JValue).Value
                Return t
            End If
            Dim pd = TypeDescriptor.GetProperties(item).Find(field, True)
            Return pd?.GetValue(item)
        End Function

        ''' <summary>Writes a field of a data-source item, converted to the column's type (empty gives DBNull).</summary>
        Friend Shared Sub WriteValue(item As Object, field As String, value As Object)
            If TypeOf value Is DBNull Then value = Nothing
            Dim drv = TryCast(item, DataRowView)
            If drv IsNot Nothing Then
                Dim r = drv.Row
                Dim dc = r.Table.Columns(field)
                If dc Is Nothing Then Return
                r(dc) = ConvertTo(value, dc.DataType)
                Return
            End If
            Dim jo = TryCast(item, JObject)
            If jo IsNot Nothing Then
                Dim p = jo.Property(field, StringComparison.OrdinalIgnoreCase)
                Dim v As JToken = If(value Is Nothing, JValue.CreateNull(), If(TypeOf value Is JToken, DirectCast(value, JToken), New JValue(value)))
                If p Is Nothing Then jo(field) = v Else p.Value = v
                Return
            End If
            Dim pd = TypeDescriptor.GetProperties(item).Find(field, True)
            If pd IsNot Nothing AndAlso Not pd.IsReadOnly Then pd.SetValue(item, ConvertTo(value, pd.PropertyType))
        End Sub

        Friend Shared Function ConvertTo(value As Object, t As Type) As Object
            t = If(Nullable.GetUnderlyingType(t), t)
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return DBNull.Value
            If t Is GetType(Object) OrElse t.IsInstanceOfType(value) Then Return value
            If TypeOf value Is String AndAlso DirectCast(value, String).Trim() = "" AndAlso t IsNot GetType(String) Then Return DBNull.Value
            If t Is GetType(String) Then Return value.ToString()
            If t Is GetType(Boolean) AndAlso TypeOf value Is String Then
                Dim s = DirectCast(value, String).Trim()
                If s = "1" OrElse s = "0" Then Return s = "1"
            End If
            If TypeOf value Is Boolean AndAlso t IsNot GetType(Boolean) Then value = If(CBool(value), 1, 0)
            If TypeOf value Is Color Then value = DirectCast(value, Color).ToArgb()
            Return Convert.ChangeType(value, t, Globalization.CultureInfo.CurrentCulture)
        End Function

        Private Function KeyOf(h As Integer) As Object
            If Not IsDataRow(h) Then Return Nothing
            Dim item = _list(rows(h))
            Return If(TypeOf item Is DataRowView, DirectCast(item, DataRowView).Row, item)
        End Function

        Private Function HandleOfKey(key As Object) As Integer
            Dim h As Integer
            Return If(key IsNot Nothing AndAlso keyToHandle.TryGetValue(key, h), h, GridControl.InvalidRowHandle)
        End Function

        '--- rows --------------------------------------------------------------------------------------

        ''' <summary>The number of data rows the view shows (found rows).</summary>
        Public ReadOnly Property RowCount As Integer
            Get
                ' In this stub RowCount counts only data rows, so it always equals DataRowCount.
                ' In DevExpress, RowCount also counts group rows.
                Return rows.Count
            End Get
        End Property

        Public ReadOnly Property DataRowCount As Integer
            Get
                Return rows.Count
            End Get
        End Property

        ''' <summary>The data-source item of a row: a DataRowView for tables and views, a JObject for a JArray.</summary>
        Public Function GetRow(rowHandle As Integer) As Object
            Return If(IsDataRow(rowHandle), _list(rows(rowHandle)), Nothing)
        End Function

        Public Function GetDataRow(rowHandle As Integer) As DataRow
            Return TryCast(GetRow(rowHandle), DataRowView)?.Row
        End Function

        Public Function GetFocusedRow() As Object
            Return GetRow(_focused)
        End Function

        Public Function GetFocusedDataRow() As DataRow
            Return GetDataRow(_focused)
        End Function

        Public Function GetDataSourceRowIndex(rowHandle As Integer) As Integer
            Return If(IsDataRow(rowHandle), rows(rowHandle), GridControl.InvalidRowHandle)
        End Function

        Public Function GetFocusedDataSourceRowIndex() As Integer
            Return GetDataSourceRowIndex(_focused)
        End Function

        Public Function GetRowHandle(dataSourceIndex As Integer) As Integer
            Dim h As Integer
            Return If(sourceToHandle.TryGetValue(dataSourceIndex, h), h, GridControl.InvalidRowHandle)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            If column Is Nothing Then Return Nothing
            Return GetRowCellValue(rowHandle, column.FieldName)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            If IsGroupRow(rowHandle) Then
                Dim g = Groups(-rowHandle - 1)
                Return If(String.Equals(g.Column.FieldName, fieldName, StringComparison.OrdinalIgnoreCase), g.Value, Nothing)
            End If
            Return ReadValue(GetRow(rowHandle), fieldName)
        End Function

        Public Function GetFocusedRowCellValue(column As GridColumn) As Object
            Return GetRowCellValue(_focused, column)
        End Function

        Public Function GetFocusedRowCellValue(fieldName As String) As Object
            Return GetRowCellValue(_focused, fieldName)
        End Function

        ''' <summary>Writes a cell into its row and raises CellValueChanged.</summary>
        Public Sub SetRowCellValue(rowHandle As Integer, column As GridColumn, value As Object)
            If column Is Nothing OrElse Not IsDataRow(rowHandle) Then Return
            WriteValue(GetRow(rowHandle), column.FieldName, value)
            summaryCache.Clear()
            GridControl?.InvalidateView(Me)
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, column, GetRowCellValue(rowHandle, column)))
        End Sub

        Public Sub SetRowCellValue(rowHandle As Integer, fieldName As String, value As Object)
            Dim c = Columns.ColumnByFieldName(fieldName)
            If c IsNot Nothing Then
                SetRowCellValue(rowHandle, c, value)
            ElseIf IsDataRow(rowHandle) Then
                WriteValue(GetRow(rowHandle), fieldName, value)
                GridControl?.InvalidateView(Me)
            End If
        End Sub

        Public Function GetRowCellDisplayText(rowHandle As Integer, column As GridColumn) As String
            Return DisplayText(column, GetRowCellValue(rowHandle, column))
        End Function

        Public Function GetRowCellDisplayText(rowHandle As Integer, fieldName As String) As String
            Return GetRowCellDisplayText(rowHandle, Columns.ColumnByFieldName(fieldName))
        End Function

        ''' <summary>A cell's text: the editor's item text for combo, image combo and lookup columns, else the
        ''' column's DisplayFormat.</summary>
        Friend Function DisplayText(column As GridColumn, value As Object) As String
            If column Is Nothing Then Return If(value Is Nothing, "", value.ToString())
            Return GridControl.EditorDisplayText(column, value)
        End Function

        Friend Sub RaiseCellValueChanging(rowHandle As Integer, column As GridColumn, value As Object)
            RaiseEvent CellValueChanging(Me, New CellValueChangedEventArgs(rowHandle, column, value))
        End Sub

        '--- focus ---------------------------------------------------------------------------------------

        Public Property FocusedRowHandle As Integer
            Get
                Return _focused
            End Get
            Set(value As Integer)
                SetFocus(value, True)
            End Set
        End Property

        ''' <summary>Moves the focus to a row; with clearSelection the selection becomes that row.</summary>
        Friend Sub SetFocus(h As Integer, clearSelection As Boolean)
            If Not IsValidRowHandle(h) Then
                If Display.Count = 0 Then Return
                h = If(h < 0, Display(0), Display(Display.Count - 1))
            End If
            Dim prev = _focused
            _focused = h
            _focusedKey = KeyOf(h)
            If clearSelection OrElse Not IsMultiSelect Then
                selected.Clear()
                If _focusedKey IsNot Nothing Then selected.Add(_focusedKey)
            End If
            GridControl?.FocusChanged(Me)
            If prev <> h Then RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(prev, h))
        End Sub

        Public Property FocusedColumn As GridColumn
            Get
                If _focusedColumn Is Nothing OrElse Not Columns.Contains(_focusedColumn) Then
                    _focusedColumn = Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).FirstOrDefault()
                End If
                Return _focusedColumn
            End Get
            Set(value As GridColumn)
                If value Is _focusedColumn Then Return
                Dim prev = _focusedColumn
                _focusedColumn = value
                GridControl?.FocusChanged(Me)
                RaiseEvent FocusedColumnChanged(Me, New FocusedColumnChangedEventArgs(prev, value))
            End Set
        End Property

        Private Sub MoveTo(displayIndex As Integer)
            If Display.Count = 0 Then Return
            SetFocus(Display(Math.Max(0, Math.Min(Display.Count - 1, displayIndex))), True)
        End Sub

        Public Sub MoveNext()
            MoveTo(Display.IndexOf(_focused) + 1)
        End Sub

        Public Sub MovePrev()
            MoveTo(Math.Max(0, Display.IndexOf(_focused) - 1))
        End Sub

        Public Sub MoveFirst()
            MoveTo(0)
        End Sub

        Public Sub MoveLast()
            MoveTo(Display.Count - 1)
        End Sub

        Public Sub MoveBy(delta As Integer)
            MoveTo(Display.IndexOf(_focused) + delta)
        End Sub

        Public ReadOnly Property IsLastVisibleRow As Boolean
            Get
                Return Display.Count > 0 AndAlso Display(Display.Count - 1) = _focused
            End Get
        End Property

        ''' <summary>The index of the first shown line.</summary>
        Public Property TopRowIndex As Integer
            Get
                Return If(GridControl Is Nothing, 0, GridControl.TopLine)
            End Get
            Set(value As Integer)
                If GridControl IsNot Nothing Then GridControl.TopLine = value
            End Set
        End Property

        '--- selection -----------------------------------------------------------------------------------

        Friend Overridable ReadOnly Property IsMultiSelect As Boolean
            Get
                Return False
            End Get
        End Property

        Public Function IsRowSelected(rowHandle As Integer) As Boolean
            Dim k = KeyOf(rowHandle)
            Return k IsNot Nothing AndAlso selected.Contains(k)
        End Function

        ''' <summary>The selected data rows in display order (the focused row when multi-select is off).</summary>
        Public Function GetSelectedRows() As Integer()
            If Not IsMultiSelect Then Return If(IsDataRow(_focused), {_focused}, New Integer() {})
            Return Enumerable.Range(0, rows.Count).Where(Function(h) selected.Contains(KeyOf(h))).ToArray()
        End Function

        Public ReadOnly Property SelectedRowsCount As Integer
            Get
                Return GetSelectedRows().Length
            End Get
        End Property

        Public Sub SelectRow(rowHandle As Integer)
            Dim k = KeyOf(rowHandle)
            If k Is Nothing Then Return
            If Not IsMultiSelect Then SetFocus(rowHandle, True) : Return
            selected.Add(k)
            GridControl?.InvalidateView(Me)
        End Sub

        Public Sub UnselectRow(rowHandle As Integer)
            Dim k = KeyOf(rowHandle)
            If k IsNot Nothing AndAlso IsMultiSelect Then selected.Remove(k)
            GridControl?.InvalidateView(Me)
        End Sub

        Public Sub SelectRange(startRowHandle As Integer, endRowHandle As Integer)
            Dim a = Display.IndexOf(startRowHandle), b = Display.IndexOf(endRowHandle)
            If a < 0 OrElse b < 0 Then Return
            For i = Math.Min(a, b) To Math.Max(a, b)
                Dim k = KeyOf(Display(i))
                If k IsNot Nothing Then selected.Add(k)
            Next
            GridControl?.InvalidateView(Me)
        End Sub

        Public Sub SelectAll()
            If Not IsMultiSelect Then Return
            For h = 0 To rows.Count - 1
                selected.Add(KeyOf(h))
            Next
            GridControl?.InvalidateView(Me)
        End Sub

        Public Sub ClearSelection()
            selected.Clear()
            GridControl?.InvalidateView(Me)
        End Sub

        ''' <summary>Ends a selection the user is making with the mouse; the selected rows stay.</summary>
        Public Sub CancelSelection()
            GridControl?.InvalidateView(Me)
        End Sub

        ''' <summary>A mouse or key selection on a shown row (Ctrl toggles, Shift selects the range from the focused row).</summary>
        Friend Sub UserSelect(h As Integer, ctrl As Boolean, shift As Boolean)
            If Not IsMultiSelect OrElse Not (ctrl OrElse shift) Then SetFocus(h, True) : Return
            Dim k = KeyOf(h)
            If shift Then
                Dim from = _focused
                selected.Clear()
                SelectRange(from, h)
                Dim keep = selected.ToList()
                SetFocus(h, False)
                selected.UnionWith(keep)
            Else
                If k IsNot Nothing AndAlso Not selected.Remove(k) Then selected.Add(k)
                SetFocus(h, False)
            End If
            GridControl?.InvalidateView(Me)
        End Sub

        '--- editing -------------------------------------------------------------------------------------

        ''' <summary>The user can change this column's cells.</summary>
        Friend Function CanEdit(column As GridColumn) As Boolean
            Return OptionsBehavior.Editable AndAlso Not OptionsBehavior.ReadOnly AndAlso column.OptionsColumn.AllowEdit AndAlso
                Not column.OptionsColumn.ReadOnly AndAlso (column.ColumnEdit Is Nothing OrElse Not column.ColumnEdit.ReadOnly)
        End Function

        ''' <summary>Writes the active cell editor's value into the row.</summary>
        Public Function PostEditor() As Boolean
            Return GridControl Is Nothing OrElse GridControl.PostEditor()
        End Function

        Public Sub CloseEditor()
            GridControl?.PostEditor()
            GridControl?.CloseEditor()
        End Sub

        Public Function UpdateCurrentRow() As Boolean
            Dim ok = PostEditor()
            GetFocusedDataRow()?.EndEdit()
            Return ok
        End Function

        Public Sub ShowEditor()
            GridControl?.ShowEditor()
        End Sub

        Public Sub HideEditor()
            GridControl?.CloseEditor()
        End Sub

        '--- summaries -----------------------------------------------------------------------------------

        ''' <summary>A summary's value over the view's data rows.</summary>
        Friend Function CalcSummary(item As GridSummaryItem, column As GridColumn) As Object
            Dim v As Object = Nothing
            If summaryCache.TryGetValue(item, v) Then Return v
            Dim field = If(item.FieldName <> "", item.FieldName, column?.FieldName)
            Dim vals = Enumerable.Range(0, rows.Count).Select(Function(h) ReadValue(_list(rows(h)), field)).ToList()
            Dim nums = vals.Where(Function(x) x IsNot Nothing AndAlso Not TypeOf x Is DBNull AndAlso IsNumeric(x)).Select(Function(x) CDec(x)).ToList()
            Select Case item.SummaryType
                Case SummaryItemType.Count : v = rows.Count
                Case SummaryItemType.Sum : v = nums.Sum()
                Case SummaryItemType.Min : v = If(nums.Count = 0, Nothing, CObj(nums.Min()))
                Case SummaryItemType.Max : v = If(nums.Count = 0, Nothing, CObj(nums.Max()))
                Case SummaryItemType.Average : v = If(nums.Count = 0, Nothing, CObj(nums.Average()))
                Case Else : v = Nothing
            End Select
            summaryCache(item) = v
            Return v
        End Function

        '--- drawing hooks -------------------------------------------------------------------------------

        ''' <summary>Colours and font of a shown cell; GridView adds its appearances and RowStyle/RowCellStyle.</summary>
        Friend Overridable Sub StyleCell(rowHandle As Integer, column As GridColumn, style As DataGridViewCellStyle, line As Integer)
            If column IsNot Nothing AndAlso column.AppearanceCell.Options.UseBackColor Then style.BackColor = column.AppearanceCell.BackColor
            If column IsNot Nothing AndAlso column.AppearanceCell.Options.UseForeColor Then style.ForeColor = column.AppearanceCell.ForeColor
        End Sub

        Friend Overridable ReadOnly Property ShowFooter As Boolean
            Get
                Return False
            End Get
        End Property

        Friend Overridable ReadOnly Property ShowCaption As Boolean
            Get
                Return False
            End Get
        End Property

        Friend Overridable ReadOnly Property ShowHeaders As Boolean
            Get
                Return True
            End Get
        End Property

        Friend Overridable ReadOnly Property ShowIndicator As Boolean
            Get
                Return True
            End Get
        End Property

        Friend Overridable ReadOnly Property AutoWidth As Boolean
            Get
                Return True
            End Get
        End Property

        Friend Overridable ReadOnly Property RowLineHeight As Integer
            Get
                Return 0
            End Get
        End Property

        Friend Overridable ReadOnly Property IndicatorLineWidth As Integer
            Get
                Return 0
            End Get
        End Property

        Friend Overridable ReadOnly Property AllowUserSort As Boolean
            Get
                Return True
            End Get
        End Property
    End Class

End Namespace
