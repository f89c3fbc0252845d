' Stand-in for DevExpress.XtraEditors.Controls and DevExpress.XtraEditors.Mask (DevExpress WinForms):
' editor buttons, list items, their collections, event arguments and enums, on plain Windows Forms.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors

    Public Enum ImageLocation
        [Default] = 0
        TopCenter = 1
        TopLeft = 2
        TopRight = 3
        MiddleCenter = 4
        MiddleLeft = 5
        MiddleRight = 6
        BottomCenter = 7
        BottomLeft = 8
        BottomRight = 9
        BeforeText = 10
        AfterText = 11
        AboveText = 12
        BelowText = 13
        NearText = 14
    End Enum

    Public Enum LabelAutoSizeMode
        [Default] = 0
        None = 1
        Horizontal = 2
        Vertical = 3
    End Enum

    Public Enum LabelLineOrientation
        [Default] = 0
        Horizontal = 1
        Vertical = 2
    End Enum

    Public Enum FindMode
        [Default] = 0
        Always = 1
        FindClick = 2
    End Enum

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        NoBorder = 0
        Simple = 1
        Flat = 2
        HotFlat = 3
        UltraFlat = 4
        Style3D = 5
        Office2003 = 6
        [Default] = 7
    End Enum

    Public Enum ButtonPredefines
        Combo = -5
        Glyph = 0
        Down = 1
        Up = 2
        Left = 3
        Right = 4
        Ellipsis = 5
        Delete = 6
        OK = 7
        Plus = 8
        Minus = 9
        Redo = 10
        Undo = 11
        SpinUp = 12
        SpinDown = 13
        SpinLeft = 14
        SpinRight = 15
        Close = 16
        DropDown = 17
        Clear = 18
        Search = 19
    End Enum

    Public Enum TextEditStyles
        Standard = 0
        DisableTextEditor = 1
        HideTextEditor = 2
    End Enum

    Public Enum StyleIndeterminate
        Unchecked = 0
        Grayed = 1
        Inactive = 2
    End Enum

    Public Enum CheckStyles
        Standard = 0
        Radio = 1
        UserDefined = 2
    End Enum

    Public Enum SearchMode
        OnlyInPopup = 0
        AutoComplete = 1
        AutoFilter = 2
    End Enum

    Public Enum PictureSizeMode
        Clip = 0
        Stretch = 1
        Zoom = 2
        Squeeze = 3
        StretchHorizontal = 4
        StretchVertical = 5
    End Enum

    ''' <summary>A button inside a button editor; Kind decides its glyph.</summary>
    Public Class EditorButton
        Public Property Kind As ButtonPredefines = ButtonPredefines.Ellipsis
        Public Property Caption As String = ""
        Public Property Width As Integer = -1
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property IsLeft As Boolean
        Public Property ImageLocation As ImageLocation
        Public Property Image As Image
        Public Property Shortcut As KeyShortcut
        Public Property Appearance As AppearanceObject = New AppearanceObject
        Public Property ToolTip As String = ""
        Public Property Tag As Object
        Public Property IsDefaultButton As Boolean

        Public Sub New()
        End Sub
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean,
                       imageLocation As ImageLocation, image As Image, shortcut As KeyShortcut, appearance As AppearanceObject,
                       toolTip As String, tag As Object, superTip As Object, enableImageTransparency As Boolean)
            ' The superTip and enableImageTransparency arguments are dropped here, and a Nothing
            ' appearance keeps the button's own new AppearanceObject. The DevExpress constructor
            ' stores the super tip in the button's SuperTip.
            Me.Kind = kind : Me.Caption = caption : Me.Width = width : Me.Enabled = enabled : Me.Visible = visible
            Me.IsLeft = isLeft : Me.ImageLocation = imageLocation : Me.Image = image : Me.Shortcut = shortcut
            If appearance IsNot Nothing Then Me.Appearance = appearance
            Me.ToolTip = toolTip : Me.Tag = tag
        End Sub

        ''' <summary>The text a plain button shows for this kind.</summary>
        Public Function GlyphText() As String
            ' This helper exists only in the stub. DevExpress paints an image glyph for each
            ' ButtonPredefines kind, while this stub returns a text character. A non-empty Caption
            ' wins first, and kinds not listed here, such as Ellipsis, Redo, Undo and Search, show
            ' an ellipsis.
            If Caption <> "" Then Return Caption
            Select Case Kind
                Case ButtonPredefines.Combo, ButtonPredefines.Down, ButtonPredefines.DropDown, ButtonPredefines.SpinDown : Return "▼"
                Case ButtonPredefines.Up, ButtonPredefines.SpinUp : Return "▲"
                Case ButtonPredefines.Left, ButtonPredefines.SpinLeft : Return "◄"
                Case ButtonPredefines.Right, ButtonPredefines.SpinRight : Return "►"
                Case ButtonPredefines.Delete, ButtonPredefines.Close, ButtonPredefines.Clear : Return "×"
                Case ButtonPredefines.OK : Return "✓"
                Case ButtonPredefines.Plus : Return "+"
                Case ButtonPredefines.Minus : Return "-"
                Case ButtonPredefines.Glyph : Return If(Image Is Nothing, "…", "")
                Case Else : Return "…"
            End Select
        End Function
    End Class

    ''' <summary>A list that tells its owner when it changes.</summary>
    Public Class NotifyList(Of T)
        Inherits System.Collections.ObjectModel.Collection(Of T)
        Public Event CollectionChanged As EventHandler
        Private updating As Integer

        Public Sub AddRange(items As IEnumerable(Of T))
            If items Is Nothing Then Return
            updating += 1
            For Each it In items
                Add(it)
            Next
            updating -= 1
            OnChanged()
        End Sub
        Public Sub BeginUpdate()
            updating += 1
        End Sub
        Public Sub EndUpdate()
            updating -= 1
            OnChanged()
        End Sub
        Protected Sub OnChanged()
            If updating = 0 Then RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item) : OnChanged()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index) : OnChanged()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems() : OnChanged()
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As T)
            MyBase.SetItem(index, item) : OnChanged()
        End Sub
    End Class

    Public Class EditorButtonCollection
        Inherits NotifyList(Of EditorButton)
    End Class

    Public Class ComboBoxItemCollection
        Inherits NotifyList(Of Object)
    End Class

    Public Class ImageComboBoxItem
        Public Property Description As String = ""
        Public Property Value As Object
        Public Property ImageIndex As Integer = -1
        Public Sub New()
        End Sub
        Public Sub New(description As String, value As Object)
            Me.Description = description : Me.Value = value
        End Sub
        Public Sub New(description As String, value As Object, imageIndex As Integer)
            Me.New(description, value)
            Me.ImageIndex = imageIndex
        End Sub
        Public Sub New(description As String)
            Me.New(description, description)
        End Sub
        Public Overrides Function ToString() As String
            Return Description
        End Function
    End Class

    Public Class ImageComboBoxItemCollection
        Inherits NotifyList(Of ImageComboBoxItem)

        Public Overloads Sub Add(description As String, value As Object, imageIndex As Integer)
            Add(New ImageComboBoxItem(description, value, imageIndex))
        End Sub

        ''' <summary>The item whose value equals the given one (numbers compare by value).</summary>
        Public Function GetItem(value As Object) As ImageComboBoxItem
            For Each it In Me
                If ValuesEqual(it.Value, value) Then Return it
            Next
            Return Nothing
        End Function

        Friend Shared Function ValuesEqual(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse TypeOf a Is DBNull Then Return b Is Nothing OrElse TypeOf b Is DBNull
            If b Is Nothing OrElse TypeOf b Is DBNull Then Return False
            If a.Equals(b) Then Return True
            If IsNumeric(a) AndAlso IsNumeric(b) AndAlso Not TypeOf a Is String AndAlso Not TypeOf b Is String Then Return CDec(a) = CDec(b)
            Return a.ToString() = b.ToString()
        End Function
    End Class

    Public Class LookUpColumnInfo
        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property Width As Integer = 20
        Public Property Visible As Boolean = True
        Public Property FormatString As String = ""
        Public Property FormatType As FormatType
        Public Property Alignment As HorzAlignment
        Public Sub New()
        End Sub
        Public Sub New(fieldName As String, caption As String)
            Me.FieldName = fieldName : Me.Caption = caption
        End Sub
        Public Sub New(fieldName As String, width As Integer, caption As String)
            Me.New(fieldName, caption)
            Me.Width = width
        End Sub
        Public Sub New(fieldName As String)
            Me.New(fieldName, fieldName)
        End Sub
    End Class

    Public Class LookUpColumnInfoCollection
        Inherits NotifyList(Of LookUpColumnInfo)
        Default Public Overloads ReadOnly Property Item(fieldName As String) As LookUpColumnInfo
            Get
                Return Me.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    Public Class RadioGroupItem
        Public Property Value As Object
        Public Property Description As String = ""
        Public Property Enabled As Boolean = True
        Public Sub New()
        End Sub
        Public Sub New(value As Object, description As String)
            Me.Value = value : Me.Description = description
        End Sub
    End Class

    Public Class RadioGroupItemCollection
        Inherits NotifyList(Of RadioGroupItem)
        Public Overloads Sub Add(value As Object, description As String)
            Add(New RadioGroupItem(value, description))
        End Sub
        Public Function GetItemIndexByValue(value As Object) As Integer
            For i = 0 To Count - 1
                If ImageComboBoxItemCollection.ValuesEqual(Me(i).Value, value) Then Return i
            Next
            Return -1
        End Function
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Button As EditorButton
        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub
    End Class

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

    Public Class ChangingEventArgs
        Inherits CancelEventArgs
        Public ReadOnly Property OldValue As Object
        Public Property NewValue As Object
        Public Sub New(oldValue As Object, newValue As Object)
            Me.OldValue = oldValue : Me.NewValue = newValue
        End Sub
    End Class

    Public Delegate Sub ChangingEventHandler(sender As Object, e As ChangingEventArgs)

    Public Class CloseUpEventArgs
        Inherits EventArgs
        Public Property Value As Object
        Public Property AcceptValue As Boolean = True
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
    End Class

    Public Delegate Sub CloseUpEventHandler(sender As Object, e As CloseUpEventArgs)

End Namespace

Namespace DevExpress.XtraEditors.Mask

    Public Enum MaskType
        None = 0
        DateTime = 1
        DateTimeAdvancingCaret = 2
        Numeric = 3
        RegEx = 4
        Regular = 5
        Simple = 6
        Custom = 7
    End Enum

    Public Enum AutoCompleteType
        [Default] = 0
        None = 1
        Strong = 2
        Optimistic = 3
    End Enum

    ''' <summary>Input mask settings: the editor lets through only text the mask accepts.</summary>
    Public Class MaskProperties
        Public Property MaskType As MaskType = MaskType.None
        Public Property EditMask As String = ""
        Public Property UseMaskAsDisplayFormat As Boolean
        Public Property IgnoreMaskBlank As Boolean = True
        Public Property SaveLiteral As Boolean = True
        Public Property ShowPlaceHolders As Boolean = True
        Public Property AutoComplete As AutoCompleteType

        ''' <summary>Whether text being typed can still become valid under the mask.</summary>
        Public Function AcceptsPartial(text As String) As Boolean
            If String.IsNullOrEmpty(text) Then Return True
            ' Only Numeric and RegEx masks restrict typing in this stub, and a Numeric mask
            ' ignores EditMask: any digits, commas and one decimal point pass, so a mask of "n0"
            ' still lets "1.5" through. DevExpress also enforces DateTime, Simple and Regular
            ' masks and the digits of the numeric format.
            Select Case MaskType
                Case MaskType.Numeric
                    Return System.Text.RegularExpressions.Regex.IsMatch(text, "^-?[\d,]*([.]\d*)?$")
                Case MaskType.RegEx
                    If EditMask = "" Then Return True
                    Return System.Text.RegularExpressions.Regex.IsMatch(text, "^(?:" & EditMask & ")$")
                Case Else
                    Return True
            End Select
        End Function

    End Class

End Namespace
