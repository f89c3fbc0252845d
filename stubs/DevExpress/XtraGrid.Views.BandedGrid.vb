' Stand-in for DevExpress.XtraGrid.Views.BandedGrid and .Views.Card (DevExpress WinForms), on plain Windows Forms:
' a banded view shows its bands' columns in band order; a card view shows its rows as a table.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid.Views.BandedGrid

    Public Class BandedGridColumn
        Inherits GridColumn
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

    ''' <summary>A card view; this stand-in shows its rows as a table.</summary>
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

End Namespace
