' Stand-in for DevExpress.XtraGrid.Views.Grid (DevExpress WinForms): GridView with its options, appearances and
' row/cell style events, on plain Windows Forms.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum GridMultiSelectMode
        RowSelect = 0
        CellSelect = 1
        CheckBoxRowSelect = 2
    End Enum

    Public Enum GroupFooterShowMode
        Hidden = 0
        VisibleIfExpanded = 1
        VisibleAlways = 2
    End Enum

    ''' <summary>
    ''' DevExpress's RowCellStyleEventArgs also carries CellValue and other members; this stub gives
    ''' a handler only the row handle, the column and the appearance to change.
    ''' </summary>
    Public Class RowCellStyleEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Appearance As AppearanceObject
        Public Sub New(rowHandle As Integer, column As GridColumn, appearance As AppearanceObject)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Appearance = appearance
        End Sub
    End Class
    Public Delegate Sub RowCellStyleEventHandler(sender As Object, e As RowCellStyleEventArgs)

    ''' <summary>
    ''' DevExpress's RowStyleEventArgs also has HighPriority, which lets row colours win over cell
    ''' appearances; this stub has no such switch, so a handler sees only the row handle and the
    ''' appearance.
    ''' </summary>
    Public Class RowStyleEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Appearance As AppearanceObject
        Public Sub New(rowHandle As Integer, appearance As AppearanceObject)
            Me.RowHandle = rowHandle
            Me.Appearance = appearance
        End Sub
    End Class
    Public Delegate Sub RowStyleEventHandler(sender As Object, e As RowStyleEventArgs)

    Public Class GridViewAppearances
        Public ReadOnly Property Row As New AppearanceObject
        Public ReadOnly Property OddRow As New AppearanceObject
        Public ReadOnly Property EvenRow As New AppearanceObject
        Public ReadOnly Property FocusedRow As New AppearanceObject
        Public ReadOnly Property SelectedRow As New AppearanceObject
        Public ReadOnly Property HideSelectionRow As New AppearanceObject
        Public ReadOnly Property HeaderPanel As New AppearanceObject
        Public ReadOnly Property ViewCaption As New AppearanceObject
        Public ReadOnly Property FooterPanel As New AppearanceObject
        Public ReadOnly Property GroupRow As New AppearanceObject
    End Class

    Public Class GridOptionsView
        Friend Owner As GridView
        Private _footer As Boolean, _caption As Boolean, _autoWidth As Boolean = True, _indicator As Boolean = True, _headers As Boolean = True
        Public Property ShowGroupPanel As Boolean = True
        Public Property EnableAppearanceOddRow As Boolean
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property ShowDetailButtons As Boolean = True
        Public Property ShowAutoFilterRow As Boolean
        Public Property ShowPreview As Boolean
        Public Property AutoCalcPreviewLineCount As Boolean
        Public Property ShowFilterPanelMode As ShowFilterPanelMode
        Public Property ShowHorzLines As Boolean = True
        Public Property ShowVertLines As Boolean = True
        Public Property ShowFooter As Boolean
            Get
                Return _footer
            End Get
            Set(value As Boolean)
                _footer = value : Owner?.OnColumnChanged(True)
            End Set
        End Property
        Public Property ShowViewCaption As Boolean
            Get
                Return _caption
            End Get
            Set(value As Boolean)
                _caption = value : Owner?.OnColumnChanged(True)
            End Set
        End Property
        Public Property ColumnAutoWidth As Boolean
            Get
                Return _autoWidth
            End Get
            Set(value As Boolean)
                _autoWidth = value : Owner?.OnColumnChanged(True)
            End Set
        End Property
        Public Property ShowIndicator As Boolean
            Get
                Return _indicator
            End Get
            Set(value As Boolean)
                _indicator = value : Owner?.OnColumnChanged(True)
            End Set
        End Property
        Public Property ShowColumnHeaders As Boolean
            Get
                Return _headers
            End Get
            Set(value As Boolean)
                _headers = value : Owner?.OnColumnChanged(True)
            End Set
        End Property
    End Class

    Public Class GridOptionsSelection
        Friend Owner As GridView
        Private _multi As Boolean
        ''' <summary>Several rows can be selected (Ctrl/Shift + click, SelectRow, SelectAll).</summary>
        Public Property MultiSelect As Boolean
            Get
                Return _multi
            End Get
            Set(value As Boolean)
                _multi = value
                If Not value Then Owner?.ClearSelection()
            End Set
        End Property
        Public Property MultiSelectMode As GridMultiSelectMode
        Public Property EnableAppearanceHideSelection As Boolean = True
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property EnableAppearanceFocusedRow As Boolean = True
        Public Property UseIndicatorForSelection As Boolean = True
    End Class

    Public Class GridOptionsNavigation
        Public Property AutoFocusNewRow As Boolean
        Public Property EnterMoveNextColumn As Boolean
    End Class

    Public Class GridOptionsCustomization
        Public Property AllowFilter As Boolean = True
        Public Property AllowSort As Boolean = True
        Public Property AllowGroup As Boolean = True
        Public Property AllowColumnMoving As Boolean = True
        Public Property AllowQuickHideColumns As Boolean = True
        Public Property AllowColumnResizing As Boolean = True
    End Class

    ''' <summary>The grid's table view: rows and columns, groups, footer summaries and style events.</summary>
    Public Class GridView
        Inherits ColumnView

        Private _rowHeight As Integer = -1, _indicatorWidth As Integer = -1
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public ReadOnly Property OptionsView As New GridOptionsView With {.Owner = Me}
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection With {.Owner = Me}
        Public ReadOnly Property OptionsNavigation As New GridOptionsNavigation
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization
        Public Property GroupRowHeight As Integer = -1
        Public Property GroupFooterShowMode As GroupFooterShowMode = GroupFooterShowMode.VisibleIfExpanded
        Public Property GroupFormat As String = "{0}: [#image]{1} {2}"
        Public Property ColumnPanelRowHeight As Integer = -1
        Public Property ViewCaptionHeight As Integer = -1
        Public Property PreviewFieldName As String = ""
        Public Property PreviewIndent As Integer = -1

        ''' <summary>Colours and font of a whole row (e.RowHandle); set e.Appearance.</summary>
        Public Event RowStyle As RowStyleEventHandler
        ''' <summary>Colours of one cell (e.RowHandle, e.Column); set e.Appearance.</summary>
        Public Event RowCellStyle As RowCellStyleEventHandler

        Public Sub New()
        End Sub

        Public Property RowHeight As Integer
            Get
                Return _rowHeight
            End Get
            Set(value As Integer)
                _rowHeight = value : OnColumnChanged(True)
            End Set
        End Property

        Public Property IndicatorWidth As Integer
            Get
                Return _indicatorWidth
            End Get
            Set(value As Integer)
                _indicatorWidth = value : OnColumnChanged(True)
            End Set
        End Property

        Friend Overrides ReadOnly Property IsMultiSelect As Boolean
            Get
                Return OptionsSelection.MultiSelect
            End Get
        End Property

        ''' <summary>Sizes the shown columns to their contents.</summary>
        Public Sub BestFitColumns()
            GridControl?.BestFit(Me)
        End Sub

        ''' <summary>Master-detail rows are not shown by this stand-in; the call leaves the view as it is.</summary>
        Public Sub ExpandMasterRow(rowHandle As Integer, relationName As String)
        End Sub

        Friend Overrides Sub StyleCell(rowHandle As Integer, column As GridColumn, style As DataGridViewCellStyle, line As Integer)
            Dim a As New AppearanceObject
            If Appearance.Row.Options.UseBackColor Then a.BackColor = Appearance.Row.BackColor
            If Appearance.Row.Options.UseForeColor Then a.ForeColor = Appearance.Row.ForeColor
            If Appearance.Row.Options.UseFont Then a.Font = Appearance.Row.Font
            ' Only the odd-row appearance is applied here: EvenRow and EnableAppearanceEvenRow are
            ' not read in this method, whereas DevExpress paints even rows with Appearance.EvenRow
            ' when that option is on.
            If OptionsView.EnableAppearanceOddRow AndAlso line Mod 2 = 1 AndAlso Appearance.OddRow.Options.UseBackColor Then a.BackColor = Appearance.OddRow.BackColor
            If column IsNot Nothing AndAlso column.AppearanceCell.Options.UseBackColor Then a.BackColor = column.AppearanceCell.BackColor
            If column IsNot Nothing AndAlso column.AppearanceCell.Options.UseForeColor Then a.ForeColor = column.AppearanceCell.ForeColor
            RaiseEvent RowStyle(Me, New RowStyleEventArgs(rowHandle, a))
            If column IsNot Nothing Then RaiseEvent RowCellStyle(Me, New RowCellStyleEventArgs(rowHandle, column, a))
            If Not a.BackColor.IsEmpty Then style.BackColor = a.BackColor
            If Not a.ForeColor.IsEmpty Then style.ForeColor = a.ForeColor : style.SelectionForeColor = a.ForeColor
            If a.Font IsNot Nothing Then style.Font = a.Font
            If IsMultiSelect AndAlso IsRowSelected(rowHandle) Then
                style.BackColor = If(Appearance.SelectedRow.Options.UseBackColor, Appearance.SelectedRow.BackColor, Color.FromArgb(200, 220, 245))
            End If
            Dim focusBack = If(Appearance.FocusedRow.Options.UseBackColor, Appearance.FocusedRow.BackColor, SystemColors.Highlight)
            If Not OptionsSelection.EnableAppearanceFocusedRow Then focusBack = style.BackColor
            style.SelectionBackColor = focusBack
            If Appearance.FocusedRow.Options.UseForeColor Then
                style.SelectionForeColor = Appearance.FocusedRow.ForeColor
            ElseIf a.ForeColor.IsEmpty Then
                style.SelectionForeColor = If(focusBack.GetBrightness() < 0.6, Color.White, Color.Black)
            End If
        End Sub

        Friend Overrides ReadOnly Property ShowFooter As Boolean
            Get
                Return OptionsView.ShowFooter
            End Get
        End Property

        Friend Overrides ReadOnly Property ShowCaption As Boolean
            Get
                Return OptionsView.ShowViewCaption
            End Get
        End Property

        Friend Overrides ReadOnly Property ShowHeaders As Boolean
            Get
                Return OptionsView.ShowColumnHeaders
            End Get
        End Property

        Friend Overrides ReadOnly Property ShowIndicator As Boolean
            Get
                Return OptionsView.ShowIndicator
            End Get
        End Property

        Friend Overrides ReadOnly Property AutoWidth As Boolean
            Get
                Return OptionsView.ColumnAutoWidth
            End Get
        End Property

        Friend Overrides ReadOnly Property RowLineHeight As Integer
            Get
                Return _rowHeight
            End Get
        End Property

        Friend Overrides ReadOnly Property IndicatorLineWidth As Integer
            Get
                Return _indicatorWidth
            End Get
        End Property

        Friend Overrides ReadOnly Property AllowUserSort As Boolean
            Get
                Return OptionsCustomization.AllowSort
            End Get
        End Property
    End Class

End Namespace

