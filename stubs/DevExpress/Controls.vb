' Stand-in for the DevExpress.XtraEditors forms, buttons, labels and containers (DevExpress WinForms),
' on plain Windows Forms.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors

    ''' <summary>A form with DevExpress-style Appearance and LookAndFeel.</summary>
    Public Class XtraForm
        Inherits Form
        ''' <summary>
        ''' LookAndFeel is kept here and on every other control in this file, but nothing reads it
        ''' when painting. In DevExpress it selects the skin and style the control is drawn with.
        ''' </summary>
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public ReadOnly Property Appearance As New AppearanceObject

        Public Sub New()
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub
    End Class

    ''' <summary>A user control with DevExpress-style Appearance and LookAndFeel.</summary>
    Public Class XtraUserControl
        Inherits UserControl
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public ReadOnly Property Appearance As New AppearanceObject

        Public Sub New()
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub
    End Class

    ''' <summary>A push button with Appearance, ButtonStyle and ImageLocation.</summary>
    Public Class SimpleButton
        Inherits Button
        Private _style As BorderStyles = BorderStyles.Default
        Private _imageLocation As ImageLocation = ImageLocation.Default
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public ReadOnly Property Appearance As New AppearanceObject
        ''' <summary>
        ''' AllowFocus is only stored, so the button still takes focus when clicked or tabbed to. In
        ''' DevExpress, setting AllowFocus to False keeps the button from receiving focus.
        ''' </summary>
        Public Property AllowFocus As Boolean = True
        Public Property MenuManager As Object
        Public Property ImageIndex2 As Integer

        Public Sub New()
            UseVisualStyleBackColor = True
            AddHandler Appearance.Changed, AddressOf ApplyAppearance
        End Sub

        ' While the base paints the face, border and image, Text reads empty: the caption is drawn by OnPaint
        ' with DevExpress's small padding and without clipping, so it shows in buttons 21-25 px high too,
        ' which Mono's 4 px padding and whole-line clipping leave blank. A button with an image keeps Mono's layout.
        Private paintingFace As Boolean

        Public Overrides Property Text As String
            Get
                Return If(paintingFace, "", MyBase.Text)
            End Get
            Set(value As String)
                MyBase.Text = value
            End Set
        End Property

        ''' <summary>Where the caption is centred: the client area less a 2 px margin.</summary>
        Protected Overridable ReadOnly Property CaptionBounds As Rectangle
            Get
                Return Rectangle.Inflate(ClientRectangle, -2, -1)
            End Get
        End Property

        Protected Overrides Sub OnPaint(pevent As PaintEventArgs)
            paintingFace = Image Is Nothing
            Try
                MyBase.OnPaint(pevent)
            Finally
                paintingFace = False
            End Try
            If Image IsNot Nothing OrElse Text = "" Then Return
            Dim flags = TextFormatFlags.SingleLine Or TextFormatFlags.NoClipping Or TextFormatFlags.VerticalCenter Or
                If(TextAlign = ContentAlignment.MiddleLeft OrElse TextAlign = ContentAlignment.TopLeft OrElse TextAlign = ContentAlignment.BottomLeft, TextFormatFlags.Left,
                   If(TextAlign = ContentAlignment.MiddleRight OrElse TextAlign = ContentAlignment.TopRight OrElse TextAlign = ContentAlignment.BottomRight, TextFormatFlags.Right, TextFormatFlags.HorizontalCenter))
            If Not UseMnemonic Then flags = flags Or TextFormatFlags.NoPrefix
            TextRenderer.DrawText(pevent.Graphics, Text, Font, CaptionBounds, If(Enabled, ForeColor, SystemColors.GrayText), flags)
        End Sub

        Protected Overridable Sub ApplyAppearance(sender As Object, e As EventArgs)
            If Not Appearance.BackColor.IsEmpty Then
                BackColor = Appearance.BackColor
                UseVisualStyleBackColor = False
            End If
            If Not Appearance.ForeColor.IsEmpty Then ForeColor = Appearance.ForeColor
            If Appearance.Font IsNot Nothing Then Font = Appearance.Font
            If Not Appearance.BorderColor.IsEmpty Then FlatAppearance.BorderColor = Appearance.BorderColor
        End Sub

        Public Property ButtonStyle As BorderStyles
            Get
                Return _style
            End Get
            Set(value As BorderStyles)
                _style = value
                Select Case value
                    Case BorderStyles.NoBorder
                        FlatStyle = FlatStyle.Flat : FlatAppearance.BorderSize = 0
                    Case BorderStyles.Flat, BorderStyles.HotFlat, BorderStyles.UltraFlat, BorderStyles.Simple, BorderStyles.Office2003
                        FlatStyle = FlatStyle.Flat : FlatAppearance.BorderSize = 1
                    Case Else
                        FlatStyle = FlatStyle.Standard
                End Select
            End Set
        End Property

        Public Property ImageLocation As ImageLocation
            Get
                Return _imageLocation
            End Get
            Set(value As ImageLocation)
                _imageLocation = value
                Select Case value
                    Case ImageLocation.TopCenter, ImageLocation.AboveText
                        ImageAlign = ContentAlignment.TopCenter : TextImageRelation = TextImageRelation.ImageAboveText
                    Case ImageLocation.TopLeft
                        ImageAlign = ContentAlignment.TopLeft : TextImageRelation = TextImageRelation.Overlay
                    Case ImageLocation.MiddleRight, ImageLocation.AfterText
                        ImageAlign = ContentAlignment.MiddleRight : TextImageRelation = TextImageRelation.TextBeforeImage
                    Case ImageLocation.MiddleCenter
                        ImageAlign = ContentAlignment.MiddleCenter : TextImageRelation = TextImageRelation.Overlay
                    Case Else
                        ImageAlign = ContentAlignment.MiddleLeft : TextImageRelation = TextImageRelation.ImageBeforeText
                End Select
            End Set
        End Property
    End Class

    ''' <summary>A button with a drop-down arrow; the arrow raises ArrowButtonClick, ShowDropDown opens DropDownControl.</summary>
    Public Class DropDownButton
        Inherits SimpleButton
        Private Const ArrowWidth As Integer = 16
        Public Property DropDownControl As Object
        Public Property ActAsDropDown As Boolean
        Public Event ArrowButtonClick As EventHandler
        Public Event ShowDropDownControl As EventHandler

        ''' <summary>Opens the drop-down (a PopupMenu, a ContextMenuStrip or a control) below the button.</summary>
        Public Sub ShowDropDown()
            Dim p As New Point(0, Height)
            Select Case True
                Case TypeOf DropDownControl Is XtraBars.PopupMenu
                    DirectCast(DropDownControl, XtraBars.PopupMenu).ShowPopup(PointToScreen(p))
                Case TypeOf DropDownControl Is ContextMenuStrip
                    DirectCast(DropDownControl, ContextMenuStrip).Show(Me, p)
                Case TypeOf DropDownControl Is ContextMenu
                    DirectCast(DropDownControl, ContextMenu).Show(Me, p)
                Case TypeOf DropDownControl Is Control
                    Dim dd As New ToolStripDropDown With {.Padding = Padding.Empty}
                    dd.Items.Add(New ToolStripControlHost(DirectCast(DropDownControl, Control)))
                    dd.Show(Me, p)
            End Select
            RaiseEvent ShowDropDownControl(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            Dim pt = PointToClient(MousePosition)
            If Not ActAsDropDown AndAlso pt.X >= Width - ArrowWidth AndAlso ClientRectangle.Contains(pt) Then
                RaiseEvent ArrowButtonClick(Me, e)
                If DropDownControl IsNot Nothing Then ShowDropDown()
                Return
            End If
            MyBase.OnClick(e)
            If ActAsDropDown AndAlso DropDownControl IsNot Nothing Then ShowDropDown()
        End Sub

        Protected Overrides ReadOnly Property CaptionBounds As Rectangle
            Get
                Dim r = MyBase.CaptionBounds
                Return New Rectangle(r.X, r.Y, Math.Max(0, r.Width - ArrowWidth), r.Height)
            End Get
        End Property

        Protected Overrides Sub OnPaint(pevent As PaintEventArgs)
            MyBase.OnPaint(pevent)
            Dim x = Width - ArrowWidth
            Using pen As New Pen(SystemColors.ControlDark)
                pevent.Graphics.DrawLine(pen, x, 4, x, Height - 5)
            End Using
            Dim cx = x + ArrowWidth \ 2, cy = Height \ 2
            pevent.Graphics.FillPolygon(If(Enabled, Brushes.Black, Brushes.Gray), {New Point(cx - 4, cy - 2), New Point(cx + 4, cy - 2), New Point(cx, cy + 2)})
        End Sub
    End Class

    ''' <summary>A label with Appearance, AutoSizeMode, a DevExpress BorderStyle and an optional line.</summary>
    Public Class LabelControl
        Inherits Label
        Private _border As BorderStyles = BorderStyles.Default
        Private _autoSizeMode As LabelAutoSizeMode = LabelAutoSizeMode.Default
        Private _lineVisible As Boolean
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property LineColor As Color = Color.Empty
        Public Property LineStyle As DashStyle = DashStyle.Solid
        Public Property LineOrientation As LabelLineOrientation
        Public Property ShowLineShadow As Boolean

        Public Sub New()
            AutoSize = True
            AddHandler Appearance.Changed, AddressOf ApplyAppearance
        End Sub

        Private Sub ApplyAppearance(sender As Object, e As EventArgs)
            Appearance.ApplyTo(Me)
            TextAlign = Appearance.TextOptions.ToContentAlignment()
            AutoEllipsis = Appearance.TextOptions.WordWrap = WordWrap.NoWrap AndAlso Not AutoSize
        End Sub

        Public Shadows Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _autoSizeMode
            End Get
            Set(value As LabelAutoSizeMode)
                _autoSizeMode = value
                AutoSize = (value = LabelAutoSizeMode.Default OrElse value = LabelAutoSizeMode.Horizontal)
                If value = LabelAutoSizeMode.Vertical Then FitHeight()
            End Set
        End Property

        Private Sub FitHeight()
            If _autoSizeMode <> LabelAutoSizeMode.Vertical OrElse Width <= 0 Then Return
            Dim sz = TextRenderer.MeasureText(Text, Font, New Size(Width, Integer.MaxValue), TextFormatFlags.WordBreak)
            Height = sz.Height + Padding.Vertical + 2
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            FitHeight()
        End Sub

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _border
            End Get
            Set(value As BorderStyles)
                _border = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder OrElse value = BorderStyles.Default, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        Public Property LineVisible As Boolean
            Get
                Return _lineVisible
            End Get
            Set(value As Boolean)
                _lineVisible = value : Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Not _lineVisible Then Return
            Using pen As New Pen(If(LineColor.IsEmpty, SystemColors.ControlDark, LineColor)) With {.DashStyle = LineStyle}
                If LineOrientation = LabelLineOrientation.Vertical Then
                    e.Graphics.DrawLine(pen, Width \ 2, 0, Width \ 2, Height)
                Else
                    Dim x = If(Text = "", 0, TextRenderer.MeasureText(Text, Font).Width + 2)
                    e.Graphics.DrawLine(pen, x, Height \ 2, Width, Height \ 2)
                End If
            End Using
        End Sub
    End Class

    ''' <summary>A panel with Appearance and a DevExpress BorderStyle.</summary>
    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize
        Private _border As BorderStyles = BorderStyles.Default
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property FireScrollEventOnMouseWheel As Boolean
        ''' <summary>
        ''' ContentImage is only stored and is never painted. DevExpress's PanelControl, unlike this
        ''' code, draws it as the panel's content image.
        ''' </summary>
        Public Property ContentImage As Image

        Public Sub New()
            MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _border
            End Get
            Set(value As BorderStyles)
                _border = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None,
                                        If(value = BorderStyles.Style3D, System.Windows.Forms.BorderStyle.Fixed3D, System.Windows.Forms.BorderStyle.FixedSingle))
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A captioned group box with Appearance and AppearanceCaption.</summary>
    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize
        Public ReadOnly Property Appearance As New AppearanceObject
        ''' <summary>
        ''' AppearanceCaption is never hooked to the group box, so its settings do not change how
        ''' the caption looks. DevExpress uses it to style the caption.
        ''' </summary>
        Public ReadOnly Property AppearanceCaption As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property BorderStyle As BorderStyles = BorderStyles.Default
        ''' <summary>
        ''' ShowCaption is only stored, so the GroupBox still draws its Text when ShowCaption is
        ''' False. DevExpress's GroupControl hides the caption in that case.
        ''' </summary>
        Public Property ShowCaption As Boolean = True
        Public Property FireScrollEventOnMouseWheel As Boolean

        Public Sub New()
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.ViewInfo
    ''' <summary>Placeholder so the namespace the code imports exists.</summary>
    Public Class BaseEditViewInfo
    End Class
End Namespace
