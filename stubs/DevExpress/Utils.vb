' Stand-in for DevExpress.Utils and DevExpress.LookAndFeel (DevExpress WinForms), on plain Windows Forms:
' appearance objects, format info, shortcuts, the wait dialog and the enums the code names.
Imports System.ComponentModel

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True] = 0
        [False] = 1
        [Default] = 2
    End Enum

    Public Enum HorzAlignment
        [Default] = 0
        Near = 1
        Center = 2
        Far = 3
    End Enum

    Public Enum VertAlignment
        [Default] = 0
        Top = 1
        Center = 2
        Bottom = 3
    End Enum

    Public Enum WordWrap
        [Default] = 0
        Wrap = 1
        NoWrap = 2
    End Enum

    Public Enum FormatType
        None = 0
        Numeric = 1
        DateTime = 2
        Custom = 3
    End Enum

    ''' <summary>Format type and string; formats a value for display.</summary>
    Public Class FormatInfo
        Public Property FormatType As FormatType = FormatType.None
        Public Property FormatString As String = ""

        Public Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            If FormatString <> "" AndAlso TypeOf value Is IFormattable Then
                If FormatString.Contains("{") Then Return String.Format(FormatString, value)
                Return DirectCast(value, IFormattable).ToString(FormatString, Nothing)
            End If
            Return value.ToString()
        End Function
    End Class

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseTextOptions As Boolean
        Public Property UseImage As Boolean
    End Class

    Public Class TextOptions
        Friend Owner As AppearanceObject
        Private _h As HorzAlignment, _v As VertAlignment, _w As WordWrap
        Public Property HAlignment As HorzAlignment
            Get
                Return _h
            End Get
            Set(value As HorzAlignment)
                _h = value : Owner?.OnChanged()
            End Set
        End Property
        Public Property VAlignment As VertAlignment
            Get
                Return _v
            End Get
            Set(value As VertAlignment)
                _v = value : Owner?.OnChanged()
            End Set
        End Property
        Public Property WordWrap As WordWrap
            Get
                Return _w
            End Get
            Set(value As WordWrap)
                _w = value : Owner?.OnChanged()
            End Set
        End Property

        ''' <summary>The WinForms content alignment for these options.</summary>
        Public Function ToContentAlignment() As ContentAlignment
            Dim col As Integer = If(_h = HorzAlignment.Center, 1, If(_h = HorzAlignment.Far, 2, 0))
            Dim row As Integer = If(_v = VertAlignment.Top, 0, If(_v = VertAlignment.Bottom, 2, 1))
            Return CType(1 << (row * 4 + col), ContentAlignment)
        End Function
    End Class

    ''' <summary>Colours, font and text options of a control part; owners listen to Changed.</summary>
    Public Class AppearanceObject
        Private _back As Color = Color.Empty, _fore As Color = Color.Empty, _border As Color = Color.Empty
        Private _font As Font
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
        Public Event Changed As EventHandler

        Public Sub New()
            TextOptions.Owner = Me
        End Sub

        Public Property BackColor As Color
            Get
                Return _back
            End Get
            Set(value As Color)
                _back = value : Options.UseBackColor = Not value.IsEmpty : OnChanged()
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return _fore
            End Get
            Set(value As Color)
                _fore = value : Options.UseForeColor = Not value.IsEmpty : OnChanged()
            End Set
        End Property
        Public Property BorderColor As Color
            Get
                Return _border
            End Get
            Set(value As Color)
                ' Unlike the BackColor, ForeColor and Font setters, this setter leaves
                ' Options.UseBorderColor unchanged in this stub, whereas DevExpress turns that
                ' flag on when a border colour is set.
                _border = value : OnChanged()
            End Set
        End Property
        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value : Options.UseFont = value IsNot Nothing : OnChanged()
            End Set
        End Property
        ''' <summary>
        ''' In this stub BackColor2 is a plain auto-property that raises no Changed event and sets
        ''' no Options flag, unlike the other colours here and unlike DevExpress.
        ''' </summary>
        Public Property BackColor2 As Color

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Puts the colours and font that are set onto a plain control.</summary>
        Public Sub ApplyTo(c As Control)
            If c Is Nothing Then Return
            If Not _back.IsEmpty Then c.BackColor = _back
            If Not _fore.IsEmpty Then c.ForeColor = _fore
            If _font IsNot Nothing Then c.Font = _font
        End Sub

        Public Sub Assign(source As AppearanceObject)
            ' This stub copies the fields directly, so neither Options nor BackColor2 is taken
            ' from the source, whereas the DevExpress Assign copies the appearance options as
            ' well.
            _back = source._back : _fore = source._fore : _border = source._border : _font = source._font
            TextOptions.HAlignment = source.TextOptions.HAlignment
            TextOptions.VAlignment = source.TextOptions.VAlignment
            TextOptions.WordWrap = source.TextOptions.WordWrap
        End Sub
    End Class

    Public Class AppearanceObjectEx
        Inherits AppearanceObject
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    Public Class KeyShortcut
        Public ReadOnly Property Key As Keys
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
        Public Shared ReadOnly Property Empty As New KeyShortcut(Keys.None)
    End Class

    ''' <summary>A small modeless "please wait" window; it shows itself when created.</summary>
    Public Class WaitDialogForm
        Inherits Form
        Private ReadOnly lbl As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter}

        Public Sub New()
            Me.New("", "")
        End Sub
        Public Sub New(caption As String)
            Me.New(caption, "")
        End Sub
        Public Sub New(caption As String, title As String)
            FormBorderStyle = FormBorderStyle.FixedToolWindow
            StartPosition = FormStartPosition.CenterScreen
            ShowInTaskbar = False
            TopMost = True
            ControlBox = False
            Size = New Size(260, 90)
            Text = title
            Controls.Add(lbl)
            lbl.Text = caption
            Show()
            Refresh()
        End Sub

        Public Property Caption As String
            Get
                Return lbl.Text
            End Get
            Set(value As String)
                lbl.Text = value
                If Visible Then Refresh()
            End Set
        End Property

        Public Sub SetCaption(value As String)
            Caption = value
        End Sub
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Flat = 0
        UltraFlat = 1
        Style3D = 2
        Office2003 = 3
        Skin = 4
    End Enum

    ''' <summary>Skin settings; cosmetic here.</summary>
    Public Class UserLookAndFeel
        Public Property SkinName As String = ""
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property UseWindowsXPTheme As Boolean
        Public Property Style As LookAndFeelStyle = LookAndFeelStyle.Skin
    End Class

End Namespace
