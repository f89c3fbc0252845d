' Stand-in for DevExpress.XtraGrid.Views.BandedGrid and .Views.Card (DevExpress WinForms), on plain Windows Forms:
' a banded view shows its bands' columns in band order; a card view shows each row as a card of its fields.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid.Views.BandedGrid

    Public Class BandedGridColumn
        Inherits GridColumn
        ''' <summary>
        ''' The owning band is kept in a Friend field here, whereas DevExpress exposes it through
        ''' the public OwnerBand property.
        ''' </summary>
        Friend Band As GridBand
    End Class

    Public Class BandedGridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of BandedGridColumn)
        Private ReadOnly band As GridBand
        Public Sub New(band As GridBand)
            Me.band = band
        End Sub
        Public Sub AddRange(columns As BandedGridColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BandedGridColumn)
            item.Band = band
            MyBase.InsertItem(index, item)
            item.Changed(True)
        End Sub
    End Class

    ''' <summary>A header over some columns of a banded view.</summary>
    Public Class GridBand
        ''' <summary>
        ''' Bands here hold only columns. DevExpress bands can also nest child bands through a
        ''' Children collection, which this stub does not have.
        ''' </summary>
        Public ReadOnly Property Columns As BandedGridColumnCollection
        Public ReadOnly Property AppearanceHeader As New AppearanceObjectEx
        Public Property Caption As String = ""
        Public Property Name As String = ""
        Public Property MinWidth As Integer
        Public Property Width As Integer
        Public Property Visible As Boolean = True
        Public Sub New()
            Columns = New BandedGridColumnCollection(Me)
        End Sub
    End Class

    Public Class GridBandCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridBand)
        Public Sub AddRange(bands As GridBand())
            For Each b In bands
                Add(b)
            Next
        End Sub
    End Class

    Public Class BandedGridView
        Inherits GridView
        Public ReadOnly Property Bands As New GridBandCollection

        ''' <summary>Shown columns: those of the visible bands in band order, then shown columns in no band.</summary>
        Friend Function ShownColumns() As List(Of GridColumn)
            Dim list As New List(Of GridColumn)
            For Each b In Bands.Where(Function(x) x.Visible)
                list.AddRange(b.Columns.Where(Function(c) c.Visible AndAlso c.GroupIndex < 0 AndAlso Columns.Contains(c)))
            Next
            list.AddRange(Columns.Where(Function(c) c.Visible AndAlso c.GroupIndex < 0 AndAlso Not list.Contains(c)).OrderBy(Function(c) c.VisibleIndex))
            Return list
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Card

    Public Class CardViewAppearances
        Public ReadOnly Property CardCaption As New AppearanceObject
        Public ReadOnly Property FieldCaption As New AppearanceObject
        Public ReadOnly Property FieldValue As New AppearanceObject
    End Class

    Public Class CardOptionsView
        Public Property AnimationType As GridAnimationType
        Public Property ShowCardCaption As Boolean = True
        Public Property ShowCardExpandButton As Boolean = True
        Public Property ShowFilterPanelMode As ShowFilterPanelMode
        Public Property ShowHorzScrollBar As Boolean = True
        Public Property ShowLines As Boolean = True
        Public Property ShowQuickCustomizeButton As Boolean = True
        Public Property ShowViewCaption As Boolean
    End Class

    ''' <summary>A card view, drawn by CardSurface.</summary>
    Public Class CardView
        Inherits ColumnView
        Public ReadOnly Property Appearance As New CardViewAppearances
        Public ReadOnly Property OptionsView As New CardOptionsView
        Public Property FocusedCardTopFieldIndex As Integer

        Friend Overrides ReadOnly Property ShowCaption As Boolean
            Get
                Return OptionsView.ShowViewCaption
            End Get
        End Property
    End Class

    ''' <summary>Draws a card view: one card per row, stacked top to bottom and scrolled vertically, each shown
    ''' column's caption and value on a line of its own.</summary>
    Friend Class CardSurface
        Inherits ScrollableControl
        Private ReadOnly grid As GridControl
        Private view As CardView

        Public Sub New(grid As GridControl)
            Me.grid = grid
            DoubleBuffered = True
            AutoScroll = True
            BackColor = SystemColors.Window
        End Sub

        Private Function Fields() As List(Of GridColumn)
            Return view.Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).ToList()
        End Function

        Private Function CardHeight() As Integer
            Return Fields().Count * (Font.Height + 2) + 12
        End Function

        Friend Sub Build(v As CardView)
            view = v
            Visible = v IsNot Nothing
            SyncRows()
        End Sub

        Friend Sub SyncRows()
            If view Is Nothing Then Return
            AutoScrollMinSize = New Size(0, view.Display.Count * CardHeight())
            Invalidate()
        End Sub

        ''' <summary>
        ''' Each card is drawn as a plain border with one "caption: value" line per field, in the
        ''' control's own Font and ForeColor. No card caption or expand button is drawn, and the
        ''' CardView Appearance objects are not applied. DevExpress, by contrast, shows a caption
        ''' and an expand button on each card by default, and styles cards through those
        ''' appearances.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If view Is Nothing Then Return
            Dim fields = Me.Fields(), lh = Font.Height + 2, ch = CardHeight()
            For i = 0 To view.Display.Count - 1
                Dim h = view.Display(i)
                Dim card As New Rectangle(4, AutoScrollPosition.Y + i * ch + 4, ClientSize.Width - 9, ch - 8)
                If card.Bottom < 0 OrElse card.Top > ClientSize.Height Then Continue For
                e.Graphics.DrawRectangle(If(h = view.FocusedRowHandle, SystemPens.Highlight, SystemPens.ControlDark), card)
                For k = 0 To fields.Count - 1
                    TextRenderer.DrawText(e.Graphics, fields(k).Caption & ": " & view.DisplayText(fields(k), view.GetRowCellValue(h, fields(k))), Font,
                                          New Rectangle(card.X + 4, card.Y + 2 + k * lh, card.Width - 8, lh), ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                Next
            Next
        End Sub

        Protected Overrides Sub OnScroll(se As ScrollEventArgs)
            MyBase.OnScroll(se)
            Invalidate()
        End Sub

        ''' <summary>A press focuses the card under the mouse.</summary>
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Focus()
            Dim i = (e.Y - AutoScrollPosition.Y) \ CardHeight()
            If view IsNot Nothing AndAlso e.Button = MouseButtons.Left AndAlso i < view.Display.Count Then view.UserSelect(view.Display(i), False, False)
            grid.RaiseMouse(0, e)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            grid.RaiseMouse(1, e)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            grid.RaiseClick(e)
        End Sub

        Protected Overrides Sub OnDoubleClick(e As EventArgs)
            MyBase.OnDoubleClick(e)
            grid.RaiseDoubleClick(e)
        End Sub
    End Class

End Namespace
