' Stand-in for DevExpress.XtraBars, .Alerter and .Docking (DevExpress WinForms), on plain Windows Forms:
' bar items and popup menus (a ContextMenuStrip), alert windows, and an auto-hide dock panel.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel

Namespace DevExpress.XtraBars

    Public Enum BarLinkUserDefines
        None = 0
        Caption = 1
        Glyph = 2
        PaintStyle = 4
        Width = 8
        KeyTip = 16
    End Enum

    Public Enum BarItemPaintStyle
        Standard = 0
        Caption = 1
        CaptionInMenu = 2
        CaptionGlyph = 3
    End Enum

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As LinkPersistInfo
        Public Sub New(item As BarItem, link As LinkPersistInfo)
            Me.Item = item : Me.Link = link
        End Sub
    End Class

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    ''' <summary>A command shown in menus; a click raises ItemClick.</summary>
    Public Class BarItem
        Inherits Component
        Public Property Caption As String = ""
        Public Property Id As Integer
        Public Property Name As String = ""
        Public Property Enabled As Boolean = True
        Public Property Glyph As Image
        Public Property Hint As String = ""
        Public Property Tag As Object
        Public Property Manager As BarManager
        Public Property PaintStyle As BarItemPaintStyle
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property Visibility As BarItemVisibility = BarItemVisibility.Always
        Public Event ItemClick As ItemClickEventHandler

        Public Sub PerformClick()
            OnClick(Nothing)
        End Sub

        Friend Sub OnClick(link As LinkPersistInfo)
            If Enabled Then RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me, link))
        End Sub
    End Class

    Public Enum BarItemVisibility
        Always = 0
        Never = 1
        OnlyInCustomizing = 2
        OnlyInRuntime = 3
    End Enum

    Public Class BarButtonItem
        Inherits BarItem
        Public Property ButtonStyle As Integer
        Public Property DropDownControl As Object
    End Class

    ''' <summary>One entry of a menu: a bar item, perhaps starting a group.</summary>
    Public Class LinkPersistInfo
        Public Property Item As BarItem
        Public Property BeginGroup As Boolean
        Public Property UserDefine As BarLinkUserDefines
        Public Sub New()
        End Sub
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        Public Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item : Me.BeginGroup = beginGroup
        End Sub
        ''' <summary>
        ''' The mostRecentlyUsed argument is ignored in this stub. DevExpress's LinkPersistInfo
        ''' keeps it as the link's MostRecentlyUsed setting.
        ''' </summary>
        Public Sub New(userDefine As BarLinkUserDefines, beginGroup As Boolean, item As BarItem, mostRecentlyUsed As Boolean)
            Me.UserDefine = userDefine : Me.BeginGroup = beginGroup : Me.Item = item
        End Sub
    End Class

    Public Class LinksInfo
        Inherits List(Of LinkPersistInfo)
        Public Overloads Sub AddRange(links As LinkPersistInfo())
            MyBase.AddRange(links)
        End Sub
    End Class

    Public Class BarItems
        Inherits List(Of BarItem)
        Friend Owner As BarManager
        Public Overloads Sub AddRange(items As BarItem())
            For Each it In items
                Add(it)
            Next
        End Sub
        Public Overloads Sub Add(item As BarItem)
            MyBase.Add(item)
            item.Manager = Owner
        End Sub
    End Class

    ''' <summary>Owns the bar items of a form; the dock controls take no room (no bars exist).</summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize
        Public Property Form As Control
        Public Property MaxItemId As Integer
        Public Property AllowCustomization As Boolean
        Public Property Controller As Object
        Public Property Images As Object
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public ReadOnly Property Items As New BarItems

        Public Sub New()
            Items.Owner = Me
        End Sub
        Public Sub New(container As IContainer)
            Me.New()
            container?.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class BarDockControl
        Inherits Control
        Public Sub New()
            TabStop = False
        End Sub
    End Class

    ''' <summary>A context menu of bar items (shown as a ContextMenuStrip).</summary>
    Public Class PopupMenu
        Inherits Component
        Implements ISupportInitialize
        Public Property Manager As BarManager
        Public Property Name As String = ""
        Public ReadOnly Property LinksPersistInfo As New LinksInfo
        Public Event Popup As EventHandler
        Public Event CloseUp As EventHandler
        Private menu As ContextMenuStrip

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            Me.New()
            container?.Add(Me)
        End Sub

        Public ReadOnly Property Visible As Boolean
            Get
                Return menu IsNot Nothing AndAlso menu.Visible
            End Get
        End Property

        Private Function BuildMenu() As ContextMenuStrip
            menu?.Dispose()
            menu = New ContextMenuStrip
            For Each link In LinksPersistInfo
                ' Only Never hides a link in this stub, so OnlyInCustomizing items also appear in
                ' the menu at run time. In DevExpress such items show only while the bars are
                ' being customized.
                If link.Item Is Nothing OrElse link.Item.Visibility = BarItemVisibility.Never Then Continue For
                If link.BeginGroup AndAlso menu.Items.Count > 0 Then menu.Items.Add(New ToolStripSeparator)
                Dim l = link
                Dim mi As New ToolStripMenuItem(link.Item.Caption, link.Item.Glyph) With {.Enabled = link.Item.Enabled}
                AddHandler mi.Click, Sub() l.Item.OnClick(l)
                menu.Items.Add(mi)
            Next
            AddHandler menu.Closed, Sub() RaiseEvent CloseUp(Me, EventArgs.Empty)
            Return menu
        End Function

        ''' <summary>Shows the menu at a screen point.</summary>
        Public Sub ShowPopup(screenPoint As Point)
            Dim m = BuildMenu()
            RaiseEvent Popup(Me, EventArgs.Empty)
            m.Show(screenPoint)
        End Sub

        ''' <summary>
        ''' The manager argument is ignored and the menu always opens as a ContextMenuStrip. In
        ''' DevExpress this overload shows the menu through the given BarManager.
        ''' </summary>
        Public Sub ShowPopup(manager As BarManager, screenPoint As Point)
            ShowPopup(screenPoint)
        End Sub

        Public Sub HidePopup()
            menu?.Close()
        End Sub

        Public Sub AddItem(item As BarItem)
            LinksPersistInfo.Add(New LinkPersistInfo(item))
        End Sub

        Public Sub AddItems(items As BarItem())
            For Each it In items
                AddItem(it)
            Next
        End Sub

        Public Sub ClearLinks()
            LinksPersistInfo.Clear()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then menu?.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraBars.Alerter

    Public Enum AlertFormDisplaySpeed
        Immediate = 0
        Fastest = 1
        VeryFast = 2
        Fast = 3
        Deafult = 4
        Moderate = 5
        Slow = 6
    End Enum

    Public Enum AlertFormShowingEffect
        FadeIn = 0
        MoveHorizontal = 1
        MoveVertical = 2
        SlideHorizontal = 3
        SlideVertical = 4
        SlideVerticalMoving = 5
        None = 6
    End Enum

    Public Enum AlertFormLocation
        TopLeft = 0
        TopRight = 1
        BottomRight = 2
        BottomLeft = 3
    End Enum

    ''' <summary>Shows small, self-closing message windows in a corner of the screen.</summary>
    Public Class AlertControl
        Inherits Component
        Private ReadOnly openForms As New List(Of Form)
        Public ReadOnly Property AppearanceText As New AppearanceObject
        Public ReadOnly Property AppearanceCaption As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        ''' <summary>
        ''' FormShowingEffect and FormDisplaySpeed are stored but never read, so alerts appear at
        ''' once. DevExpress plays the chosen fade or slide animation at the chosen speed.
        ''' </summary>
        Public Property FormShowingEffect As AlertFormShowingEffect = AlertFormShowingEffect.FadeIn
        Public Property FormDisplaySpeed As AlertFormDisplaySpeed = AlertFormDisplaySpeed.Moderate
        Public Property FormLocation As AlertFormLocation = AlertFormLocation.BottomRight
        Public Property AutoFormDelay As Integer = 7000
        Public Property FormMaxCount As Integer
        ''' <summary>
        ''' AllowHotTrack, ShowPinButton and ShowCloseButton have no effect in this stub, because
        ''' its alert window has no pin or close button. DevExpress's alert window shows those
        ''' buttons when these are set.
        ''' </summary>
        Public Property AllowHotTrack As Boolean = True
        Public Property ShowPinButton As Boolean = True
        Public Property ShowCloseButton As Boolean = True
        Public Property AutoHeight As Boolean

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            Me.New()
            container?.Add(Me)
        End Sub

        Public Sub Show(owner As Control, caption As String, text As String)
            Show(owner, caption, text, Nothing)
        End Sub

        ''' <summary>Shows a message window; it closes itself after AutoFormDelay or on a click.</summary>
        Public Sub Show(owner As Control, caption As String, text As String, image As Image)
            If FormMaxCount > 0 Then
                While openForms.Count >= FormMaxCount
                    openForms(0).Close()
                End While
            End If
            Dim f As New AlertForm
            f.Text = caption
            f.Caption.Text = caption
            f.Body.Text = text
            If AppearanceText.Font IsNot Nothing Then f.Body.Font = AppearanceText.Font
            If Not AppearanceText.ForeColor.IsEmpty Then f.Body.ForeColor = AppearanceText.ForeColor
            If AppearanceCaption.Font IsNot Nothing Then f.Caption.Font = AppearanceCaption.Font
            Dim scr = If(owner IsNot Nothing, Screen.FromControl(owner), Screen.PrimaryScreen).WorkingArea
            Dim offset = openForms.Sum(Function(o) o.Height + 4)
            Dim x = If(FormLocation = AlertFormLocation.TopLeft OrElse FormLocation = AlertFormLocation.BottomLeft, scr.Left + 4, scr.Right - f.Width - 4)
            Dim y = If(FormLocation = AlertFormLocation.TopLeft OrElse FormLocation = AlertFormLocation.TopRight, scr.Top + 4 + offset, scr.Bottom - f.Height - 4 - offset)
            f.Location = New Point(x, y)
            openForms.Add(f)
            AddHandler f.FormClosed, Sub() openForms.Remove(f)
            Dim t As New Timer With {.Interval = Math.Max(AutoFormDelay, 500)}
            AddHandler t.Tick, Sub()
                                   t.Stop()
                                   t.Dispose()
                                   If Not f.IsDisposed Then f.Close()
                               End Sub
            Dim ownerForm = owner?.FindForm()
            If ownerForm IsNot Nothing AndAlso Not ownerForm.IsDisposed Then f.Show(ownerForm) Else f.Show()
            t.Start()
        End Sub

        Friend Class AlertForm
            Inherits Form
            Public ReadOnly Caption As New Label With {.Dock = DockStyle.Top, .Height = 22, .Font = New Font(SystemFonts.DefaultFont, FontStyle.Bold), .Padding = New Padding(6, 4, 6, 0)}
            Public ReadOnly Body As New Label With {.Dock = DockStyle.Fill, .Padding = New Padding(6)}
            Public Sub New()
                FormBorderStyle = FormBorderStyle.FixedToolWindow
                ShowInTaskbar = False
                StartPosition = FormStartPosition.Manual
                TopMost = True
                BackColor = SystemColors.Info
                Size = New Size(300, 110)
                Controls.Add(Body)
                Controls.Add(Caption)
                For Each c As Control In {Me, Caption, Body}
                    AddHandler c.Click, Sub() Close()
                Next
            End Sub
            Protected Overrides ReadOnly Property ShowWithoutActivation As Boolean
                Get
                    Return True
                End Get
            End Property
        End Class
    End Class

