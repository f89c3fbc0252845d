' Stand-in for DevExpress.XtraTab (DevExpress WinForms): tab control and pages on the plain TabControl.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraTab

    Public Enum TabButtons
        None = 0
        Prev = 1
        [Next] = 2
        Close = 4
        [Default] = 8
    End Enum

    Public Enum TabButtonShowMode
        [Default] = 0
        Always = 1
        WhenNeeded = 2
        Never = 3
    End Enum

    ''' <summary>The appearances of a tab page's parts.</summary>
    Public Class PageAppearance
        Public ReadOnly Property Header As New AppearanceObject
        Public ReadOnly Property HeaderActive As New AppearanceObject
        Public ReadOnly Property HeaderDisabled As New AppearanceObject
        Public ReadOnly Property HeaderHotTracked As New AppearanceObject
        Public ReadOnly Property PageClient As New AppearanceObject
    End Class

    ''' <summary>A tab page; header colours come from Appearance.Header.</summary>
    Public Class XtraTabPage
        Inherits TabPage
        Public ReadOnly Property Appearance As New PageAppearance
        ''' <summary>
        ''' Stored but never read: here a header's width follows its caption, while in DevExpress a
        ''' nonzero TabPageWidth sets the header's width.
        ''' </summary>
        Public Property TabPageWidth As Integer
        ''' <summary>
        ''' Stored but never read: a page set to False still shows and can be selected here, unlike
        ''' DevExpress, which disables its header and content.
        ''' </summary>
        Public Property PageEnabled As Boolean = True
        Public Property ShowCloseButton As DefaultBoolean = DefaultBoolean.Default

        Public Sub New()
            UseVisualStyleBackColor = True
            AddHandler Appearance.Header.Changed, Sub() Parent?.Invalidate()
            AddHandler Appearance.PageClient.Changed, Sub() Appearance.PageClient.ApplyTo(Me)
        End Sub

        Public Sub New(text As String)
            Me.New()
            Me.Text = text
        End Sub
    End Class

    ''' <summary>A tab control with SelectedTabPage(Index), ShowTabHeader and owner-drawn coloured headers.</summary>
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize
        Private _showHeader As DefaultBoolean = DefaultBoolean.Default
        Private normalItemSize As Size
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public ReadOnly Property AppearancePage As New PageAppearance
        ''' <summary>
        ''' HeaderAutoFill, the header buttons and their show mode, TabPageWidth, BorderStyle and
        ''' ClosePageButtonShowMode are stored but never read, so none of them changes the control
        ''' here as it does in DevExpress; LookAndFeel above likewise applies no skin.
        ''' </summary>
        Public Property HeaderAutoFill As DefaultBoolean = DefaultBoolean.Default
        Public Property HeaderButtons As TabButtons = TabButtons.Default
        Public Property HeaderButtonsShowMode As TabButtonShowMode = TabButtonShowMode.Default
        Public Property TabPageWidth As Integer
        Public Property BorderStyle As BorderStyles = BorderStyles.Default
        Public Property ClosePageButtonShowMode As Integer
        Public Event SelectedPageChanged As TabPageChangedEventHandler
        Private prevPage As XtraTabPage

        Public Sub New()
            DrawMode = TabDrawMode.OwnerDrawFixed
            AddHandler AppearancePage.Header.Changed, Sub() FitHeaders()
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            AddHandler e.Control.TextChanged, Sub() FitHeaders()
            If TypeOf e.Control Is XtraTabPage Then AddHandler DirectCast(e.Control, XtraTabPage).Appearance.Header.Changed, Sub() FitHeaders()
            FitHeaders()
        End Sub

        ''' <summary>The real control makes a header as wide as its caption in the header font plus padding; the plain
        ''' TabControl measures the caption in the page's font, so the padding takes up the widest difference.</summary>
        Private Sub FitHeaders()
            Dim extra = 0
            For Each p As TabPage In TabPages
                extra = Math.Max(extra, TextRenderer.MeasureText(p.Text, HeaderFont(p)).Width - TextRenderer.MeasureText(p.Text, p.Font).Width)
            Next
            Padding = New Point(6 + (extra + 1) \ 2, Padding.Y)
            Invalidate()
        End Sub

        ''' <summary>A page's header font: its own header appearance's, else the pages' header appearance's, else the control's.</summary>
        Private Function HeaderFont(page As TabPage) As Font
            Dim xp = TryCast(page, XtraTabPage)
            Return If(If(xp?.Appearance.Header.Font, AppearancePage.Header.Font), Font)
        End Function

        <Browsable(False)>
        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property

        <Browsable(False)>
        Public Property SelectedTabPageIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(value As Integer)
                SelectedIndex = value
            End Set
        End Property

        ''' <summary>False hides the page headers (the pages are switched from code).</summary>
        Public Property ShowTabHeader As DefaultBoolean
            Get
                Return _showHeader
            End Get
            Set(value As DefaultBoolean)
                _showHeader = value
                If value = DefaultBoolean.False Then
                    If normalItemSize.IsEmpty Then normalItemSize = ItemSize
                    Appearance = TabAppearance.FlatButtons
                    SizeMode = TabSizeMode.Fixed
                    ' The headers shrink to one-pixel flat buttons rather than vanish, so a thin
                    ' strip stays above the pages, unlike DevExpress, which removes the header
                    ' area.
                    ItemSize = New Size(0, 1)
                ElseIf Not normalItemSize.IsEmpty Then
                    Appearance = TabAppearance.Normal
                    SizeMode = TabSizeMode.Normal
                    ItemSize = normalItemSize
                End If
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            Dim cur = SelectedTabPage
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(prevPage, cur))
            prevPage = cur
        End Sub

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            MyBase.OnDrawItem(e)
            If e.Index < 0 OrElse e.Index >= TabPages.Count OrElse _showHeader = DefaultBoolean.False Then Return
            Dim page = TabPages(e.Index)
            Dim fore = ForeColor, font = HeaderFont(page)
            Dim xp = TryCast(page, XtraTabPage)
            For Each a In {AppearancePage.Header, If(xp Is Nothing, Nothing, xp.Appearance.Header)}
                If a Is Nothing Then Continue For
                If Not a.ForeColor.IsEmpty Then fore = a.ForeColor
            Next
            ' Only a page's own Header.BackColor fills its header; AppearancePage.Header.BackColor
            ' and the HeaderActive, HeaderDisabled and HeaderHotTracked appearances are not drawn
            ' here, though DevExpress applies them to the headers.
            If xp IsNot Nothing AndAlso Not xp.Appearance.Header.BackColor.IsEmpty Then
                Using b As New SolidBrush(xp.Appearance.Header.BackColor)
                    e.Graphics.FillRectangle(b, e.Bounds)
                End Using
            End If
            TextRenderer.DrawText(e.Graphics, page.Text, font, e.Bounds, fore, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class TabPageChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            Me.PrevPage = prevPage : Me.Page = page
        End Sub
    End Class

    Public Delegate Sub TabPageChangedEventHandler(sender As Object, e As TabPageChangedEventArgs)

End Namespace
