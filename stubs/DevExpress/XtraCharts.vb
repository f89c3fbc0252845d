' Stand-in for DevExpress.XtraCharts and DevExpress.XtraPivotGrid (DevExpress WinForms), on plain Windows
' Forms: a chart control that draws its series as simple stacked bars, and an empty pivot grid.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraCharts

    Public Enum NumericFormat
        General = 0
        Scientific = 1
        FixedPoint = 2
        Currency = 3
        Percent = 4
        Number = 5
    End Enum

    Public Enum SortingMode
        None = 0
        Ascending = 1
        Descending = 2
    End Enum

    ''' <summary>Base of the chart's parts that designer code initialises.</summary>
    Public Class ChartElement
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ScrollingRange
        Public Property SideMarginsEnabled As Boolean
    End Class

    Public Class AxisRange
        Public Property SideMarginsEnabled As Boolean
        Public ReadOnly Property ScrollingRange As New ScrollingRange
    End Class

    Public Class Axis
        Public ReadOnly Property Range As New AxisRange
        Public Property VisibleInPanesSerializable As String = ""
    End Class

    Public Class Diagram
        Inherits ChartElement
    End Class

    Public Class XYDiagram
        Inherits Diagram
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
    End Class

    Public Class ElementBorder
        Public Property Visible As Boolean = True
    End Class

    Public Class SeriesLabelBase
        Inherits ChartElement
        Public ReadOnly Property Border As New ElementBorder
    End Class

    Public Class StackedBarSeriesLabel
        Inherits SeriesLabelBase
    End Class

    Public Class NumericOptions
        Public Property Format As NumericFormat
        Public Property Precision As Integer = 2
    End Class

    Public Class PointOptions
        Public ReadOnly Property ValueNumericOptions As New NumericOptions
    End Class

    Public Class SeriesViewBase
        Inherits ChartElement
    End Class

    Public Class StackedBarSeriesView
        Inherits SeriesViewBase
    End Class

    Public Class SeriesBase
        Inherits ChartElement
        Public Property Label As SeriesLabelBase
        Public Property View As SeriesViewBase
        Public Property PointOptions As PointOptions
        Public Property ArgumentDataMember As String = ""
        Public ReadOnly Property ValueDataMembers As New List(Of String)
        Public Property SeriesPointsSorting As SortingMode
    End Class

    Public Class Series
        Inherits SeriesBase
        Public Property Name As String = ""
        Public Property Visible As Boolean = True
    End Class

    Public Class ChartTitle
        Public Property Text As String = ""
        Public Property Font As Font
    End Class

    ''' <summary>Draws each visible series (argument, first value member) as stacked bars over the data source.</summary>
    Public Class ChartControl
        Inherits Control
        Implements ISupportInitialize
        Private _data As Object
        Public Property AppearanceName As String = ""
        Public Property Diagram As Diagram
        Public ReadOnly Property Series As New List(Of Series)
        Public ReadOnly Property SeriesTemplate As New SeriesBase
        Public ReadOnly Property Titles As New List(Of ChartTitle)

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
            BackColor = Color.White
        End Sub

        Public Property SeriesSerializable As Series()
            Get
                Return Series.ToArray()
            End Get
            Set(value As Series())
                Series.Clear()
                Series.AddRange(value)
            End Set
        End Property

        Public Property DataSource As Object
            Get
                Return _data
            End Get
            Set(value As Object)
                _data = value : Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            Dim top = 8
            For Each t In Titles
                TextRenderer.DrawText(g, t.Text, If(t.Font, New Font(Font.FontFamily, 12.0F, FontStyle.Bold)), New Rectangle(0, top, Width, 24), ForeColor, TextFormatFlags.HorizontalCenter)
                top += 26
            Next
            ' Only a DataTable or a DataView gets bars; any other data source draws just the
            ' titles. DevExpress's ChartControl also binds to lists and other data sources.
            Dim table = If(TypeOf _data Is DataTable, DirectCast(_data, DataTable), If(TypeOf _data Is DataView, DirectCast(_data, DataView).ToTable(), Nothing))
            If table Is Nothing Then Return
            ' Every shown series is drawn as a stacked bar, whatever its View, PointOptions or
            ' SeriesPointsSorting. Negative sums count as zero in this stub, while DevExpress
            ' draws negative stacked values below the axis.
            Dim shown = Series.Where(Function(s) s.Visible AndAlso s.ArgumentDataMember <> "" AndAlso s.ValueDataMembers.Count > 0 AndAlso
                                         table.Columns.Contains(s.ArgumentDataMember) AndAlso table.Columns.Contains(s.ValueDataMembers(0))).ToList()
            If shown.Count = 0 Then Return
            Dim args = table.Rows.Cast(Of DataRow).Select(Function(r) Convert.ToString(r(shown(0).ArgumentDataMember))).Distinct().ToList()
            Dim sums(shown.Count - 1, args.Count - 1) As Double
            For si = 0 To shown.Count - 1
                For Each r As DataRow In table.Rows
                    Dim a = args.IndexOf(Convert.ToString(r(shown(si).ArgumentDataMember)))
                    Dim v = r(shown(si).ValueDataMembers(0))
                    If a >= 0 AndAlso IsNumeric(v) Then sums(si, a) += CDbl(v)
                Next
            Next
            Dim maxTotal = Enumerable.Range(0, args.Count).Select(Function(a) Enumerable.Range(0, shown.Count).Sum(Function(s) Math.Max(0, sums(s, a)))).DefaultIfEmpty(0).Max()
            If maxTotal <= 0 OrElse args.Count = 0 Then Return
            Dim plot As New Rectangle(50, top + 10, Width - 70, Height - top - 60)
            Dim colors = {Color.SteelBlue, Color.IndianRed, Color.SeaGreen, Color.Goldenrod, Color.MediumPurple}
            Dim bw = plot.Width / args.Count
            For a = 0 To args.Count - 1
                Dim y = plot.Bottom
                For s = 0 To shown.Count - 1
                    Dim h = CInt(Math.Max(0, sums(s, a)) / maxTotal * plot.Height)
                    Using b As New SolidBrush(colors(s Mod colors.Length))
                        g.FillRectangle(b, CInt(plot.Left + a * bw + bw * 0.15), y - h, CInt(bw * 0.7), h)
                    End Using
                    y -= h
                Next
                TextRenderer.DrawText(g, args(a), Font, New Rectangle(CInt(plot.Left + a * bw), plot.Bottom + 2, CInt(bw), 18), ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.EndEllipsis)
            Next
            g.DrawLine(Pens.Gray, plot.Left, plot.Bottom, plot.Right, plot.Bottom)
            For s = 0 To shown.Count - 1
                Using b As New SolidBrush(colors(s Mod colors.Length))
                    g.FillRectangle(b, plot.Left + s * 120, Height - 24, 12, 12)
                End Using
                TextRenderer.DrawText(g, shown(s).Name, Font, New Point(plot.Left + s * 120 + 16, Height - 26), ForeColor)
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraPivotGrid

    Public Class PivotGridAppearances
        Public ReadOnly Property Cell As New AppearanceObject
        Public ReadOnly Property ColumnHeaderArea As New AppearanceObject
        Public ReadOnly Property CustomTotalCell As New AppearanceObject
        Public ReadOnly Property DataHeaderArea As New AppearanceObject
        Public ReadOnly Property Empty As New AppearanceObject
        Public ReadOnly Property FieldHeader As New AppearanceObject
        Public ReadOnly Property FieldValue As New AppearanceObject
        Public ReadOnly Property RowHeaderArea As New AppearanceObject
        Public ReadOnly Property SelectedCell As New AppearanceObject
        Public ReadOnly Property TotalCell As New AppearanceObject
        Public ReadOnly Property GrandTotalCell As New AppearanceObject
    End Class

    ''' <summary>An empty pivot grid (the screen that holds it has no code for it).</summary>
    Public Class PivotGridControl
        Inherits Control
        Implements ISupportInitialize
        ''' <summary>
        ''' This pivot grid draws nothing and never reads DataSource. DevExpress's PivotGridControl
        ''' lays the bound data out as a cross-tab.
        ''' </summary>
        Public ReadOnly Property Appearance As New PivotGridAppearances
        Public Property DataSource As Object

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
