' Stand-in for DevExpress.XtraGrid.Columns and the grid's summary items (DevExpress WinForms), on plain Windows Forms.
Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Columns

    Public Enum FixedStyle
        None = 0
        Left = 1
        Right = 2
    End Enum

    Public Enum FilterPopupMode
        [Default] = 0
        List = 1
        CheckedList = 2
    End Enum

    Public Class OptionsColumn
        Friend Owner As GridColumn
        Private _allowEdit As Boolean = True, _readOnly As Boolean
        Public Property AllowEdit As Boolean
            Get
                Return _allowEdit
            End Get
            Set(value As Boolean)
                _allowEdit = value : Owner?.Changed(False)
            End Set
        End Property
        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value : Owner?.Changed(False)
            End Set
        End Property
        Public Property AllowFocus As Boolean = True
        Public Property TabStop As Boolean = True
        Public Property AllowSort As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowMerge As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowGroup As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class OptionsColumnFilter
        Public Property FilterPopupMode As FilterPopupMode
        Public Property AllowFilter As Boolean = True
        Public Property AllowAutoFilter As Boolean = True
    End Class

    ''' <summary>A grid column bound to a field of the view's rows by FieldName.</summary>
    Public Class GridColumn
        Inherits Component

        Friend _view As ColumnView
        Private _caption As String = "", _fieldName As String = "", _visible As Boolean, _visibleIndex As Integer = -1
        Private _width As Integer = 75, _fixed As FixedStyle, _edit As DevExpress.XtraEditors.Repository.RepositoryItem
        Private _sortOrder As ColumnSortOrder, _groupIndex As Integer = -1
        Friend SortStamp As Integer

        Public ReadOnly Property OptionsColumn As New OptionsColumn With {.Owner = Me}
        Public ReadOnly Property OptionsFilter As New OptionsColumnFilter
        Public ReadOnly Property AppearanceHeader As New AppearanceObjectEx
        Public ReadOnly Property AppearanceCell As New AppearanceObjectEx
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property Summary As New GridColumnSummaryItemCollection(Me)
        Public Property Name As String = ""
        Public Property CustomizationCaption As String = ""
        Public Property MinWidth As Integer = 20
        Public Property MaxWidth As Integer
        Public Property Tag As Object

        Public Sub New()
            AddHandler AppearanceCell.Changed, Sub() Changed(False)
        End Sub

        Public ReadOnly Property View As ColumnView
            Get
                Return _view
            End Get
        End Property

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "") : Changed(True)
            End Set
        End Property

        Public Property FieldName As String
            Get
                Return _fieldName
            End Get
            Set(value As String)
                _fieldName = If(value, "") : Changed(True)
            End Set
        End Property

        ''' <summary>Shown when Visible; setting VisibleIndex to -1 hides it, and a VisibleIndex shows it.</summary>
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If _visible = value Then Return
                _visible = value
                If value AndAlso _visibleIndex < 0 Then _visibleIndex = If(_view Is Nothing, 0, _view.Columns.VisibleCount)
                If Not value Then _visibleIndex = -1
                Changed(True)
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(value As Integer)
                ' The index is stored as given, and other columns are not renumbered, so two
                ' columns can hold the same VisibleIndex. DevExpress instead moves the column to
                ' that position and shifts the other visible columns.
                _visibleIndex = value
                _visible = value >= 0
                Changed(True)
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = value : Changed(True)
            End Set
        End Property

        Public Property Fixed As FixedStyle
            Get
                Return _fixed
            End Get
            Set(value As FixedStyle)
                _fixed = value : Changed(True)
            End Set
        End Property

        ''' <summary>The in-place editor of this column's cells.</summary>
        Public Property ColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
            Get
                Return _edit
            End Get
            Set(value As DevExpress.XtraEditors.Repository.RepositoryItem)
                _edit = value : Changed(True)
            End Set
        End Property

        Public Property SortOrder As ColumnSortOrder
            Get
                Return _sortOrder
            End Get
            Set(value As ColumnSortOrder)
                _sortOrder = value
                SortStamp = If(value = ColumnSortOrder.None, 0, NextStamp())
                _view?.OnDataLayoutChanged()
                Changed(False)
            End Set
        End Property

        Public Property GroupIndex As Integer
            Get
                Return _groupIndex
            End Get
            Set(value As Integer)
                _groupIndex = value
                If value >= 0 AndAlso _sortOrder = ColumnSortOrder.None Then _sortOrder = ColumnSortOrder.Ascending : SortStamp = NextStamp()
                _view?.OnDataLayoutChanged()
                Changed(True)
            End Set
        End Property

        ''' <summary>The column's data cannot be changed (its own option, or the view is not editable).</summary>
        Public ReadOnly Property [ReadOnly] As Boolean
            Get
                Return OptionsColumn.ReadOnly OrElse (_view IsNot Nothing AndAlso Not _view.OptionsBehavior.Editable)
            End Get
        End Property

        Public ReadOnly Property AbsoluteIndex As Integer
            Get
                Return If(_view Is Nothing, -1, _view.Columns.IndexOf(Me))
            End Get
        End Property

        ''' <summary>The footer text of the column's summaries for the view's current rows.</summary>
        Public ReadOnly Property SummaryText As String
            Get
                If _view Is Nothing Then Return ""
                Return String.Join("  ", Summary.Select(Function(s) s.GetDisplayText(_view.CalcSummary(s, Me))))
            End Get
        End Property

        Private Shared stamp As Integer
        Friend Shared Function NextStamp() As Integer
            stamp += 1
            Return stamp
        End Function

        Friend Sub Changed(relayout As Boolean)
            _view?.OnColumnChanged(relayout)
        End Sub

        Public Overrides Function ToString() As String
            Return If(_caption <> "", _caption, _fieldName)
        End Function
    End Class

    Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)
        Private ReadOnly view As ColumnView

        Public Sub New(view As ColumnView)
            Me.view = view
        End Sub

        Public Sub AddRange(columns As GridColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub

        ''' <summary>Adds a new column for the field (shown) and returns it.</summary>
        Public Overloads Function AddField(fieldName As String) As GridColumn
            Dim c As New GridColumn With {.FieldName = fieldName}
            Add(c)
            ' The new column is made visible here. In DevExpress, AddField leaves the new column
            ' hidden, and AddVisible is the call that shows it.
            c.Visible = True
            Return c
        End Function

        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return ColumnByFieldName(fieldName)
            End Get
        End Property

        Public Function ColumnByFieldName(fieldName As String) As GridColumn
            Return Me.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Function ColumnByName(name As String) As GridColumn
            Return Me.FirstOrDefault(Function(c) c.Name = name)
        End Function

        Friend ReadOnly Property VisibleCount As Integer
            Get
                Return Enumerable.Count(Me, Function(c) c.Visible)
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            item._view = view
            MyBase.InsertItem(index, item)
            view.OnColumnChanged(True)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index)._view = Nothing
            MyBase.RemoveItem(index)
            view.OnColumnChanged(True)
        End Sub

        Protected Overrides Sub ClearItems()
            For Each c In Me
                c._view = Nothing
            Next
            MyBase.ClearItems()
            view.OnColumnChanged(True)
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As GridColumn)
            item._view = view
            MyBase.SetItem(index, item)
            view.OnColumnChanged(True)
        End Sub
    End Class

    ''' <summary>A sort the designer sets on a view: column and direction.</summary>
    Public Class GridColumnSortInfo
        Public Property Column As GridColumn
        Public Property SortOrder As ColumnSortOrder
        Public Sub New(column As GridColumn, sortOrder As ColumnSortOrder)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub
    End Class

    Public Class GridColumnSortInfoCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumnSortInfo)
        Private ReadOnly view As ColumnView

        Public Sub New(view As ColumnView)
            Me.view = view
        End Sub

        Public Sub AddRange(items As GridColumnSortInfo())
            For Each i In items
                Add(i)
            Next
        End Sub

        ''' <summary>
        ''' Only adding an entry writes the column's SortOrder, and clearing the collection resets
        ''' it. Removing or replacing a single entry leaves that column sorted. In DevExpress,
        ''' SortInfo and each column's SortOrder stay in step on every change.
        ''' </summary>
        Protected Overrides Sub InsertItem(index As Integer, item As GridColumnSortInfo)
            MyBase.InsertItem(index, item)
            If item.Column IsNot Nothing Then item.Column.SortOrder = item.SortOrder
        End Sub

        Protected Overrides Sub ClearItems()
            For Each i In Me
                If i.Column IsNot Nothing Then i.Column.SortOrder = ColumnSortOrder.None
            Next
            MyBase.ClearItems()
        End Sub
    End Class

    Public Class GridColumnSummaryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridSummaryItem)
        Private ReadOnly column As GridColumn

        Public Sub New(column As GridColumn)
            Me.column = column
        End Sub

        Public Sub AddRange(items As GridSummaryItem())
            For Each i In items
                Add(i)
            Next
        End Sub

        Public Overloads Function Add(type As SummaryItemType, fieldName As String, displayFormat As String) As GridColumnSummaryItem
            Dim s As New GridColumnSummaryItem(type, fieldName, displayFormat)
            Add(s)
            Return s
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As GridSummaryItem)
            MyBase.InsertItem(index, item)
            column.Changed(False)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            column.Changed(False)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid

    ''' <summary>A footer summary: its kind, field (the column's own when empty) and display format.</summary>
    Public Class GridSummaryItem
        Public Property SummaryType As SummaryItemType = SummaryItemType.None
        Public Property FieldName As String = ""
        Public Property DisplayFormat As String = ""
        Public Property Tag As Object

        Public Sub New()
        End Sub
        Public Sub New(summaryType As SummaryItemType)
            Me.SummaryType = summaryType
        End Sub
        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String)
            Me.SummaryType = summaryType
            Me.FieldName = If(fieldName, "")
            Me.DisplayFormat = If(displayFormat, "")
        End Sub

        Public Function GetDisplayText(value As Object) As String
            If SummaryType = SummaryItemType.None OrElse value Is Nothing Then Return ""
            Dim fmt As String = If(DisplayFormat <> "", DisplayFormat, If(SummaryType = SummaryItemType.Count, "{0}", "{0:0.##}"))
            Try
                Return String.Format(fmt, value)
            Catch ex As FormatException
                Return value.ToString()
            End Try
        End Function
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem
        Public Sub New()
        End Sub
        Public Sub New(summaryType As SummaryItemType)
            MyBase.New(summaryType)
        End Sub
        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
        End Sub
    End Class

End Namespace
