' Stand-in for DevExpress.XtraEditors.Repository (DevExpress WinForms): the repository items, which are
' both an editor's Properties and a grid column's in-place editor settings, on plain Windows Forms.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask

Namespace DevExpress.XtraEditors.Repository

    Public Enum ExportMode
        [Default] = 0
        Value = 1
        DisplayText = 2
    End Enum

    ''' <summary>Settings of an editor. Editors listen to PropertiesChanged; a grid calls CreateEditor and GetDisplayText.</summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Private _readOnly As Boolean
        Private _border As BorderStyles = BorderStyles.Default
        Private _nullText As String = ""
        Public Property Name As String = ""
        Public Property AutoHeight As Boolean = True
        Public Property Enabled As Boolean = True
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceFocused As New AppearanceObject
        Public ReadOnly Property AppearanceReadOnly As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo
        Public Property ExportMode As ExportMode
        Public Property AllowFocused As Boolean = True
        ''' <summary>The editor these settings belong to (Nothing for a grid's repository item).</summary>
        Public Property OwnerEdit As BaseEdit

        Public Event PropertiesChanged As EventHandler
        Public Event EditValueChanged As EventHandler
        Public Event EditValueChanging As ChangingEventHandler

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property BorderStyle As BorderStyles
            Get
                Return _border
            End Get
            Set(value As BorderStyles)
                _border = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property NullText As String
            Get
                Return _nullText
            End Get
            Set(value As String)
                _nullText = value : OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>
        ''' Only the setters that call this notify editors. Auto-properties such as Name,
        ''' AutoHeight, Enabled or AllowFocused change without raising PropertiesChanged, unlike the
        ''' DevExpress setters.
        ''' </summary>
        Protected Sub OnPropertiesChanged()
            RaiseEvent PropertiesChanged(Me, EventArgs.Empty)
        End Sub

        Friend Sub RaiseEditValueChanged(sender As Object, e As EventArgs)
            RaiseEvent EditValueChanged(sender, e)
        End Sub
        Friend Sub RaiseEditValueChanging(sender As Object, e As ChangingEventArgs)
            RaiseEvent EditValueChanging(sender, e)
        End Sub

        ''' <summary>A new editor of this item's kind that uses this very item as its Properties.</summary>
        Public Function CreateEditor() As BaseEdit
            Dim ed = NewEditor()
            ed.AttachProperties(Me)
            Return ed
        End Function

        Protected Overridable Function NewEditor() As BaseEdit
            Return New TextEdit
        End Function

        ''' <summary>The text shown for a value.</summary>
        Public Overridable Function GetDisplayText(editValue As Object) As String
            If editValue Is Nothing OrElse TypeOf editValue Is DBNull Then Return ""
            If DisplayFormat.FormatString <> "" Then Return DisplayFormat.GetDisplayText(editValue)
            Return editValue.ToString()
        End Function

        Public ReadOnly Property IsLoading As Boolean
            Get
                Return initCount > 0
            End Get
        End Property
        Private initCount As Integer
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initCount += 1
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initCount -= 1
            OnPropertiesChanged()
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Private _casing As CharacterCasing = CharacterCasing.Normal
        Private _maxLength As Integer
        Public ReadOnly Property Mask As New MaskProperties
        Public Property NullValuePrompt As String = ""
        Public Property NullValuePromptShowForEmptyValue As Boolean
        Public Property AllowNullInput As DefaultBoolean = DefaultBoolean.Default
        Public Property PasswordChar As Char
        Public Property UseSystemPasswordChar As Boolean
        Public Property ValidateOnEnterKey As Boolean

        Public Property CharacterCasing As CharacterCasing
            Get
                Return _casing
            End Get
            Set(value As CharacterCasing)
                _casing = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property MaxLength As Integer
            Get
                Return _maxLength
            End Get
            Set(value As Integer)
                _maxLength = value : OnPropertiesChanged()
            End Set
        End Property

        Protected Overrides Function NewEditor() As BaseEdit
            Return New TextEdit
        End Function

        Public Overrides Function GetDisplayText(editValue As Object) As String
            If Mask.UseMaskAsDisplayFormat AndAlso Mask.EditMask <> "" AndAlso TypeOf editValue Is IFormattable AndAlso Mask.MaskType <> MaskType.RegEx Then
                Return DirectCast(editValue, IFormattable).ToString(Mask.EditMask, Nothing)
            End If
            Return MyBase.GetDisplayText(editValue)
        End Function
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
        Public Property ScrollBars As ScrollBars = ScrollBars.Vertical
        Public Property WordWrap As Boolean = True
        Public Property AcceptsReturn As Boolean = True
        Protected Overrides Function NewEditor() As BaseEdit
            Return New MemoEdit
        End Function
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Private _style As TextEditStyles = TextEditStyles.Standard
        Public ReadOnly Property Buttons As New EditorButtonCollection
        Public Property ButtonsStyle As BorderStyles = BorderStyles.Default
        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler
        Friend defaultButton As EditorButton

        Public Sub New()
            ' The buttons a designer lists while loading replace the default one the item was made with.
            AddHandler Buttons.CollectionChanged, Sub() If Not (IsLoading AndAlso Buttons.Count > 1 AndAlso Buttons.Remove(defaultButton)) Then OnPropertiesChanged()
        End Sub

        Public Property TextEditStyle As TextEditStyles
            Get
                Return _style
            End Get
            Set(value As TextEditStyles)
                _style = value : OnPropertiesChanged()
            End Set
        End Property

        Friend Sub RaiseButtonClick(sender As Object, e As ButtonPressedEventArgs)
            ' Both events fire at once with the same arguments, ButtonPressed first. In
            ' DevExpress, ButtonPressed fires when the mouse button goes down, and ButtonClick
            ' fires only after a full click.
            RaiseEvent ButtonPressed(sender, e)
            RaiseEvent ButtonClick(sender, e)
        End Sub

        Protected Overrides Function NewEditor() As BaseEdit
            Return New ButtonEdit
        End Function
    End Class

    Public Class RepositoryItemHyperLinkEdit
        Inherits RepositoryItemButtonEdit
        Public Property Caption As String = ""
        Public Property SingleClick As Boolean
        Public Property LinkColor As Color = Color.Blue
        Public Shadows Event Click As EventHandler
        Public Event OpenLink As EventHandler

        Friend Sub RaiseClick(sender As Object, e As EventArgs)
            RaiseEvent Click(sender, e)
            ' OpenLink gets plain EventArgs here and nothing is opened. DevExpress passes
            ' OpenLinkEventArgs and starts the link itself unless a handler sets Handled.
            RaiseEvent OpenLink(sender, e)
        End Sub

        Public Overrides Function GetDisplayText(editValue As Object) As String
            If Caption <> "" Then Return Caption
            Return MyBase.GetDisplayText(editValue)
        End Function

        Protected Overrides Function NewEditor() As BaseEdit
            Return New HyperLinkEdit
        End Function
    End Class

    Public Class RepositoryItemBaseSpinEdit
        Inherits RepositoryItemButtonEdit
        Public Property IsFloatValue As Boolean = True
        Public Property MinValue As Decimal
        Public Property MaxValue As Decimal
        Public Property Increment As Decimal = 1D
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemBaseSpinEdit
        Protected Overrides Function NewEditor() As BaseEdit
            Return New SpinEdit
        End Function
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemBaseSpinEdit
        Protected Overrides Function NewEditor() As BaseEdit
            Return New TimeEdit
        End Function
        Public Overrides Function GetDisplayText(editValue As Object) As String
            If TypeOf editValue Is Date Then
                ' With no display format or mask, HH:mm:ss is used whatever the culture.
                ' DevExpress falls back to the current culture's long time pattern.
                Dim f = If(DisplayFormat.FormatString <> "", DisplayFormat.FormatString, If(Mask.EditMask <> "", Mask.EditMask, "HH:mm:ss"))
                Return CDate(editValue).ToString(f)
            End If
            Return MyBase.GetDisplayText(editValue)
        End Function
    End Class

    Public Class RepositoryItemPopupBase
        Inherits RepositoryItemButtonEdit
        Public Property PopupSizeable As Boolean = True
        Public Property ShowPopupShadow As Boolean = True
        Public Property CloseOnLostFocus As Boolean = True
        Public Property PopupFormMinSize As Size
        Public Property PopupFormSize As Size
        Public Event Popup As EventHandler
        Public Event CloseUp As CloseUpEventHandler

        Public Sub New()
            defaultButton = New EditorButton(ButtonPredefines.Combo)
            Buttons.Add(defaultButton)
        End Sub

        Friend Sub RaisePopup(sender As Object)
            RaiseEvent Popup(sender, EventArgs.Empty)
        End Sub
        Friend Sub RaiseCloseUp(sender As Object, e As CloseUpEventArgs)
            RaiseEvent CloseUp(sender, e)
        End Sub
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemPopupBase
        Public ReadOnly Property Items As New ComboBoxItemCollection
        Public Property DropDownRows As Integer = 7
        Public Property Sorted As Boolean
        Public Property ImmediatePopup As Boolean
        Public Property CaseSensitiveSearch As Boolean
        Public Property AutoComplete As Boolean = True
        Public Event SelectedIndexChanged As EventHandler
        Public Event SelectedValueChanged As EventHandler

        Friend Sub RaiseSelectedIndexChanged(sender As Object, e As EventArgs)
            RaiseEvent SelectedIndexChanged(sender, e)
        End Sub
        Friend Sub RaiseSelectedValueChanged(sender As Object, e As EventArgs)
            RaiseEvent SelectedValueChanged(sender, e)
        End Sub

        Protected Overrides Function NewEditor() As BaseEdit
            Return New ComboBoxEdit
        End Function
    End Class

    Public Class RepositoryItemMRUEdit
        Inherits RepositoryItemComboBox
        Public Property MaxItemCount As Integer = 10
        Protected Overrides Function NewEditor() As BaseEdit
            Return New MRUEdit
        End Function
    End Class

    Public Class RepositoryItemImageComboBox
        Inherits RepositoryItemComboBox
        Public Shadows ReadOnly Property Items As New ImageComboBoxItemCollection
        Public Property SmallImages As Object
        Public Property LargeImages As Object
        Public Property GlyphAlignment As HorzAlignment

        Public Overrides Function GetDisplayText(editValue As Object) As String
            Dim it = Items.GetItem(editValue)
            If it IsNot Nothing Then Return it.Description
            Return MyBase.GetDisplayText(editValue)
        End Function

        Protected Overrides Function NewEditor() As BaseEdit
            Return New ImageComboBoxEdit
        End Function
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemPopupBase
        Public ReadOnly Property VistaTimeProperties As New RepositoryItemTimeEdit
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemTimeEdit
        Public Property ShowClear As Boolean = True
        Public Property ShowToday As Boolean = True
        Public Property VistaDisplayMode As DefaultBoolean
        Public Property VistaEditTime As DefaultBoolean
        Public Property MinValue As Date
        Public Property MaxValue As Date

        ''' <summary>The pattern the text uses: DisplayFormat, else the edit mask, else yyyy-MM-dd.</summary>
        Public Function TextFormat() As String
            If DisplayFormat.FormatString <> "" Then Return DisplayFormat.FormatString
            If Mask.EditMask <> "" Then Return Mask.EditMask
            ' This is a fixed fallback for every culture. With no format or mask set, DevExpress
            ' shows dates in the current culture's short date pattern.
            Return "yyyy-MM-dd"
        End Function

        ''' <summary>A date read from text in the editor's patterns, else in any usual form.</summary>
        Public Function ParseDate(text As String, ByRef result As Date) As Boolean
            text = If(text, "").Trim()
            If text = "" Then Return False
            Dim formats = {DisplayFormat.FormatString, EditFormat.FormatString, Mask.EditMask}.Where(Function(f) f <> "" AndAlso f.Length > 1).ToArray()
            If formats.Length > 0 AndAlso Date.TryParseExact(text, formats, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.AllowWhiteSpaces, result) Then Return True
            Return Date.TryParse(text, result)
        End Function

        Public Overrides Function GetDisplayText(editValue As Object) As String
            Dim d As Date
            If TypeOf editValue Is Date Then
                d = CDate(editValue)
            ElseIf TypeOf editValue Is String AndAlso ParseDate(CStr(editValue), d) Then
            Else
                Return MyBase.GetDisplayText(editValue)
            End If
            Dim f = TextFormat()
            If f.Contains("{") Then Return String.Format(f, d)
            Return d.ToString(f)
        End Function

        Protected Overrides Function NewEditor() As BaseEdit
            Return New DateEdit
        End Function
    End Class

    Public Class RepositoryItemLookUpEditBase
        Inherits RepositoryItemPopupBase
        Private _ds As Object, _display As String = "", _value As String = ""
        Public Property ImmediatePopup As Boolean
        Public Property SearchMode As SearchMode = SearchMode.AutoComplete
        Public Property DropDownRows As Integer = 7
        Public Property PopupWidth As Integer
        Public Property CaseSensitiveSearch As Boolean

        Public Property DataSource As Object
            Get
                Return _ds
            End Get
            Set(value As Object)
                _ds = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property DisplayMember As String
            Get
                Return _display
            End Get
            Set(value As String)
                _display = If(value, "") : OnPropertiesChanged()
            End Set
        End Property
        Public Property ValueMember As String
            Get
                Return _value
            End Get
            Set(value As String)
                _value = If(value, "") : OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>The data source's rows (DataRowView for tables and views, else the list's items).</summary>
        Public Function GetRows() As IList
            Dim src = _ds
            If TypeOf src Is DataSet AndAlso DirectCast(src, DataSet).Tables.Count > 0 Then src = DirectCast(src, DataSet).Tables(0)
            If TypeOf src Is DataTable Then Return DirectCast(src, DataTable).DefaultView
            If TypeOf src Is IListSource Then Return DirectCast(src, IListSource).GetList()
            If TypeOf src Is IList Then Return DirectCast(src, IList)
            If TypeOf src Is IEnumerable Then Return DirectCast(src, IEnumerable).Cast(Of Object)().ToList()
            Return New List(Of Object)
        End Function

        ''' <summary>A field of a row by name; the row itself for an empty name.</summary>
        Public Shared Function GetField(row As Object, field As String) As Object
            If row Is Nothing OrElse String.IsNullOrEmpty(field) Then Return row
            If TypeOf row Is DataRowView Then
                Dim drv = DirectCast(row, DataRowView)
                Return If(drv.Row.Table.Columns.Contains(field), drv(field), Nothing)
            End If
            Dim p = TypeDescriptor.GetProperties(row).Find(field, True)
            Return If(p Is Nothing, Nothing, p.GetValue(row))
        End Function

        Public Function KeyOf(row As Object) As Object
            Return GetField(row, If(_value <> "", _value, _display))
        End Function
        Public Function DisplayOf(row As Object) As String
            Dim v = GetField(row, If(_display <> "", _display, _value))
            Return If(v Is Nothing OrElse TypeOf v Is DBNull, "", v.ToString())
        End Function

        Public Function GetRowByKeyValue(key As Object) As Object
            If key Is Nothing OrElse TypeOf key Is DBNull Then Return Nothing
            For Each r In GetRows()
                If ImageComboBoxItemCollection.ValuesEqual(KeyOf(r), key) Then Return r
            Next
            Return Nothing
        End Function
        Public Function GetDataSourceRowByKeyValue(key As Object) As Object
            Return GetRowByKeyValue(key)
        End Function

        Public Function GetDisplayValueByKeyValue(key As Object) As Object
            Dim r = GetRowByKeyValue(key)
            Return If(r Is Nothing, Nothing, GetField(r, If(_display <> "", _display, _value)))
        End Function

        Public Function GetKeyValueByDisplayText(text As String) As Object
            For Each r In GetRows()
                If String.Equals(DisplayOf(r), text, StringComparison.OrdinalIgnoreCase) Then Return KeyOf(r)
            Next
            Return Nothing
        End Function

        Public Overrides Function GetDisplayText(editValue As Object) As String
            If editValue Is Nothing OrElse TypeOf editValue Is DBNull Then Return ""
            Dim r = GetRowByKeyValue(editValue)
            If r IsNot Nothing Then Return DisplayOf(r)
            Return If(_ds Is Nothing, editValue.ToString(), "")
        End Function
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemLookUpEditBase
        Public ReadOnly Property Columns As New LookUpColumnInfoCollection
        Public Property ShowHeader As Boolean = True
        Public Property ShowFooter As Boolean = True
        Public Property AutoSearchColumnIndex As Integer
        Public Property BestFitMode As Integer
        Protected Overrides Function NewEditor() As BaseEdit
            Return New LookUpEdit
        End Function
    End Class

    Public Class RepositoryItemPopupContainerEdit
        Inherits RepositoryItemPopupBase
        Public Property PopupControl As PopupContainerControl
        Public Property ShowPopupCloseButton As Boolean = True
        Protected Overrides Function NewEditor() As BaseEdit
            Return New PopupContainerEdit
        End Function
    End Class

    Public Class RepositoryItemColorEdit
        Inherits RepositoryItemPopupBase
        Public Property StoreColorAsInteger As Boolean
        Public Property ShowSystemColors As Boolean = True
        Public Property ShowWebColors As Boolean = True
        Public Property ShowCustomColors As Boolean = True

        ''' <summary>The colour a stored value stands for (an Integer ARGB or a Color).</summary>
        Public Shared Function ToColor(value As Object) As Color
            If TypeOf value Is Color Then Return CType(value, Color)
            If value Is Nothing OrElse TypeOf value Is DBNull OrElse Not IsNumeric(value) Then Return Color.Empty
            Return Color.FromArgb(CInt(value))
        End Function

        Public Function ToValue(c As Color) As Object
            If StoreColorAsInteger Then Return c.ToArgb()
            Return c
        End Function

        Public Overrides Function GetDisplayText(editValue As Object) As String
            Dim c = ToColor(editValue)
            If c.IsEmpty Then Return ""
            Return If(c.IsNamedColor, c.Name, $"{c.R}, {c.G}, {c.B}")
        End Function

        Protected Overrides Function NewEditor() As BaseEdit
            Return New ColorEdit
        End Function
    End Class

    Public Class RepositoryItemBlobBaseEdit
        Inherits RepositoryItemPopupBase
        Public Property ShowIcon As Boolean = True
    End Class

    Public Class RepositoryItemMemoExEdit
        Inherits RepositoryItemBlobBaseEdit
        Public Property ScrollBars As ScrollBars = ScrollBars.Vertical
        Public Property WordWrap As Boolean = True
        Protected Overrides Function NewEditor() As BaseEdit
            Return New MemoExEdit
        End Function
        Public Overrides Function GetDisplayText(editValue As Object) As String
            Return MyBase.GetDisplayText(editValue).Replace(vbCrLf, " ").Replace(vbLf, " ")
        End Function
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Private _caption As String = ""
        Private _checkStyle As CheckStyles = CheckStyles.Standard
        Public Property ValueChecked As Object = True
        Public Property ValueUnchecked As Object = False
        Public Property ValueGrayed As Object
        Public Property NullStyle As StyleIndeterminate = StyleIndeterminate.Grayed
        Public Property RadioGroupIndex As Integer = -1
        Public Property AllowGrayed As Boolean
        Public Property AutoWidth As Boolean
        Public Property GlyphAlignment As HorzAlignment
        Public Event CheckedChanged As EventHandler
        Public Event CheckStateChanged As EventHandler

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property CheckStyle As CheckStyles
            Get
                Return _checkStyle
            End Get
            Set(value As CheckStyles)
                _checkStyle = value : OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>The check state a value stands for.</summary>
        Public Function GetCheckState(value As Object) As CheckState
            If ImageComboBoxItemCollection.ValuesEqual(value, ValueChecked) Then Return CheckState.Checked
            If ImageComboBoxItemCollection.ValuesEqual(value, ValueUnchecked) Then Return CheckState.Unchecked
            If TypeOf value Is Boolean Then Return If(CBool(value), CheckState.Checked, CheckState.Unchecked)
            If AllowGrayed OrElse NullStyle = StyleIndeterminate.Grayed Then
                If value Is Nothing OrElse TypeOf value Is DBNull OrElse ImageComboBoxItemCollection.ValuesEqual(value, ValueGrayed) Then Return If(AllowGrayed, CheckState.Indeterminate, CheckState.Unchecked)
            End If
            Return CheckState.Unchecked
        End Function

        ''' <summary>The value a check state stands for.</summary>
        Public Function GetValueByState(state As CheckState) As Object
            Select Case state
                Case CheckState.Checked : Return ValueChecked
                Case CheckState.Unchecked : Return ValueUnchecked
                Case Else : Return ValueGrayed
            End Select
        End Function

        Friend Sub RaiseCheckedChanged(sender As Object, e As EventArgs)
            RaiseEvent CheckedChanged(sender, e)
            RaiseEvent CheckStateChanged(sender, e)
        End Sub

        Public Overrides Function GetDisplayText(editValue As Object) As String
            Return If(GetCheckState(editValue) = CheckState.Checked, "√", "")
        End Function

        Protected Overrides Function NewEditor() As BaseEdit
            Return New CheckEdit
        End Function
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem
        Public ReadOnly Property Items As New RadioGroupItemCollection
        Public Property Columns As Integer
        Public Event SelectedIndexChanged As EventHandler

        Public Sub New()
            AddHandler Items.CollectionChanged, Sub() OnPropertiesChanged()
        End Sub

        Friend Sub RaiseSelectedIndexChanged(sender As Object, e As EventArgs)
            RaiseEvent SelectedIndexChanged(sender, e)
        End Sub

        Public Overrides Function GetDisplayText(editValue As Object) As String
            Dim i = Items.GetItemIndexByValue(editValue)
            Return If(i >= 0, Items(i).Description, MyBase.GetDisplayText(editValue))
        End Function

        Protected Overrides Function NewEditor() As BaseEdit
            Return New RadioGroup
        End Function
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Private _sizeMode As PictureSizeMode = PictureSizeMode.Clip
        Public Property ShowMenu As Boolean = True
        Public Property PictureAlignment As ContentAlignment = ContentAlignment.MiddleCenter

        Public Property SizeMode As PictureSizeMode
            Get
                Return _sizeMode
            End Get
            Set(value As PictureSizeMode)
                _sizeMode = value : OnPropertiesChanged()
            End Set
        End Property

        Public Overrides Function GetDisplayText(editValue As Object) As String
            Return ""
        End Function

        Protected Overrides Function NewEditor() As BaseEdit
            Return New PictureEdit
        End Function
    End Class

End Namespace
