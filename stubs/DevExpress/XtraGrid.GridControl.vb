' Stand-in for DevExpress.XtraGrid.GridControl (DevExpress WinForms), on plain Windows Forms: the main view's
' rows are drawn by a virtual-mode DataGridView (a card view's by a CardSurface), with a find box, a caption and a
' summary footer; cells are edited by the DataGridView's text box and check box, or by the column's repository
' item's own editor.
Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid

    Public Class ViewCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseView)
        Public Sub AddRange(views As BaseView())
            For Each v In views
                If Not Contains(v) Then Add(v)
            Next
        End Sub
    End Class

    Public Class RepositoryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RepositoryItem)
        Public Sub AddRange(items As RepositoryItem())
            For Each i In items
                If Not Contains(i) Then Add(i)
            Next
        End Sub
    End Class

    Public Class GridControlNavigator
        Public Property Margin As Padding
        Public Property Visible As Boolean
    End Class

    ''' <summary>A grid showing its MainView's rows of DataSource (DataTable, DataView or JArray).</summary>
    Public Class GridControl
        Inherits Control
        Implements ISupportInitialize

        Public Const InvalidRowHandle As Integer = Integer.MinValue
        Public Const NewItemRowHandle As Integer = Integer.MinValue + 1
        Public Const AutoFilterRowHandle As Integer = Integer.MinValue + 2

        Private _view As BaseView
        Private _source As Object
        Private initCount As Integer
        Private syncPending As Boolean
        Friend ReadOnly Surface As GridSurface
        Private cards As Views.Card.CardSurface
        Private ReadOnly footer As FooterBar
        Private ReadOnly captionLabel As Label
        Private ReadOnly findPanel As Panel
        Private ReadOnly findBox As TextBox

        Public ReadOnly Property ViewCollection As New ViewCollection
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection
        ''' <summary>
        ''' Nothing in this grid reads this look-and-feel object, so its skin and style settings do
        ''' not change the drawing, unlike DevExpress, where the grid is painted by its look and
        ''' feel.
        ''' </summary>
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public ReadOnly Property EmbeddedNavigator As New GridControlNavigator
        ''' <summary>
        ''' This flag and the EmbeddedNavigator's Margin and Visible are only stored and no
        ''' navigator is ever drawn, unlike DevExpress, where setting UseEmbeddedNavigator to true
        ''' shows a record navigator at the grid's bottom edge.
        ''' </summary>
        Public Property UseEmbeddedNavigator As Boolean

        Public Sub New()
            Surface = New GridSurface(Me) With {.Dock = DockStyle.Fill}
            footer = New FooterBar(Me) With {.Dock = DockStyle.Bottom, .Height = 24, .Visible = False}
            captionLabel = New Label With {.Dock = DockStyle.Top, .Height = 24, .Visible = False, .TextAlign = ContentAlignment.MiddleCenter, .BackColor = SystemColors.Control}
            findBox = New TextBox With {.Location = New Point(44, 4), .Width = 220}
            findPanel = New Panel With {.Dock = DockStyle.Top, .Height = 30, .Visible = False}
            findPanel.Controls.Add(New Label With {.Text = "查找", .Location = New Point(6, 7), .AutoSize = True})
            findPanel.Controls.Add(findBox)
            AddHandler findBox.TextChanged, Sub() If TypeOf _view Is ColumnView Then DirectCast(_view, ColumnView).FindFilterText = findBox.Text
            Controls.Add(Surface)
            Controls.Add(footer)
            Controls.Add(findPanel)
            Controls.Add(captionLabel)
            Size = New Size(400, 200)
        End Sub

        '--- views and data ----------------------------------------------------------------------------

        ''' <summary>The view that shows the data; a GridView is made when none is set.</summary>
        Public Property MainView As BaseView
            Get
                Return _view
            End Get
            Set(value As BaseView)
                If _view Is value Then Return
                PostEditor()
                CloseEditor()
                _view = value
                If value Is Nothing Then Return
                If Not ViewCollection.Contains(value) Then ViewCollection.Add(value)
                value.GridControl = Me
                If _source IsNot Nothing Then value.SetDataSource(_source)
                ViewChanged(True)
            End Set
        End Property

        Public ReadOnly Property DefaultView As BaseView
            Get
                If _view Is Nothing Then MainView = New GridView()
                Return _view
            End Get
        End Property

        ''' <summary>A DataTable, DataView, DataSet (its first table), JArray or other list.</summary>
        Public Overridable Property DataSource As Object
            Get
                Return _source
            End Get
            Set(value As Object)
                PostEditor()
                CloseEditor()
                _source = value
                DefaultView.SetDataSource(value)
            End Set
        End Property

        ''' <summary>Re-reads the data source into the view.</summary>
        Public Overridable Sub RefreshDataSource()
            _view?.RefreshData()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initCount = Math.Max(0, initCount - 1)
            If initCount = 0 Then ViewChanged(True)
        End Sub

        Public Sub ForceInitialize()
            SyncNow()
        End Sub

        ''' <summary>The form's auto-scaling scales the views' set row and column header heights too, as the real control's do.</summary>
        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
            MyBase.ScaleControl(factor, specified)
            If (specified And BoundsSpecified.Height) = 0 Then Return
            For Each gv In ViewCollection.OfType(Of GridView)()
                If gv.RowHeight > 0 Then gv.RowHeight = CInt(gv.RowHeight * factor.Height)
                If gv.ColumnPanelRowHeight > 0 Then gv.ColumnPanelRowHeight = CInt(gv.ColumnPanelRowHeight * factor.Height)
            Next
        End Sub

        '--- view -> screen ----------------------------------------------------------------------------

        ''' <summary>The view's columns or options changed: the shown grid is rebuilt (once, when the UI is idle).</summary>
        Friend Sub ViewChanged(relayout As Boolean)
            If initCount > 0 Then Return
            If Not relayout Then Surface.RefreshColumnStates() : Return
            If syncPending Then Return
            syncPending = True
            If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf SyncNow))
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If syncPending Then BeginInvoke(New MethodInvoker(AddressOf SyncNow))
        End Sub

        Private Sub SyncNow()
            syncPending = False
            Dim v = TryCast(_view, ColumnView)
            captionLabel.Visible = v IsNot Nothing AndAlso v.ShowCaption
            If v IsNot Nothing Then captionLabel.Text = v.ViewCaption
            Dim gv = TryCast(_view, GridView)
            If gv IsNot Nothing Then gv.Appearance.ViewCaption.ApplyTo(captionLabel)
            ' The caption band and the footer are as compact as the real control's: their text height and a small margin.
            captionLabel.Height = If(gv IsNot Nothing AndAlso gv.ViewCaptionHeight > 0, gv.ViewCaptionHeight, captionLabel.Font.Height + 4)
            footer.Height = Font.Height + 8
            findPanel.Visible = v IsNot Nothing AndAlso v.OptionsFind.AlwaysVisible
            footer.Visible = v IsNot Nothing AndAlso v.ShowFooter
            Dim card = TryCast(_view, Views.Card.CardView)
            Surface.Visible = card Is Nothing
            Surface.Build(If(card Is Nothing, v, Nothing))
            If card IsNot Nothing AndAlso cards Is Nothing Then
                ' made for a card view only, in the table's place in the docking order
                cards = New Views.Card.CardSurface(Me) With {.Dock = DockStyle.Fill}
                Controls.Add(cards)
                Controls.SetChildIndex(cards, Controls.GetChildIndex(Surface))
            End If
            cards?.Build(card)
            footer.Invalidate()
        End Sub

        Friend Sub RowsChanged(view As ColumnView)
            If view IsNot _view OrElse syncPending OrElse initCount > 0 Then Return
            Surface.SyncRows()
            cards?.SyncRows()
            footer.Invalidate()
        End Sub

        Friend Sub FocusChanged(view As ColumnView)
            If view IsNot _view OrElse syncPending Then Return
            Surface.SyncCurrent()
            Surface.Invalidate()
            cards?.Invalidate()
        End Sub

        Friend Sub InvalidateView(view As ColumnView)
            If view IsNot _view Then Return
            Surface.Invalidate()
            cards?.Invalidate()
            footer.Invalidate()
        End Sub

        Friend Property TopLine As Integer
            Get
                Return If(Surface.RowCount > 0, Math.Max(0, Surface.FirstDisplayedScrollingRowIndex), 0)
            End Get
            Set(value As Integer)
                If Surface.RowCount > 0 Then Surface.FirstDisplayedScrollingRowIndex = Math.Max(0, Math.Min(Surface.RowCount - 1, value))
            End Set
        End Property

        Friend Sub BestFit(view As ColumnView)
            If view Is _view Then SyncNow() : Surface.BestFit()
        End Sub

        Friend Function PostEditor() As Boolean
            Return Surface.PostEditor()
        End Function

        Friend Sub CloseEditor()
            Surface.CloseEditor()
        End Sub

        Friend Sub ShowEditor()
            Surface.ShowEditor()
        End Sub

        Friend Sub RaiseClick(e As EventArgs)
            OnClick(e)
        End Sub

        Friend Sub RaiseDoubleClick(e As EventArgs)
            OnDoubleClick(e)
        End Sub

        Friend Sub RaiseMouse(kind As Integer, e As MouseEventArgs)
            Select Case kind
                Case 0 : OnMouseDown(e)
                Case 1 : OnMouseUp(e)
                Case Else : OnMouseClick(e)
            End Select
        End Sub

        Friend Sub RaiseKeyDown(e As KeyEventArgs)
            OnKeyDown(e)
        End Sub

        ''' <summary>A cell's text: the repository item's text for its value, else the column's DisplayFormat.</summary>
        Friend Shared Function EditorDisplayText(column As GridColumn, value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            If column.DisplayFormat.FormatString <> "" Then
                If column.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime AndAlso TypeOf value Is String Then
                    Dim d As Date
                    If Date.TryParse(CStr(value), d) Then value = d
                End If
                If column.ColumnEdit Is Nothing OrElse TypeOf column.ColumnEdit Is RepositoryItemTextEdit AndAlso
                        Not TypeOf column.ColumnEdit Is RepositoryItemComboBox AndAlso Not TypeOf column.ColumnEdit Is RepositoryItemLookUpEditBase Then
                    Try
                        Return column.DisplayFormat.GetDisplayText(value)
                    Catch ex As FormatException
                    End Try
                End If
            End If
            If column.ColumnEdit IsNot Nothing Then Return column.ColumnEdit.GetDisplayText(value)
            If TypeOf value Is Date Then
                Dim d = CDate(value)
                Return If(d.TimeOfDay = TimeSpan.Zero, d.ToString("yyyy-MM-dd"), d.ToString("yyyy-MM-dd HH:mm:ss"))
            End If
            Return value.ToString()
        End Function
    End Class

    ''' <summary>The summary footer under the rows, aligned with the shown columns.</summary>
    Friend Class FooterBar
        Inherits Control
        Private ReadOnly grid As GridControl

        Public Sub New(grid As GridControl)
            Me.grid = grid
            DoubleBuffered = True
            BackColor = SystemColors.Control
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim s = grid.Surface
            For i = 0 To s.ColumnCount - 1
                Dim col = TryCast(s.Columns(i).Tag, GridColumn)
                If col Is Nothing OrElse col.Summary.Count = 0 Then Continue For
                Dim r = s.GetColumnDisplayRectangle(i, False)
                If r.Width <= 0 Then Continue For
                Dim box As New Rectangle(r.X + 1, 2, r.Width - 3, Height - 5)
                ControlPaint.DrawBorder3D(e.Graphics, box, Border3DStyle.SunkenOuter)
                TextRenderer.DrawText(e.Graphics, col.SummaryText, Font, Rectangle.Inflate(box, -2, 0), ForeColor,
                                      TextFormatFlags.Right Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            Next
        End Sub
    End Class

    ''' <summary>The DataGridView that draws the view: one line per shown row (group rows span the line).</summary>
    Friend Class GridSurface
        Inherits DataGridView

        Private ReadOnly grid As GridControl
        Private view As ColumnView
        Private syncing As Boolean
        Private userMoving As Boolean
        Private editor As BaseEdit
        Private editorHandle As Integer
        Private editorColumn As GridColumn
        Private textBox As Control
        Private Const ButtonWidth As Integer = 18

        Public Sub New(grid As GridControl)
            Me.grid = grid
            VirtualMode = True
            DoubleBuffered = True
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            AllowUserToResizeRows = False
            AllowUserToOrderColumns = True
            AutoGenerateColumns = False
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
            MultiSelect = False
            EditMode = DataGridViewEditMode.EditProgrammatically
            BackgroundColor = SystemColors.Window
            BorderStyle = BorderStyle.None
            RowHeadersWidth = 24
            ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
            ColumnHeadersHeight = 26
            RowTemplate.Height = 22
        End Sub

        Private Function ColumnAt(index As Integer) As GridColumn
            Return If(index >= 0 AndAlso index < ColumnCount, TryCast(Columns(index).Tag, GridColumn), Nothing)
        End Function

        Private Function HandleAt(line As Integer) As Integer
            Return If(view IsNot Nothing AndAlso line >= 0 AndAlso line < view.Display.Count, view.Display(line), GridControl.InvalidRowHandle)
        End Function

        '--- building --------------------------------------------------------------------------------

        ''' <summary>Shown columns: Fixed Left first, then by VisibleIndex, Fixed Right last.</summary>
        Private Shared Function ShownColumns(v As ColumnView) As List(Of GridColumn)
            Dim banded = TryCast(v, DevExpress.XtraGrid.Views.BandedGrid.BandedGridView)
            If banded IsNot Nothing Then Return banded.ShownColumns()
            Return v.Columns.Where(Function(c) c.Visible AndAlso c.GroupIndex < 0).
                OrderBy(Function(c) If(c.Fixed = FixedStyle.Left, 0, If(c.Fixed = FixedStyle.Right, 2, 1))).
                ThenBy(Function(c) c.VisibleIndex).ThenBy(Function(c) v.Columns.IndexOf(c)).ToList()
        End Function

        Friend Sub Build(v As ColumnView)
            CloseEditor()
            syncing = True
            Try
                view = v
                Rows.Clear()
                Columns.Clear()
                If v Is Nothing Then Return
                RowHeadersVisible = v.ShowIndicator
                If v.IndicatorLineWidth > 0 Then RowHeadersWidth = Math.Max(4, v.IndicatorLineWidth)
                ColumnHeadersVisible = v.ShowHeaders
                Dim gv = TryCast(v, GridView)
                If gv IsNot Nothing AndAlso gv.Appearance.HeaderPanel.Options.UseFont Then ColumnHeadersDefaultCellStyle.Font = gv.Appearance.HeaderPanel.Font
                If gv IsNot Nothing AndAlso gv.Appearance.Row.Options.UseFont Then DefaultCellStyle.Font = gv.Appearance.Row.Font
                ' Row and header heights are the view's when set, else the real control's compact defaults: text height and a small margin.
                RowTemplate.Height = If(v.RowLineHeight > 0, v.RowLineHeight, If(DefaultCellStyle.Font, Font).Height + 5)
                ColumnHeadersHeight = If(gv IsNot Nothing AndAlso gv.ColumnPanelRowHeight > 0, gv.ColumnPanelRowHeight, If(ColumnHeadersDefaultCellStyle.Font, Font).Height + 4)
                ScrollBars = ShownScrollBars(v)
                AutoSizeColumnsMode = If(v.AutoWidth, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
                For Each c In ShownColumns(v)
                    Dim dc As DataGridViewColumn
                    If TypeOf c.ColumnEdit Is RepositoryItemCheckEdit Then
                        dc = New DataGridViewCheckBoxColumn With {.ThreeState = False, .ValueType = GetType(Boolean)}
                    Else
                        dc = New DataGridViewTextBoxColumn With {.ValueType = GetType(Object)}
                    End If
                    dc.Tag = c
                    dc.Name = If(c.Name <> "", c.Name, c.FieldName)
                    dc.HeaderText = c.Caption
                    dc.SortMode = DataGridViewColumnSortMode.Programmatic
                    dc.MinimumWidth = Math.Max(2, Math.Min(c.MinWidth, c.Width))
                    dc.Width = Math.Max(dc.MinimumWidth, c.Width)
                    dc.FillWeight = Math.Max(1, c.Width)
                    dc.Frozen = c.Fixed = FixedStyle.Left
                    If c.AppearanceHeader.Options.UseTextOptions Then dc.HeaderCell.Style.Alignment = ToCellAlignment(c.AppearanceHeader.TextOptions.HAlignment)
                    If c.AppearanceHeader.Options.UseForeColor Then dc.HeaderCell.Style.ForeColor = c.AppearanceHeader.ForeColor
                    If c.AppearanceCell.Options.UseTextOptions Then dc.DefaultCellStyle.Alignment = ToCellAlignment(c.AppearanceCell.TextOptions.HAlignment)
                    Columns.Add(dc)
                Next
                RefreshColumnStates()
            Finally
                syncing = False
            End Try
            SyncRows()
        End Sub

        ''' <summary>A scroll bar the view's HorzScrollVisibility / VertScrollVisibility set to Never is not shown; otherwise
        ''' it shows only when the columns are wider (the rows taller) than the grid.</summary>
        Private Shared Function ShownScrollBars(v As ColumnView) As System.Windows.Forms.ScrollBars
            Dim horz = v.HorzScrollVisibility <> ScrollVisibility.Never, vert = v.VertScrollVisibility <> ScrollVisibility.Never
            Return If(horz, If(vert, System.Windows.Forms.ScrollBars.Both, System.Windows.Forms.ScrollBars.Horizontal),
                      If(vert, System.Windows.Forms.ScrollBars.Vertical, System.Windows.Forms.ScrollBars.None))
        End Function

        Private Shared Function ToCellAlignment(h As DevExpress.Utils.HorzAlignment) As DataGridViewContentAlignment
            Select Case h
                Case DevExpress.Utils.HorzAlignment.Center : Return DataGridViewContentAlignment.MiddleCenter
                Case DevExpress.Utils.HorzAlignment.Far : Return DataGridViewContentAlignment.MiddleRight
                Case Else : Return DataGridViewContentAlignment.MiddleLeft
            End Select
        End Function

        ''' <summary>Read-only state (Editable, AllowEdit, ReadOnly) and sort glyphs of the shown columns.</summary>
        Friend Sub RefreshColumnStates()
            If view Is Nothing Then Return
            For Each dc As DataGridViewColumn In Columns
                Dim c = TryCast(dc.Tag, GridColumn)
                If c Is Nothing Then Continue For
                dc.ReadOnly = Not view.CanEdit(c)
                dc.HeaderCell.SortGlyphDirection = If(c.SortOrder = ColumnSortOrder.Ascending, SortOrder.Ascending, If(c.SortOrder = ColumnSortOrder.Descending, SortOrder.Descending, SortOrder.None))
            Next
            Invalidate()
        End Sub

        Friend Sub SyncRows()
            If view Is Nothing OrElse ColumnCount = 0 Then Return
            CloseEditor()
            syncing = True
            Try
                Dim top = If(RowCount > 0, FirstDisplayedScrollingRowIndex, 0)
                Rows.Clear()
                If view.Display.Count > 0 Then RowCount = view.Display.Count
                If top > 0 AndAlso top < RowCount Then FirstDisplayedScrollingRowIndex = top
            Finally
                syncing = False
            End Try
            SyncCurrent()
            Invalidate()
        End Sub

        ''' <summary>With the view's ShowPreview a data row is taller by its preview, the PreviewFieldName text under its cells:
        ''' one line, or with AutoCalcPreviewLineCount the lines the text takes across the row.</summary>
        Private Function PreviewHeight(line As Integer) As Integer
            Dim gv = TryCast(view, GridView), h = HandleAt(line)
            If gv Is Nothing OrElse Not gv.OptionsView.ShowPreview OrElse Not view.IsDataRow(h) Then Return 0
            Dim f = If(DefaultCellStyle.Font, Font)
            If Not gv.OptionsView.AutoCalcPreviewLineCount Then Return f.Height + 4
            Return TextRenderer.MeasureText(Convert.ToString(view.GetRowCellValue(h, gv.PreviewFieldName)), f, New Size(PreviewWidth(gv), 0), TextFormatFlags.WordBreak).Height + 4
        End Function

        ''' <summary>The preview text's width: the shown columns' (Mono's Columns.GetColumnsWidth answers 0) less the indent.</summary>
        Private Function PreviewWidth(gv As GridView) As Integer
            Return Math.Max(1, Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Sum(Function(c) c.Width) - Math.Max(0, gv.PreviewIndent) - 6)
        End Function

        ''' <summary>Puts the current cell on the view's focused row and column.</summary>
        Friend Sub SyncCurrent()
            If view Is Nothing OrElse userMoving OrElse ColumnCount = 0 Then Return
            Dim line = view.Display.IndexOf(view.FocusedRowHandle)
            If line < 0 OrElse line >= RowCount Then Return
            Dim ci = 0
            For i = 0 To ColumnCount - 1
                If ColumnAt(i) Is view.FocusedColumn Then ci = i : Exit For
            Next
            If CurrentCellAddress.X = ci AndAlso CurrentCellAddress.Y = line Then Return
            syncing = True
            Try
                CurrentCell = Rows(line).Cells(ci)
            Catch ex As InvalidOperationException
            Finally
                syncing = False
            End Try
        End Sub

        Friend Sub BestFit()
            AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
            AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
            For Each dc As DataGridViewColumn In Columns
                Dim c = TryCast(dc.Tag, GridColumn)
                If c IsNot Nothing Then c.Width = dc.Width
            Next
        End Sub

        '--- values and drawing ------------------------------------------------------------------------

        Protected Overrides Sub OnCellValueNeeded(e As DataGridViewCellValueEventArgs)
            Dim h = HandleAt(e.RowIndex), col = ColumnAt(e.ColumnIndex)
            If col Is Nothing OrElse view Is Nothing OrElse h = GridControl.InvalidRowHandle Then Return
            If view.IsGroupRow(h) Then
                e.Value = Nothing
                Return
            End If
            Dim v = view.GetRowCellValue(h, col)
            Dim chk = TryCast(col.ColumnEdit, RepositoryItemCheckEdit)
            e.Value = If(chk IsNot Nothing, CObj(chk.GetCheckState(v) = CheckState.Checked), v)
        End Sub

        Protected Overrides Sub OnCellValuePushed(e As DataGridViewCellValueEventArgs)
            Dim h = HandleAt(e.RowIndex), col = ColumnAt(e.ColumnIndex)
            If col Is Nothing OrElse Not view.IsDataRow(h) Then Return
            Dim v = e.Value
            Dim chk = TryCast(col.ColumnEdit, RepositoryItemCheckEdit)
            If chk IsNot Nothing Then v = chk.GetValueByState(If(CBool(v), CheckState.Checked, CheckState.Unchecked))
            WriteCell(h, col, v)
        End Sub

        Private Function WriteCell(h As Integer, col As GridColumn, v As Object) As Boolean
            Dim old = view.GetRowCellValue(h, col)
            ' an editor left as it opened on a null cell holds an empty text: no new value
            If Object.Equals(old, v) OrElse (IsDBNull(old) AndAlso Object.Equals(v, "")) Then Return True
            Try
                view.SetRowCellValue(h, col, v)
                Return True
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse
                                       TypeOf ex Is ArgumentException OrElse TypeOf ex Is OverflowException OrElse TypeOf ex Is DataException
                MessageBox.Show(FindForm(), "无效的值: " & ex.Message, col.Caption, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return False
            End Try
        End Function

        Protected Overrides Sub OnCellFormatting(e As DataGridViewCellFormattingEventArgs)
            Dim h = HandleAt(e.RowIndex), col = ColumnAt(e.ColumnIndex)
            If view Is Nothing OrElse h = GridControl.InvalidRowHandle Then Return
            If view.IsGroupRow(h) Then
                e.Value = "" : e.FormattingApplied = True
                Return
            End If
            If Not TypeOf Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn Then
                e.Value = If(col Is Nothing, "", view.DisplayText(col, view.GetRowCellValue(h, col)))
                e.FormattingApplied = True
            End If
            view.StyleCell(h, col, e.CellStyle, e.RowIndex)
        End Sub

        Protected Overrides Sub OnCellPainting(e As DataGridViewCellPaintingEventArgs)
            MyBase.OnCellPainting(e)
            If view Is Nothing OrElse e.RowIndex < 0 Then Return
            Dim h = HandleAt(e.RowIndex)
            If e.ColumnIndex >= 0 AndAlso view.IsGroupRow(h) Then
                ' a group row: one band across the line with its text in the first shown column
                Dim sel = e.RowIndex = CurrentCellAddress.Y
                Using b As New SolidBrush(If(sel, SystemColors.Highlight, SystemColors.ControlLight))
                    e.Graphics.FillRectangle(b, e.CellBounds)
                End Using
                If e.ColumnIndex = FirstShownColumn() Then
                    Dim text = If(view.GroupExpanded(h), "− ", "+ ") & view.GroupText(h)
                    Dim r = New Rectangle(e.CellBounds.X + 4 + 16 * view.GroupLevel(h), e.CellBounds.Y, Width, e.CellBounds.Height)
                    TextRenderer.DrawText(e.Graphics, text, Font, r, If(sel, SystemColors.HighlightText, ForeColor), TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.NoClipping)
                End If
                e.Handled = True
                Return
            End If
            Dim col = ColumnAt(e.ColumnIndex)
            If col Is Nothing OrElse Not view.IsDataRow(h) Then Return
            Dim p = PreviewHeight(e.RowIndex)
            Dim top As New Rectangle(e.CellBounds.X, e.CellBounds.Y, e.CellBounds.Width, e.CellBounds.Height - p)
            If TypeOf col.ColumnEdit Is RepositoryItemColorEdit Then
                e.Paint(e.CellBounds, DataGridViewPaintParts.All)
                Dim c = RepositoryItemColorEdit.ToColor(view.GetRowCellValue(h, col))
                If Not c.IsEmpty Then
                    Using b As New SolidBrush(c)
                        e.Graphics.FillRectangle(b, e.CellBounds.X + 3, e.CellBounds.Y + 3, 16, e.CellBounds.Height - 7)
                    End Using
                End If
                e.Handled = True
            ElseIf TypeOf col.ColumnEdit Is RepositoryItemHyperLinkEdit Then
                e.Paint(e.CellBounds, DataGridViewPaintParts.All And Not DataGridViewPaintParts.ContentForeground)
                Dim link = CType(col.ColumnEdit, RepositoryItemHyperLinkEdit)
                Using f As New Font(e.CellStyle.Font, FontStyle.Underline)
                    TextRenderer.DrawText(e.Graphics, CStr(e.FormattedValue), f, Rectangle.Inflate(top, -3, 0), link.LinkColor,
                                          TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                End Using
                e.Handled = True
            ElseIf p > 0 AndAlso TypeOf Columns(e.ColumnIndex) Is DataGridViewTextBoxColumn Then
                ' a row with a preview: the cell's text in the row's line above it
                e.Paint(e.CellBounds, DataGridViewPaintParts.All And Not DataGridViewPaintParts.ContentForeground)
                Dim align = If(e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter, TextFormatFlags.HorizontalCenter,
                               If(e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleRight, TextFormatFlags.Right, TextFormatFlags.Left))
                TextRenderer.DrawText(e.Graphics, CStr(e.FormattedValue), e.CellStyle.Font, Rectangle.Inflate(top, -2, 0),
                                      If((e.State And DataGridViewElementStates.Selected) <> 0, e.CellStyle.SelectionForeColor, e.CellStyle.ForeColor),
                                      align Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                e.Handled = True
            End If
            If HasButton(col) AndAlso e.RowIndex = CurrentCellAddress.Y AndAlso view.CanEdit(col) Then
                If Not e.Handled Then e.Paint(e.CellBounds, DataGridViewPaintParts.All) : e.Handled = True
                Dim br = ButtonRect(e.CellBounds)
                ButtonRenderer.DrawButton(e.Graphics, br, "…", Font, False, VisualStyles.PushButtonState.Normal)
            End If
        End Sub

        ''' <summary>A row takes its height with its preview as it is drawn, so it follows its text and the columns' width.</summary>
        Protected Overrides Sub OnRowPrePaint(e As DataGridViewRowPrePaintEventArgs)
            MyBase.OnRowPrePaint(e)
            Dim p = PreviewHeight(e.RowIndex)
            If p > 0 AndAlso Rows(e.RowIndex).Height <> RowTemplate.Height + p Then Rows(e.RowIndex).Height = RowTemplate.Height + p
        End Sub

        ''' <summary>A row's preview: its text across the shown columns in the lower part of the row, over the cells' lines.</summary>
        Protected Overrides Sub OnRowPostPaint(e As DataGridViewRowPostPaintEventArgs)
            MyBase.OnRowPostPaint(e)
            Dim p = PreviewHeight(e.RowIndex)
            If p = 0 Then Return
            Dim gv = DirectCast(view, GridView), h = HandleAt(e.RowIndex)
            Dim style = DefaultCellStyle.Clone()
            view.StyleCell(h, Nothing, style, e.RowIndex)
            If style.Font Is Nothing Then style.Font = Font
            Dim sel = (e.State And DataGridViewElementStates.Selected) <> 0
            Dim band As New Rectangle(If(RowHeadersVisible, RowHeadersWidth, 0) - HorizontalScrollingOffset, e.RowBounds.Bottom - p - 1,
                                      PreviewWidth(gv) + Math.Max(0, gv.PreviewIndent) + 5, p)
            Using b As New SolidBrush(If(sel, style.SelectionBackColor, style.BackColor))
                e.Graphics.FillRectangle(b, band)
            End Using
            band = New Rectangle(band.X + Math.Max(0, gv.PreviewIndent) + 3, band.Y + 1, PreviewWidth(gv), p - 2)
            TextRenderer.DrawText(e.Graphics, Convert.ToString(view.GetRowCellValue(h, gv.PreviewFieldName)), style.Font, band,
                                  If(sel, style.SelectionForeColor, style.ForeColor), TextFormatFlags.WordBreak Or TextFormatFlags.EndEllipsis)
        End Sub

        Private Function FirstShownColumn() As Integer
            Dim first = Columns.GetFirstColumn(DataGridViewElementStates.Visible)
            Return If(first Is Nothing, 0, first.Index)
        End Function

        ''' <summary>Columns whose cells show a button: button edits (not combos, dates or lookups), memo-ex and colour.</summary>
        Private Shared Function HasButton(col As GridColumn) As Boolean
            Dim ri = col.ColumnEdit
            If ri Is Nothing Then Return False
            If TypeOf ri Is RepositoryItemMemoExEdit OrElse TypeOf ri Is RepositoryItemColorEdit Then Return True
            Return TypeOf ri Is RepositoryItemButtonEdit AndAlso Not TypeOf ri Is RepositoryItemPopupBase AndAlso
                   Not TypeOf ri Is RepositoryItemHyperLinkEdit AndAlso Not TypeOf ri Is RepositoryItemBaseSpinEdit
        End Function

        Private Shared Function ButtonRect(cell As Rectangle) As Rectangle
            Return New Rectangle(cell.Right - ButtonWidth - 1, cell.Y + 1, ButtonWidth, cell.Height - 3)
        End Function

        '--- focus, selection and sorting ----------------------------------------------------------------

        Protected Overrides Sub OnCurrentCellChanged(e As EventArgs)
            MyBase.OnCurrentCellChanged(e)
            If syncing OrElse view Is Nothing Then Return
            CloseEditor()
            Dim line = CurrentCellAddress.Y
            Dim h = HandleAt(line)
            userMoving = True
            Try
                ' A click selects in OnCellMouseDown, which Mono calls after moving the current cell (.NET before)
                If h <> GridControl.InvalidRowHandle AndAlso h <> view.FocusedRowHandle AndAlso (MouseButtons And MouseButtons.Left) = MouseButtons.None Then
                    view.UserSelect(h, False, (ModifierKeys And Keys.Shift) = Keys.Shift)
                End If
                Dim col = ColumnAt(CurrentCellAddress.X)
                If col IsNot Nothing Then view.FocusedColumn = col
            Finally
                userMoving = False
            End Try
            Invalidate()
        End Sub

        Private cellPressed As Boolean

        Protected Overrides Sub OnCellMouseDown(e As DataGridViewCellMouseEventArgs)
            cellPressed = True
            If e.Button = MouseButtons.Left Then PressRow(e.RowIndex)
            MyBase.OnCellMouseDown(e)
        End Sub

        ''' <summary>A click on a row selects it in the view: Ctrl toggles it, Shift selects from the focused row.</summary>
        Private Sub PressRow(line As Integer)
            If view Is Nothing OrElse line < 0 Then Return
            userMoving = True
            Try
                view.UserSelect(HandleAt(line), (ModifierKeys And Keys.Control) = Keys.Control, (ModifierKeys And Keys.Shift) = Keys.Shift)
            Finally
                userMoving = False
            End Try
            Invalidate()
        End Sub

        Protected Overrides Sub OnCellMouseClick(e As DataGridViewCellMouseEventArgs)
            MyBase.OnCellMouseClick(e)
            If view Is Nothing OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 OrElse e.Button <> MouseButtons.Left Then Return
            Dim h = HandleAt(e.RowIndex), col = ColumnAt(e.ColumnIndex)
            If view.IsGroupRow(h) Then
                BeginInvoke(New MethodInvoker(Sub() view.ToggleGroup(h)))
                Return
            End If
            If col Is Nothing OrElse Not view.IsDataRow(h) Then Return
            Dim ri = col.ColumnEdit
            Dim link = TryCast(ri, RepositoryItemHyperLinkEdit)
            If link IsNot Nothing Then
                link.RaiseClick(Me, EventArgs.Empty)
                Return
            End If
            Dim cell = GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, False)
            If HasButton(col) AndAlso view.CanEdit(col) AndAlso e.X >= cell.Width - ButtonWidth - 1 Then
                PressButton(h, col)
                Return
            End If
            If TypeOf ri Is RepositoryItemCheckEdit Then
                If view.CanEdit(col) Then ToggleCheck(h, col)
                Return
            End If
            If (ModifierKeys And (Keys.Control Or Keys.Shift)) = Keys.None Then ShowEditor()
        End Sub

        ''' <summary>Flips a check cell: the value becomes ValueChecked or ValueUnchecked, then CheckedChanged.</summary>
        Private Sub ToggleCheck(h As Integer, col As GridColumn)
            Dim chk = DirectCast(col.ColumnEdit, RepositoryItemCheckEdit)
            Dim state = If(chk.GetCheckState(view.GetRowCellValue(h, col)) = CheckState.Checked, CheckState.Unchecked, CheckState.Checked)
            Dim v = chk.GetValueByState(state)
            view.RaiseCellValueChanging(h, col, v)
            If WriteCell(h, col, v) Then chk.RaiseCheckedChanged(Me, EventArgs.Empty)
            InvalidateRow(CurrentCellAddress.Y)
        End Sub

        ''' <summary>A click on a cell's button: memo-ex opens a text window, colour a colour dialog, else ButtonClick.</summary>
        Private Sub PressButton(h As Integer, col As GridColumn)
            Dim ri = col.ColumnEdit
            Dim value = view.GetRowCellValue(h, col)
            If TypeOf ri Is RepositoryItemMemoExEdit Then
                Using f As New Form With {.Text = col.Caption, .Size = New Size(420, 300), .StartPosition = FormStartPosition.CenterParent,
                                          .MinimizeBox = False, .MaximizeBox = False, .ShowInTaskbar = False}
                    Dim tb As New TextBox With {.Multiline = True, .ScrollBars = ScrollBars.Vertical, .Dock = DockStyle.Fill, .AcceptsReturn = True,
                                                .Text = If(value Is Nothing OrElse TypeOf value Is DBNull, "", value.ToString())}
                    Dim ok As New Button With {.Text = "确定", .DialogResult = DialogResult.OK, .Dock = DockStyle.Bottom}
                    f.Controls.Add(tb) : f.Controls.Add(ok)
                    f.AcceptButton = Nothing
                    If f.ShowDialog(FindForm()) = DialogResult.OK Then
                        view.RaiseCellValueChanging(h, col, tb.Text)
                        WriteCell(h, col, tb.Text)
                    End If
                End Using
            ElseIf TypeOf ri Is RepositoryItemColorEdit Then
                Dim ce = DirectCast(ri, RepositoryItemColorEdit)
                Using d As New ColorDialog With {.Color = RepositoryItemColorEdit.ToColor(value)}
                    If d.ShowDialog(FindForm()) = DialogResult.OK Then
                        Dim v = ce.ToValue(d.Color)
                        view.RaiseCellValueChanging(h, col, v)
                        WriteCell(h, col, v)
                    End If
                End Using
            Else
                Dim be = DirectCast(ri, RepositoryItemButtonEdit)
                Dim btn = If(be.Buttons.Count > 0, be.Buttons(0), New EditorButton())
                be.RaiseButtonClick(Me, New ButtonPressedEventArgs(btn))
            End If
            Invalidate()
        End Sub

        Protected Overrides Sub OnColumnHeaderMouseClick(e As DataGridViewCellMouseEventArgs)
            MyBase.OnColumnHeaderMouseClick(e)
            Dim col = ColumnAt(e.ColumnIndex)
            If view Is Nothing OrElse col Is Nothing OrElse e.Button <> MouseButtons.Left OrElse Not view.AllowUserSort OrElse
               col.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False Then Return
            PostEditor()
            Dim order = If(col.SortOrder = ColumnSortOrder.Ascending, ColumnSortOrder.Descending, ColumnSortOrder.Ascending)
            If (ModifierKeys And Keys.Shift) <> Keys.Shift Then
                For Each c In view.Columns
                    If c IsNot col AndAlso c.GroupIndex < 0 Then c.SortOrder = ColumnSortOrder.None
                Next
            End If
            col.SortOrder = order
        End Sub

        Protected Overrides Sub OnColumnWidthChanged(e As DataGridViewColumnEventArgs)
            MyBase.OnColumnWidthChanged(e)
            grid.InvalidateView(view)
        End Sub

        Protected Overrides Sub OnScroll(e As ScrollEventArgs)
            MyBase.OnScroll(e)
            CloseEditor()
            grid.InvalidateView(view)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            grid.RaiseClick(e)
        End Sub

        Protected Overrides Sub OnDoubleClick(e As EventArgs)
            MyBase.OnDoubleClick(e)
            grid.RaiseDoubleClick(e)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            cellPressed = False
            MyBase.OnMouseDown(e)
            ' Mono raises no CellMouseDown for a row indicator and leaves the current cell: the row is pressed as its cells are
            Dim hit = HitTest(e.X, e.Y)
            If Not cellPressed AndAlso hit.Type = DataGridViewHitTestType.RowHeader AndAlso e.Button = MouseButtons.Left Then
                PressRow(hit.RowIndex)
                SyncCurrent()
            End If
            grid.RaiseMouse(0, e)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            grid.RaiseMouse(1, e)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            grid.RaiseKeyDown(e)
            If e.Handled Then Return
            If view IsNot Nothing AndAlso e.KeyCode = Keys.A AndAlso e.Control Then view.SelectAll() : e.Handled = True : Return
            If e.KeyCode = Keys.F2 Then ShowEditor() : e.Handled = True : Return
            If view IsNot Nothing AndAlso view.IsGroupRow(HandleAt(CurrentCellAddress.Y)) AndAlso (e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Add OrElse e.KeyCode = Keys.Subtract) Then
                view.ToggleGroup(HandleAt(CurrentCellAddress.Y)) : e.Handled = True : Return
            End If
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse IsCurrentCellInEditMode OrElse editor IsNot Nothing OrElse view Is Nothing Then Return
            Dim col = ColumnAt(CurrentCellAddress.X)
            If col Is Nothing OrElse Not view.IsDataRow(HandleAt(CurrentCellAddress.Y)) OrElse Not view.CanEdit(col) Then Return
            If TypeOf col.ColumnEdit Is RepositoryItemCheckEdit Then
                If e.KeyChar = " "c Then ToggleCheck(HandleAt(CurrentCellAddress.Y), col) : e.Handled = True
                Return
            End If
            If Char.IsControl(e.KeyChar) Then Return
            If col.ColumnEdit Is Nothing OrElse HasButton(col) OrElse Not TypeOf col.ColumnEdit Is RepositoryItemTextEdit Then
                If BeginEdit(False) AndAlso TypeOf EditingControl Is TextBox Then
                    Dim tb = DirectCast(EditingControl, TextBox)
                    tb.Text = e.KeyChar.ToString() : tb.SelectionStart = 1
                    e.Handled = True
                End If
            Else
                ShowEditor()
            End If
        End Sub

        Protected Overrides Sub OnDataError(displayErrorDialogIfNoHandler As Boolean, e As DataGridViewDataErrorEventArgs)
            e.ThrowException = False
        End Sub

        '--- editing -----------------------------------------------------------------------------------

        ''' <summary>Opens the focused cell's editor: the grid's text box or check box for plain and check columns,
        ''' the repository item's own editor over the cell for the others.</summary>
        Friend Sub ShowEditor()
            If view Is Nothing OrElse editor IsNot Nothing Then Return
            Dim line = CurrentCellAddress.Y, ci = CurrentCellAddress.X
            Dim h = HandleAt(line), col = ColumnAt(ci)
            If col Is Nothing OrElse Not view.IsDataRow(h) OrElse Not view.CanEdit(col) Then Return
            Dim ri = col.ColumnEdit
            If ri Is Nothing OrElse TypeOf ri Is RepositoryItemCheckEdit OrElse HasButton(col) OrElse
               (TypeOf ri Is RepositoryItemTextEdit AndAlso Not TypeOf ri Is RepositoryItemButtonEdit) Then
                If TypeOf ri Is RepositoryItemCheckEdit Then ToggleCheck(h, col) Else BeginEdit(True)
                Return
            End If
            editorHandle = h
            editorColumn = col
            editor = ri.CreateEditor()
            editor.Bounds = GetCellDisplayRectangle(ci, line, False)
            editor.EditValue = view.GetRowCellValue(h, col)
            AddHandler editor.EditValueChanged, AddressOf EditorValueChanged
            AddHandler editor.Leave, AddressOf EditorLeave
            AddHandler editor.KeyDown, AddressOf EditorKeyDown
            Dim pe = TryCast(editor, PopupBaseEdit)
            If pe IsNot Nothing Then AddHandler pe.Closed, Sub() PostEditor()
            Controls.Add(editor)
            editor.Focus()
        End Sub

        Private Sub EditorValueChanged(sender As Object, e As EventArgs)
            If sender Is editor Then view.RaiseCellValueChanging(editorHandle, editorColumn, editor.EditValue)
        End Sub

        Private Sub EditorLeave(sender As Object, e As EventArgs)
            If sender IsNot editor Then Return
            Dim pe = TryCast(editor, PopupBaseEdit)
            If pe IsNot Nothing AndAlso pe.IsPopupOpen Then Return
            PostEditor()
            CloseEditor()
        End Sub

        Private Sub EditorKeyDown(sender As Object, e As KeyEventArgs)
            If sender IsNot editor Then Return
            If e.KeyCode = Keys.Escape Then
                CloseEditor() : Focus() : e.Handled = True
            ElseIf e.KeyCode = Keys.Enter Then
                Dim pe = TryCast(editor, PopupBaseEdit)
                If pe IsNot Nothing AndAlso pe.IsPopupOpen Then Return
                PostEditor() : CloseEditor() : Focus() : e.Handled = True
            End If
        End Sub

        ''' <summary>Writes the open editor's value into the row.</summary>
        Friend Function PostEditor() As Boolean
            If IsCurrentCellInEditMode Then Return CommitEdit(DataGridViewDataErrorContexts.Commit)
            If editor Is Nothing OrElse Not view.IsDataRow(editorHandle) Then Return True
            editor.DoValidate()
            Return WriteCell(editorHandle, editorColumn, editor.EditValue)
        End Function

        Friend Sub CloseEditor()
            If IsCurrentCellInEditMode Then
                syncing = True
                Try
                    EndEdit()
                Finally
                    syncing = False
                End Try
            End If
            If editor Is Nothing Then Return
            Dim ed = editor
            editor = Nothing
            RemoveHandler ed.EditValueChanged, AddressOf EditorValueChanged
            RemoveHandler ed.Leave, AddressOf EditorLeave
            RemoveHandler ed.KeyDown, AddressOf EditorKeyDown
            Dim pe = TryCast(ed, PopupBaseEdit)
            If pe IsNot Nothing AndAlso pe.IsPopupOpen Then pe.CancelPopup()
            Controls.Remove(ed)
            BeginInvoke(New MethodInvoker(AddressOf ed.Dispose))
            Invalidate()
        End Sub

        Protected Overrides Sub OnEditingControlShowing(e As DataGridViewEditingControlShowingEventArgs)
            MyBase.OnEditingControlShowing(e)
            If textBox IsNot Nothing Then RemoveHandler textBox.TextChanged, AddressOf EditingTextChanged
            textBox = e.Control
            AddHandler textBox.TextChanged, AddressOf EditingTextChanged
            Dim col = ColumnAt(CurrentCellAddress.X)
            Dim te = TryCast(col?.ColumnEdit, RepositoryItemTextEdit)
            Dim tb = TryCast(e.Control, TextBox)
            If tb IsNot Nothing Then
                tb.CharacterCasing = If(te Is Nothing, CharacterCasing.Normal, te.CharacterCasing)
                tb.MaxLength = If(te Is Nothing OrElse te.MaxLength <= 0, 32767, te.MaxLength)
                tb.ReadOnly = TypeOf te Is RepositoryItemButtonEdit AndAlso DirectCast(te, RepositoryItemButtonEdit).TextEditStyle <> TextEditStyles.Standard
            End If
        End Sub

        Private Sub EditingTextChanged(sender As Object, e As EventArgs)
            If sender IsNot EditingControl OrElse view Is Nothing Then Return
            view.RaiseCellValueChanging(HandleAt(CurrentCellAddress.Y), ColumnAt(CurrentCellAddress.X), DirectCast(sender, Control).Text)
        End Sub

        Protected Overrides Sub OnCellBeginEdit(e As DataGridViewCellCancelEventArgs)
            MyBase.OnCellBeginEdit(e)
            Dim col = ColumnAt(e.ColumnIndex)
            If view Is Nothing OrElse col Is Nothing OrElse Not view.IsDataRow(HandleAt(e.RowIndex)) OrElse Not view.CanEdit(col) Then e.Cancel = True
        End Sub

        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            If editor IsNot Nothing AndAlso editor.ContainsFocus Then Return False
            Return MyBase.ProcessDialogKey(keyData)
        End Function
    End Class

End Namespace