End Namespace

Namespace DevExpress.XtraBars.Docking

    Public Enum DockingStyle
        Float = 0
        Top = 1
        Bottom = 2
        Left = 3
        Right = 4
        Fill = 5
    End Enum

    Public Enum DockVisibility
        Visible = 0
        Hidden = 1
        AutoHide = 2
    End Enum

    Public Class VisibilityChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Visibility As DockVisibility
        Public ReadOnly Property OldVisibility As DockVisibility
        Public Sub New(visibility As DockVisibility, oldVisibility As DockVisibility)
            Me.Visibility = visibility : Me.OldVisibility = oldVisibility
        End Sub
    End Class

    Public Delegate Sub VisibilityChangedEventHandler(sender As Object, e As VisibilityChangedEventArgs)

    Public Class DockPanelOptions
        Public Property AllowDockBottom As Boolean = True
        Public Property AllowDockFill As Boolean = True
        Public Property AllowDockLeft As Boolean = True
        Public Property AllowDockRight As Boolean = True
        Public Property AllowDockTop As Boolean = True
        Public Property AllowFloating As Boolean = True
        Public Property FloatOnDblClick As Boolean = True
        Public Property ShowCloseButton As Boolean = True
        Public Property ShowMaximizeButton As Boolean = True
        Public Property ShowAutoHideButton As Boolean = True
    End Class

    ''' <summary>Holds a dock panel's contents.</summary>
    Public Class ControlContainer
        Inherits Panel
    End Class

    ''' <summary>A captioned panel; in AutoHide it folds into its AutoHideContainer strip and slides out on a click there.</summary>
    Public Class DockPanel
        Inherits Panel
        Private _visibility As DockVisibility = DockVisibility.Visible
        Private _dock As DockingStyle = DockingStyle.Float
        Private ReadOnly header As New Label With {.Dock = DockStyle.Top, .Height = 22, .BackColor = SystemColors.ActiveCaption, .ForeColor = SystemColors.ActiveCaptionText, .TextAlign = ContentAlignment.MiddleLeft}
        ''' <summary>
        ''' Options is never read, and the user cannot drag, float or redock the panel. DevExpress's
        ''' DockPanel lets the user move it by its caption, shows caption buttons, and honours these
        ''' flags.
        ''' </summary>
        Public ReadOnly Property Options As New DockPanelOptions
        Public Property ID As Guid
        Public Property OriginalSize As Size
        Public Property SavedDock As DockingStyle
        Public Property SavedIndex As Integer
        Public Property FloatSize As Size
        Public Property FloatLocation As Point
        Public Event VisibilityChanged As VisibilityChangedEventHandler
        Friend HideContainer As AutoHideContainer

        Public Sub New()
            Controls.Add(header)
            AddHandler header.Click, Sub() If _visibility = DockVisibility.AutoHide Then HideContainer?.Collapse()
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            header.Text = Text
            HideContainer?.Invalidate()
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            header.SendToBack()
        End Sub

        Public Shadows Property Dock As DockingStyle
            Get
                Return _dock
            End Get
            Set(value As DockingStyle)
                _dock = value
                If _visibility <> DockVisibility.AutoHide Then MyBase.Dock = ToDockStyle(value)
            End Set
        End Property

        Friend Shared Function ToDockStyle(d As DockingStyle) As DockStyle
            Select Case d
                Case DockingStyle.Top : Return DockStyle.Top
                Case DockingStyle.Bottom : Return DockStyle.Bottom
                Case DockingStyle.Left : Return DockStyle.Left
                Case DockingStyle.Right : Return DockStyle.Right
                Case DockingStyle.Fill : Return DockStyle.Fill
                Case Else : Return DockStyle.None
            End Select
        End Function

        Public Property Visibility As DockVisibility
            Get
                Return _visibility
            End Get
            Set(value As DockVisibility)
                If value = _visibility Then Return
                Dim old = _visibility
                _visibility = value
                Select Case value
                    Case DockVisibility.Hidden : Visible = False
                    Case DockVisibility.Visible
                        HideContainer?.Collapse()
                        Visible = True
                        MyBase.Dock = ToDockStyle(_dock)
                    Case DockVisibility.AutoHide : HideContainer?.Collapse()
                End Select
                RaiseEvent VisibilityChanged(Me, New VisibilityChangedEventArgs(value, old))
            End Set
        End Property

        Public Sub Show()
            If _visibility = DockVisibility.AutoHide AndAlso HideContainer IsNot Nothing Then HideContainer.Expand() Else Visibility = DockVisibility.Visible
        End Sub

        Public Shadows Sub Hide()
            If _visibility = DockVisibility.AutoHide AndAlso HideContainer IsNot Nothing Then HideContainer.Collapse() Else Visibility = DockVisibility.Hidden
        End Sub
    End Class

    ''' <summary>The strip that holds auto-hidden dock panels; a click on a panel's caption there slides it out.</summary>
    Public Class AutoHideContainer
        Inherits Panel
        Private expanded As DockPanel

        Public Sub New()
            Cursor = Cursors.Hand
        End Sub

        Private ReadOnly Property Panels As IEnumerable(Of DockPanel)
            Get
                Return Controls.OfType(Of DockPanel)().Concat(If(expanded IsNot Nothing AndAlso expanded.Parent IsNot Me, New DockPanel() {expanded}, New DockPanel() {}))
            End Get
        End Property

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Dim p = TryCast(e.Control, DockPanel)
            If p IsNot Nothing Then
                p.HideContainer = Me
                If expanded IsNot p Then p.Visible = False
            End If
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim x = 4
            For Each p In Panels
                Dim w = TextRenderer.MeasureText(p.Text, Font).Width + 12
                Dim r As New Rectangle(x, 1, w, Height - 3)
                e.Graphics.DrawRectangle(SystemPens.ControlDark, r)
                TextRenderer.DrawText(e.Graphics, p.Text, Font, r, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
                x += w + 4
            Next
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Dim first = Panels.FirstOrDefault()
            If first Is Nothing Then Return
            If expanded IsNot Nothing Then Collapse() Else Expand(first)
        End Sub

        ''' <summary>Slides a panel out over the form, next to this strip.</summary>
        Public Sub Expand(Optional panel As DockPanel = Nothing)
            If panel Is Nothing Then panel = Panels.FirstOrDefault()
            If panel Is Nothing OrElse Parent Is Nothing OrElse expanded Is panel Then Return
            Collapse()
            expanded = panel
            Controls.Remove(panel)
            Dim host = Parent
            Dim sz = panel.Size
            panel.Visible = True
            host.Controls.Add(panel)
            Select Case Dock
                Case DockStyle.Bottom : panel.Bounds = New Rectangle(Left, Top - sz.Height, Width, sz.Height)
                Case DockStyle.Top : panel.Bounds = New Rectangle(Left, Bottom, Width, sz.Height)
                Case DockStyle.Left : panel.Bounds = New Rectangle(Right, Top, sz.Width, Height)
                Case Else : panel.Bounds = New Rectangle(Left - sz.Width, Top, sz.Width, Height)
            End Select
            panel.BringToFront()
            Invalidate()
        End Sub

        Public Sub Collapse()
            If expanded Is Nothing Then Return
            Dim p = expanded
            expanded = Nothing
            p.Parent?.Controls.Remove(p)
            p.Visible = False
            Controls.Add(p)
            Invalidate()
        End Sub
    End Class

    ''' <summary>Keeps the form's dock panels; the panels do the work here.</summary>
    Public Class DockManager
        Inherits Component
        Implements ISupportInitialize
        Public Property Form As Control
        Public ReadOnly Property AutoHideContainers As New List(Of AutoHideContainer)
        Public ReadOnly Property TopZIndexControls As New List(Of String)
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            Me.New()
            container?.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
