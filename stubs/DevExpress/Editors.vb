' Stand-in for the DevExpress.XtraEditors editors (DevExpress WinForms), on plain Windows Forms:
' each editor is a Control holding plain controls, with a bindable EditValue and its Properties.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    ''' <summary>Base of all editors: EditValue (bindable: EditValueChanged), Properties, Enter to the next field.</summary>
    <DefaultBindingProperty("EditValue")>
    Public Class BaseEdit
        Inherits Control

        Private _props As RepositoryItem
        Private _value As Object
        Private _oldValue As Object
        Public Property EnterMoveNextControl As Boolean
        Public Property MenuManager As Object
        Public Property ErrorText As String = ""

        Public Event EditValueChanged As EventHandler
        Public Event EditValueChanging As ChangingEventHandler

        Public Sub New()
            SetStyle(ControlStyles.Selectable, False)
            AttachProperties(CreateRepositoryItem())
        End Sub

        Protected Overridable Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItem
        End Function

        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(100, 21)
            End Get
        End Property

        ''' <summary>Makes this editor use the given settings (RepositoryItem.CreateEditor).</summary>
        Friend Sub AttachProperties(item As RepositoryItem)
            If _props IsNot Nothing Then
                RemoveHandler _props.PropertiesChanged, AddressOf PropertiesChangedHandler
                RemoveHandler _props.Appearance.Changed, AddressOf PropertiesChangedHandler
                If _props.OwnerEdit Is Me Then _props.OwnerEdit = Nothing
            End If
            _props = item
            If item.OwnerEdit Is Nothing Then item.OwnerEdit = Me
            AddHandler item.PropertiesChanged, AddressOf PropertiesChangedHandler
            AddHandler item.Appearance.Changed, AddressOf PropertiesChangedHandler
            If IsEditorReady Then OnPropertiesChanged()
        End Sub

        Private Sub PropertiesChangedHandler(sender As Object, e As EventArgs)
            If IsEditorReady Then OnPropertiesChanged()
        End Sub

        ''' <summary>True once the derived editor has built its inner controls.</summary>
        Protected Overridable ReadOnly Property IsEditorReady As Boolean
            Get
                Return True
            End Get
        End Property

        ''' <summary>Applies Properties (read-only, appearance, buttons...) to the inner controls.</summary>
        Protected Overridable Sub OnPropertiesChanged()
            UpdateDisplay()
        End Sub

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Properties As RepositoryItem
            Get
                Return _props
            End Get
        End Property

        Public ReadOnly Property IsDesignMode As Boolean
            Get
                Return DesignMode
            End Get
        End Property

        Public ReadOnly Property OldEditValue As Object
            Get
                Return _oldValue
            End Get
        End Property

        ''' <summary>The binding manager of this editor's first data binding. Callers use it to commit the
        ''' edit at once (EndCurrentEdit), so this editor's value is written to the data source first.</summary>
        <Browsable(False)>
        Public ReadOnly Property BindingManager As BindingManagerBase
            Get
                Dim bm As BindingManagerBase = Nothing
                For Each b As Binding In DataBindings
                    If bm Is Nothing Then bm = b.BindingManagerBase
                    If b.IsBinding AndAlso b.DataSourceUpdateMode <> DataSourceUpdateMode.Never Then b.WriteValue()
                Next
                Return bm
            End Get
        End Property

        <Bindable(True)>
        Public Overridable Property EditValue As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                SetEditValue(value, False)
            End Set
        End Property

        Protected Shared Function IsNull(v As Object) As Boolean
            Return v Is Nothing OrElse TypeOf v Is DBNull
        End Function

        ''' <summary>Changes the value; fromText means the inner text box already shows it.</summary>
        Protected Sub SetEditValue(value As Object, fromText As Boolean)
            If IsNull(value) AndAlso IsNull(_value) Then
                _value = value
                Return
            End If
            If Object.Equals(value, _value) Then Return
            Dim e As New ChangingEventArgs(_value, value)
            OnEditValueChanging(e)
            If e.Cancel Then
                UpdateDisplay()
                Return
            End If
            _oldValue = _value
            _value = e.NewValue
            If Not fromText Then UpdateDisplay()
            OnEditValueChanged(EventArgs.Empty)
            OnTextChanged(EventArgs.Empty)
        End Sub

        Protected Overridable Sub OnEditValueChanging(e As ChangingEventArgs)
            RaiseEvent EditValueChanging(Me, e)
            _props.RaiseEditValueChanging(Me, e)
        End Sub

        Protected Overridable Sub OnEditValueChanged(e As EventArgs)
            If _props.IsLoading Then Return
            RaiseEvent EditValueChanged(Me, e)
            _props.RaiseEditValueChanged(Me, e)
        End Sub

        ''' <summary>Shows the current EditValue in the inner controls.</summary>
        Protected Overridable Sub UpdateDisplay()
        End Sub

        ''' <summary>Takes half-typed text into EditValue (dates, lookups).</summary>
        Protected Overridable Sub CommitEditText()
        End Sub

        ''' <summary>
        ''' DevExpress's DoValidate also runs the editor's validation and returns False when it
        ''' fails. This stub only commits the typed text and always returns True, without raising
        ''' Validating.
        ''' </summary>
        Public Overridable Function DoValidate() As Boolean
            CommitEditText()
            Return True
        End Function

        Protected Overrides Sub OnValidating(e As CancelEventArgs)
            CommitEditText()
            MyBase.OnValidating(e)
        End Sub

        Public Overrides Property Text As String
            Get
                Return GetDisplayText()
            End Get
            Set(value As String)
                EditValue = value
            End Set
        End Property

        Protected Overridable Function GetDisplayText() As String
            Return _props.GetDisplayText(_value)
        End Function

        ''' <summary>Wires an inner control's keys and mouse to this editor's events.</summary>
        Protected Sub HookInner(c As Control)
            AddHandler c.KeyDown, AddressOf InnerKeyDown
            AddHandler c.KeyPress, Sub(s, e) OnKeyPress(e)
            AddHandler c.KeyUp, Sub(s, e) OnKeyUp(e)
            AddHandler c.MouseDown, Sub(s, e) OnMouseDown(TranslateMouse(c, e))
            AddHandler c.MouseUp, Sub(s, e) OnMouseUp(TranslateMouse(c, e))
            AddHandler c.MouseMove, Sub(s, e) OnMouseMove(TranslateMouse(c, e))
            AddHandler c.MouseClick, Sub(s, e) OnMouseClick(TranslateMouse(c, e))
            AddHandler c.MouseDoubleClick, Sub(s, e) OnMouseDoubleClick(TranslateMouse(c, e))
            AddHandler c.Click, Sub(s, e) OnClick(e)
            AddHandler c.DoubleClick, Sub(s, e) OnDoubleClick(e)
            AddHandler c.MouseEnter, Sub(s, e) OnMouseEnter(e)
            AddHandler c.MouseLeave, Sub(s, e) OnMouseLeave(e)
        End Sub

        Private Function TranslateMouse(c As Control, e As MouseEventArgs) As MouseEventArgs
            Dim p = PointToClient(c.PointToScreen(e.Location))
            Return New MouseEventArgs(e.Button, e.Clicks, p.X, p.Y, e.Delta)
        End Function

        Private Sub InnerKeyDown(sender As Object, e As KeyEventArgs)
            OnKeyDown(e)
            If e.Handled Then Return
            If ProcessEditorKey(e) Then
                e.Handled = True
                Return
            End If
            If e.KeyCode = Keys.Enter AndAlso Not e.Control AndAlso EnterMoveNextControl Then
                CommitEditText()
                MoveNext(DirectCast(sender, Control))
                e.Handled = True
                e.SuppressKeyPress = True
            End If
        End Sub

        ''' <summary>Editor keys (popup keys, spin keys); True when used.</summary>
        Protected Overridable Function ProcessEditorKey(e As KeyEventArgs) As Boolean
            Return False
        End Function

        Private Sub MoveNext(from As Control)
            Dim root As Control = FindForm()
            If root Is Nothing Then root = Parent
            root?.SelectNextControl(from, True, True, True, True)
        End Sub

        ''' <summary>The inner control that takes the focus.</summary>
        Protected Overridable ReadOnly Property FocusControl As Control
            Get
                Return Nothing
            End Get
        End Property

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            Dim fc = FocusControl
            If fc IsNot Nothing AndAlso fc.CanFocus Then fc.Focus()
        End Sub

        Public Overridable Sub SelectAll()
        End Sub

        Public Sub Reset()
            EditValue = Nothing
        End Sub
    End Class

    ''' <summary>A button inside an editor that never takes the focus.</summary>
    Friend Class EditorButtonControl
        Inherits Button
        Public ReadOnly Info As EditorButton
        Public Sub New(info As EditorButton)
            Me.Info = info
            SetStyle(ControlStyles.Selectable, False)
            TabStop = False
            FlatStyle = FlatStyle.Flat
            FlatAppearance.BorderColor = SystemColors.ControlDark
            BackColor = SystemColors.Control
            Margin = Padding.Empty
            Dock = If(info.IsLeft, DockStyle.Left, DockStyle.Right)
            Width = If(info.Width > 0, info.Width, 18)
            Text = info.GlyphText()
            Font = New Font(SystemFonts.DefaultFont.FontFamily, 7.0F)
            Image = info.Image
            Enabled = info.Enabled
            Visible = info.Visible
        End Sub
    End Class

    ''' <summary>A single-line text editor (inner TextBox); EditValue follows the text as it is typed.</summary>
    Public Class TextEdit
        Inherits BaseEdit
        Protected Friend ReadOnly MaskBox As TextBox
        Private ReadOnly promptLabel As New Label With {.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right, .ForeColor = SystemColors.GrayText, .Visible = False}
        Private syncing As Boolean
        Private focusedBack As Color = Color.Empty

        Public Sub New()
            MaskBox = New TextBox With {.Dock = DockStyle.Fill, .BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle}
            Controls.Add(MaskBox)
            HookInner(MaskBox)
            AddHandler MaskBox.TextChanged, AddressOf MaskBoxTextChanged
            AddHandler MaskBox.KeyPress, AddressOf MaskBoxKeyPress
            AddHandler MaskBox.Enter, AddressOf MaskBoxEnter
            AddHandler MaskBox.Leave, AddressOf MaskBoxLeave
            AddHandler MaskBox.GotFocus, Sub() UpdatePrompt()
            AddHandler MaskBox.LostFocus, Sub() UpdatePrompt()
            MaskBox.Controls.Add(promptLabel)
            promptLabel.SetBounds(1, 1, MaskBox.ClientSize.Width - 2, MaskBox.ClientSize.Height - 2) ' inside the text box's border
            HookInner(promptLabel)
            AddHandler promptLabel.MouseDown, Sub() MaskBox.Focus()
            OnPropertiesChanged()
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTextEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemTextEdit)
            End Get
        End Property

        Protected Overrides ReadOnly Property IsEditorReady As Boolean
            Get
                Return MaskBox IsNot Nothing
            End Get
        End Property

        Protected Overrides ReadOnly Property FocusControl As Control
            Get
                Return MaskBox
            End Get
        End Property

        Protected Overrides Sub OnPropertiesChanged()
            Dim p = Properties
            MaskBox.ReadOnly = p.ReadOnly OrElse TextLocked()
            MaskBox.CharacterCasing = p.CharacterCasing
            MaskBox.MaxLength = If(p.MaxLength > 0, p.MaxLength, 32767)
            MaskBox.BorderStyle = If(p.BorderStyle = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            If p.PasswordChar <> Nothing Then MaskBox.PasswordChar = p.PasswordChar
            MaskBox.Visible = TextVisible()
            If Not p.Appearance.BackColor.IsEmpty Then MaskBox.BackColor = p.Appearance.BackColor
            If Not p.Appearance.ForeColor.IsEmpty Then MaskBox.ForeColor = p.Appearance.ForeColor
            If p.Appearance.Font IsNot Nothing Then MaskBox.Font = p.Appearance.Font
            MaskBox.TextAlign = If(p.Appearance.TextOptions.HAlignment = HorzAlignment.Center, HorizontalAlignment.Center,
                                   If(p.Appearance.TextOptions.HAlignment = HorzAlignment.Far, HorizontalAlignment.Right, HorizontalAlignment.Left))
            MyBase.OnPropertiesChanged()
        End Sub

        ''' <summary>Whether the text cannot be typed in (pick-only lists).</summary>
        Protected Overridable Function TextLocked() As Boolean
            Return False
        End Function

        Protected Overridable Function TextVisible() As Boolean
            Return True
        End Function

        Protected Overrides Sub OnBackColorChanged(e As EventArgs)
            MyBase.OnBackColorChanged(e)
            MaskBox.BackColor = BackColor
        End Sub

        Protected Overrides Sub OnForeColorChanged(e As EventArgs)
            MyBase.OnForeColorChanged(e)
            MaskBox.ForeColor = ForeColor
        End Sub

        Protected Overrides Sub UpdateDisplay()
            If MaskBox Is Nothing Then Return
            syncing = True
            Try
                MaskBox.Text = GetDisplayText()
            Finally
                syncing = False
            End Try
            UpdatePrompt()
        End Sub

        ''' <summary>Shows Properties.NullValuePrompt greyed out over an empty, unfocused, editable editor outside a grid.</summary>
        Private Sub UpdatePrompt()
            Dim p = Properties, v = EditValue
            promptLabel.Text = p.NullValuePrompt
            promptLabel.BackColor = MaskBox.BackColor
            promptLabel.Visible = p.NullValuePrompt <> "" AndAlso Not p.ReadOnly AndAlso Not MaskBox.Focused AndAlso MaskBox.Text = "" AndAlso
                Not TypeOf Parent Is DataGridView AndAlso (IsNull(v) OrElse (p.NullValuePromptShowForEmptyValue AndAlso "".Equals(v)))
        End Sub

        Private Sub MaskBoxTextChanged(sender As Object, e As EventArgs)
            If syncing Then Return
            OnTextEdited(MaskBox.Text)
        End Sub

        ''' <summary>The user changed the text: EditValue follows it.</summary>
        Protected Overridable Sub OnTextEdited(text As String)
            SetEditValue(ParseEditText(text), True)
        End Sub

        Protected Overridable Function ParseEditText(text As String) As Object
            Dim old = EditValue
            If text = "" AndAlso Not TypeOf old Is String Then Return DBNull.Value
            If Properties.Mask.MaskType = Mask.MaskType.Numeric Then
                Dim d As Decimal
                If Decimal.TryParse(text.Replace(",", ""), d) Then Return d
            End If
            Return text
        End Function

        Private Sub MaskBoxKeyPress(sender As Object, e As KeyPressEventArgs)
            If e.Handled OrElse Char.IsControl(e.KeyChar) OrElse MaskBox.ReadOnly Then Return
            Dim t = MaskBox.Text
            Dim nt = t.Substring(0, MaskBox.SelectionStart) & e.KeyChar & t.Substring(MaskBox.SelectionStart + MaskBox.SelectionLength)
            If Not Properties.Mask.AcceptsPartial(nt) Then e.Handled = True
        End Sub

        Private Sub MaskBoxEnter(sender As Object, e As EventArgs)
            Dim fb = Properties.AppearanceFocused.BackColor
            If Not fb.IsEmpty AndAlso Not Properties.ReadOnly Then
                focusedBack = MaskBox.BackColor
                MaskBox.BackColor = fb
            End If
        End Sub

        Private Sub MaskBoxLeave(sender As Object, e As EventArgs)
            If Not focusedBack.IsEmpty Then
                MaskBox.BackColor = focusedBack
                focusedBack = Color.Empty
            End If
        End Sub

        Protected Overrides Sub CommitEditText()
            ' Re-show the value in its display form once typing is over.
            If Not MaskBox.Focused Then UpdateDisplay()
        End Sub

        Public Overrides Sub SelectAll()
            MaskBox.SelectAll()
        End Sub

        Public Property SelectionStart As Integer
            Get
                Return MaskBox.SelectionStart
            End Get
            Set(value As Integer)
                MaskBox.SelectionStart = value
            End Set
        End Property

        Public Property SelectionLength As Integer
            Get
                Return MaskBox.SelectionLength
            End Get
            Set(value As Integer)
                MaskBox.SelectionLength = value
            End Set
        End Property

        Public Property SelectedText As String
            Get
                Return MaskBox.SelectedText
            End Get
            Set(value As String)
                MaskBox.SelectedText = value
            End Set
        End Property
    End Class

    ''' <summary>A multi-line text editor.</summary>
    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            MaskBox.Multiline = True
            MaskBox.AcceptsReturn = True
            MaskBox.ScrollBars = ScrollBars.Vertical
            MaskBox.WordWrap = True
            ' Mono's text box takes back the one-line height it was first given when its handle is created, and
            ' nothing lays it out again: the memo lays it out to fill itself whenever its height strays.
            AddHandler MaskBox.SizeChanged, Sub() If MaskBox.Dock = DockStyle.Fill AndAlso MaskBox.Height <> DisplayRectangle.Height Then PerformLayout()
        End Sub

        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(100, 96)
            End Get
        End Property

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemMemoEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemMemoEdit)
            End Get
        End Property

        Protected Overrides Sub OnPropertiesChanged()
            MaskBox.ScrollBars = Properties.ScrollBars
            MaskBox.WordWrap = Properties.WordWrap
            MyBase.OnPropertiesChanged()
        End Sub

        Public ReadOnly Property Lines As String()
            Get
                Return MaskBox.Lines
            End Get
        End Property
    End Class

    ''' <summary>A text editor with buttons (Properties.Buttons); a click raises ButtonClick.</summary>
    Public Class ButtonEdit
        Inherits TextEdit
        Private buttonControls As List(Of EditorButtonControl)
        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Dim r = New RepositoryItemButtonEdit With {.defaultButton = New EditorButton}
            r.Buttons.Add(r.defaultButton)
            Return r
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property

        Protected Overrides Sub OnPropertiesChanged()
            RebuildButtons()
            MyBase.OnPropertiesChanged()
        End Sub

        Private Sub RebuildButtons()
            If buttonControls Is Nothing Then buttonControls = New List(Of EditorButtonControl)
            Dim wanted = Properties.Buttons.ToList()
            If wanted.Count = buttonControls.Count AndAlso wanted.Select(Function(b, i) buttonControls(i).Info Is b AndAlso buttonControls(i).Text = b.GlyphText() AndAlso buttonControls(i).Enabled = b.Enabled).All(Function(x) x) Then Return
            SuspendLayout()
            For Each bc In buttonControls
                Controls.Remove(bc)
                bc.Dispose()
            Next
            buttonControls.Clear()
            For i = wanted.Count - 1 To 0 Step -1
                Dim bc As New EditorButtonControl(wanted(i))
                AddHandler bc.Click, AddressOf EditorButtonClicked
                buttonControls.Insert(0, bc)
                Controls.Add(bc)
            Next
            ResumeLayout()
        End Sub

        Private Sub EditorButtonClicked(sender As Object, e As EventArgs)
            If Not Enabled Then Return
            Dim info = DirectCast(sender, EditorButtonControl).Info
            OnClickButton(info)
        End Sub

        ''' <summary>A button was clicked; raises ButtonClick.</summary>
        Protected Overridable Sub OnClickButton(button As EditorButton)
            Dim e As New ButtonPressedEventArgs(button)
            RaiseEvent ButtonPressed(Me, e)
            RaiseEvent ButtonClick(Me, e)
            Properties.RaiseButtonClick(Me, e)
        End Sub

        Public Sub PerformClick(button As EditorButton)
            OnClickButton(button)
        End Sub

        Protected Overrides Function TextLocked() As Boolean
            Return Properties.TextEditStyle <> TextEditStyles.Standard
        End Function

        Protected Overrides Function TextVisible() As Boolean
            Return Properties.TextEditStyle <> TextEditStyles.HideTextEditor
        End Function
    End Class

    ''' <summary>A borderless window that shows an editor's drop-down part without taking the focus.</summary>
    Friend Class PopupForm
        Inherits Form
        Public Sub New()
            FormBorderStyle = FormBorderStyle.None
            ShowInTaskbar = False
            StartPosition = FormStartPosition.Manual
            BackColor = SystemColors.ControlDark
            Padding = New Padding(1)
            KeyPreview = True
        End Sub
        Protected Overrides ReadOnly Property ShowWithoutActivation As Boolean
            Get
                Return True
            End Get
        End Property
    End Class

    ''' <summary>An editor with a drop-down part: ShowPopup, ClosePopup, IsPopupOpen.</summary>
    Public Class PopupBaseEdit
        Inherits ButtonEdit
        Private popupWin As PopupForm
        Private popupContent As Control
        Public Event Popup As EventHandler
        Public Event QueryPopUp As CancelEventHandler
        Public Event CloseUp As CloseUpEventHandler
        Public Event Closed As EventHandler

        Public Sub New()
            AddHandler MaskBox.Leave, AddressOf CheckFocusLost
            AddHandler MaskBox.MouseDown, Sub(s, e) If TextLocked() AndAlso Not Properties.ReadOnly Then TogglePopup()
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemPopupBase
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemPopupBase
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemPopupBase)
            End Get
        End Property

        <Browsable(False)>
        Public ReadOnly Property IsPopupOpen As Boolean
            Get
                Return popupWin IsNot Nothing AndAlso Not popupWin.IsDisposed AndAlso popupWin.Visible
            End Get
        End Property

        ''' <summary>The control shown in the drop-down; Nothing shows none.</summary>
        Protected Overridable Function CreatePopupControl() As Control
            Return Nothing
        End Function

        ''' <summary>Called before the drop-down closes, with accept = the user picked something.</summary>
        Protected Overridable Sub OnPopupClosing(accept As Boolean)
        End Sub

        Public Overridable Sub ShowPopup()
            If IsPopupOpen OrElse Properties.ReadOnly OrElse Not Enabled OrElse Not IsHandleCreated Then Return
            Dim qe As New CancelEventArgs
            RaiseEvent QueryPopUp(Me, qe)
            If qe.Cancel Then Return
            popupContent = CreatePopupControl()
            If popupContent Is Nothing Then Return
            popupWin = New PopupForm
            Dim sz = popupContent.Size
            Dim w = Math.Max(Width, sz.Width + 2)
            If Not Properties.PopupFormSize.IsEmpty Then w = Math.Max(w, Properties.PopupFormSize.Width)
            Dim h = If(Properties.PopupFormSize.IsEmpty, sz.Height + 2, Properties.PopupFormSize.Height)
            popupContent.Dock = DockStyle.Fill
            popupWin.Controls.Add(popupContent)
            Dim scr = Screen.FromControl(Me).WorkingArea
            Dim p = PointToScreen(New Point(0, Height))
            If p.Y + h > scr.Bottom Then p.Y = PointToScreen(Point.Empty).Y - h
            If p.X + w > scr.Right Then p.X = Math.Max(scr.Left, scr.Right - w)
            popupWin.Bounds = New Rectangle(p, New Size(w, h))
            AddHandler popupWin.Deactivate, AddressOf CheckFocusLost
            AddHandler popupWin.KeyDown, AddressOf PopupKeyDown
            popupWin.Show(FindForm())
            popupWin.Bounds = New Rectangle(p, New Size(w, h))
            Properties.RaisePopup(Me)
            RaiseEvent Popup(Me, EventArgs.Empty)
            If MaskBox.CanFocus Then MaskBox.Focus()
        End Sub

        Public Overridable Sub ClosePopup()
            ClosePopupCore(True)
        End Sub

        Public Sub CancelPopup()
            ClosePopupCore(False)
        End Sub

        Private Sub ClosePopupCore(accept As Boolean)
            If Not IsPopupOpen Then Return
            OnPopupClosing(accept)
            Dim f = popupWin
            popupWin = Nothing
            f.Controls.Clear()
            popupContent = Nothing
            f.Close()
            f.Dispose()
            Dim ce As New CloseUpEventArgs(EditValue) With {.AcceptValue = accept}
            Properties.RaiseCloseUp(Me, ce)
            RaiseEvent CloseUp(Me, ce)
            RaiseEvent Closed(Me, EventArgs.Empty)
            Dim owner = FindForm()
            If owner IsNot Nothing AndAlso owner.Visible AndAlso Form.ActiveForm Is Nothing Then owner.Activate()
        End Sub

        Private Sub TogglePopup()
            If IsPopupOpen Then CancelPopup() Else ShowPopup()
        End Sub

        Private Sub CheckFocusLost(sender As Object, e As EventArgs)
            If Not IsPopupOpen OrElse Not IsHandleCreated Then Return
            BeginInvoke(New MethodInvoker(Sub()
                                              If IsPopupOpen AndAlso Not ContainsFocus AndAlso Not popupWin.ContainsFocus AndAlso Not popupWin.Focused Then CancelPopup()
                                          End Sub))
        End Sub

        Private Sub PopupKeyDown(sender As Object, e As KeyEventArgs)
            If e.KeyCode = Keys.Escape Then
                CancelPopup()
                e.Handled = True
            ElseIf e.KeyCode = Keys.Enter Then
                ClosePopup()
                e.Handled = True
            End If
        End Sub

        ''' <summary>The first button (whatever its kind, as the real control's ActionButtonIndex 0) opens the drop-down; other buttons raise ButtonClick.</summary>
        Protected Overrides Sub OnClickButton(button As EditorButton)
            If Properties.Buttons.IndexOf(button) = 0 Then
                TogglePopup()
                Return
            End If
            MyBase.OnClickButton(button)
        End Sub

        Protected Overrides Function ProcessEditorKey(e As KeyEventArgs) As Boolean
            If e.KeyCode = Keys.F4 OrElse (e.Alt AndAlso e.KeyCode = Keys.Down) Then
                TogglePopup()
                Return True
            End If
            If IsPopupOpen Then
                If e.KeyCode = Keys.Escape Then
                    CancelPopup()
                    Return True
                End If
                Return ProcessPopupKey(e)
            End If
            Return False
        End Function

        ''' <summary>Keys while the drop-down is open (move in the list, Enter picks).</summary>
        Protected Overridable Function ProcessPopupKey(e As KeyEventArgs) As Boolean
            Return False
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso popupWin IsNot Nothing Then
                popupWin.Controls.Clear()
                popupWin.Dispose()
                popupWin = Nothing
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>A text editor with a drop-down list of Properties.Items.</summary>
    Public Class ComboBoxEdit
        Inherits PopupBaseEdit
        Private list As ListBox
        Private lastIndex As Integer = -1
        Public Event SelectedIndexChanged As EventHandler
        Public Event SelectedValueChanged As EventHandler

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemComboBox
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemComboBox)
            End Get
        End Property

        Protected Overridable Function ItemCount() As Integer
            Return Properties.Items.Count
        End Function
        Protected Overridable Function ItemValue(i As Integer) As Object
            Return Properties.Items(i)
        End Function
        Protected Overridable Function ItemText(i As Integer) As String
            Dim v = Properties.Items(i)
            Return If(v Is Nothing, "", v.ToString())
        End Function

        Protected Function IndexOfValue(v As Object) As Integer
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return -1
            For i = 0 To ItemCount() - 1
                If ImageComboBoxItemCollection.ValuesEqual(ItemValue(i), v) Then Return i
            Next
            Return -1
        End Function

        <Browsable(False)>
        Public Property SelectedIndex As Integer
            Get
                Return IndexOfValue(EditValue)
            End Get
            Set(value As Integer)
                If value < 0 OrElse value >= ItemCount() Then
                    EditValue = Nothing
                Else
                    EditValue = ItemValue(value)
                End If
            End Set
        End Property

        <Browsable(False)>
        Public Property SelectedItem As Object
            Get
                Dim i = SelectedIndex
                Return If(i < 0, Nothing, SelectedItemAt(i))
            End Get
            Set(value As Object)
                EditValue = value
            End Set
        End Property

        Protected Overridable Function SelectedItemAt(i As Integer) As Object
            Return Properties.Items(i)
        End Function

        Protected Overrides Sub OnEditValueChanged(e As EventArgs)
            MyBase.OnEditValueChanged(e)
            Dim i = SelectedIndex
            If i <> lastIndex Then
                lastIndex = i
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
                Properties.RaiseSelectedIndexChanged(Me, EventArgs.Empty)
            End If
            RaiseEvent SelectedValueChanged(Me, EventArgs.Empty)
            Properties.RaiseSelectedValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Function ParseEditText(text As String) As Object
            If text = "" AndAlso Not TypeOf EditValue Is String Then Return DBNull.Value
            Return text
        End Function

        Protected Overrides Function CreatePopupControl() As Control
            If ItemCount() = 0 Then Return Nothing
            list = New ListBox With {.IntegralHeight = False, .BorderStyle = System.Windows.Forms.BorderStyle.None}
            For i = 0 To ItemCount() - 1
                list.Items.Add(ItemText(i))
            Next
            Dim rows = Math.Min(ItemCount(), Math.Max(Properties.DropDownRows, 1))
            list.Size = New Size(Width, rows * list.ItemHeight + 4)
            list.SelectedIndex = SelectedIndex
            AddHandler list.MouseClick, Sub(s, e)
                                            If list.IndexFromPoint(e.Location) >= 0 Then ClosePopup()
                                        End Sub
            Return list
        End Function

        Protected Overrides Sub OnPopupClosing(accept As Boolean)
            If accept AndAlso list IsNot Nothing AndAlso list.SelectedIndex >= 0 AndAlso list.SelectedIndex < ItemCount() Then
                SelectedIndex = list.SelectedIndex
                SelectAll()
            End If
            list = Nothing
        End Sub

        Protected Overrides Function ProcessPopupKey(e As KeyEventArgs) As Boolean
            If list Is Nothing Then Return False
            Select Case e.KeyCode
                Case Keys.Down
                    If list.SelectedIndex < list.Items.Count - 1 Then list.SelectedIndex += 1
                    Return True
                Case Keys.Up
                    If list.SelectedIndex > 0 Then list.SelectedIndex -= 1
                    Return True
                Case Keys.Enter
                    ClosePopup()
                    e.SuppressKeyPress = True
                    Return True
            End Select
            Return False
        End Function

        Protected Overrides Function ProcessEditorKey(e As KeyEventArgs) As Boolean
            If MyBase.ProcessEditorKey(e) Then Return True
            If Not IsPopupOpen AndAlso Not Properties.ReadOnly AndAlso ItemCount() > 0 AndAlso (e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down) AndAlso Not e.Alt Then
                Dim i = SelectedIndex + If(e.KeyCode = Keys.Down, 1, -1)
                If i >= 0 AndAlso i < ItemCount() Then SelectedIndex = i
                Return True
            End If
            Return False
        End Function
    End Class

    ''' <summary>A combo box that remembers typed entries in its Items.</summary>
    Public Class MRUEdit
        Inherits ComboBoxEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemMRUEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemMRUEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemMRUEdit)
            End Get
        End Property

        Protected Overrides Sub CommitEditText()
            MyBase.CommitEditText()
            Dim t = Text
            If t <> "" AndAlso IndexOfValue(t) < 0 Then
                Properties.Items.Insert(0, t)
                While Properties.MaxItemCount > 0 AndAlso Properties.Items.Count > Properties.MaxItemCount
                    Properties.Items.RemoveAt(Properties.Items.Count - 1)
                End While
            End If
        End Sub
    End Class

    ''' <summary>A pick list whose items carry a value (EditValue) and a description (Text).</summary>
    Public Class ImageComboBoxEdit
        Inherits ComboBoxEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemImageComboBox
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemImageComboBox
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemImageComboBox)
            End Get
        End Property

        Protected Overrides Function ItemCount() As Integer
            Return Properties.Items.Count
        End Function
        Protected Overrides Function ItemValue(i As Integer) As Object
            Return Properties.Items(i).Value
        End Function
        ''' <summary>
        ''' Drop-down rows show only each item's Description. Item images are never drawn, in the
        ''' list or in the text box, unlike DevExpress's ImageComboBoxEdit, which shows the image
        ''' beside the description.
        ''' </summary>
        Protected Overrides Function ItemText(i As Integer) As String
            Return Properties.Items(i).Description
        End Function
        Protected Overrides Function SelectedItemAt(i As Integer) As Object
            Return Properties.Items(i)
        End Function

        Public Shadows Property SelectedItem As Object
            Get
                Return MyBase.SelectedItem
            End Get
            Set(value As Object)
                EditValue = If(TypeOf value Is ImageComboBoxItem, DirectCast(value, ImageComboBoxItem).Value, value)
            End Set
        End Property

        Protected Overrides Function TextLocked() As Boolean
            Return True
        End Function
    End Class

    ''' <summary>A date editor: EditValue is a Date (or empty); Text is the date in the designer's format.</summary>
    Public Class DateEdit
        Inherits PopupBaseEdit
        Private cal As MonthCalendar
        Private pickedDate As Date?

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            container?.Add(Me)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemDateEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemDateEdit)
            End Get
        End Property

        <Browsable(False)>
        Public Property DateTime As Date
            Get
                Dim d As Date
                If TypeOf EditValue Is Date Then Return CDate(EditValue)
                If TypeOf EditValue Is String AndAlso Properties.ParseDate(CStr(EditValue), d) Then Return d
                Return Date.MinValue
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property

        Public Overrides Property EditValue As Object
            Get
                Return MyBase.EditValue
            End Get
            Set(value As Object)
                Dim d As Date
                If TypeOf value Is String Then
                    If CStr(value).Trim() = "" Then
                        value = Nothing
                    ElseIf Properties.ParseDate(CStr(value), d) Then
                        value = d
                    End If
                End If
                MyBase.EditValue = value
            End Set
        End Property

        ''' <summary>Typing changes the value only once the text is a whole date (or is cleared).</summary>
        Protected Overrides Sub OnTextEdited(text As String)
            Dim d As Date
            If text.Trim() = "" Then
                SetEditValue(Nothing, True)
            ElseIf text.Trim().Length >= 6 AndAlso Properties.ParseDate(text, d) Then
                SetEditValue(d, True)
            End If
        End Sub

        Protected Overrides Sub CommitEditText()
            If Not MaskBox.Focused Then UpdateDisplay()
        End Sub

        Protected Overrides Function CreatePopupControl() As Control
            cal = New MonthCalendar With {.MaxSelectionCount = 1}
            pickedDate = Nothing
            If TypeOf EditValue Is Date Then cal.SetDate(CDate(EditValue))
            Dim pnl As New Panel With {.BackColor = SystemColors.Window}
            pnl.Size = New Size(cal.Width + 2, cal.Height + 30)
            cal.Location = New Point(1, 1)
            pnl.Controls.Add(cal)
            Dim today As New Button With {.Text = "今天", .Location = New Point(4, cal.Bottom + 3), .Size = New Size(60, 23)}
            AddHandler today.Click, Sub()
                                        pickedDate = Date.Today
                                        ClosePopup()
                                    End Sub
            pnl.Controls.Add(today)
            If Properties.ShowClear Then
                Dim clr As New Button With {.Text = "清除", .Location = New Point(70, cal.Bottom + 3), .Size = New Size(60, 23)}
                AddHandler clr.Click, Sub()
                                          pickedDate = Date.MinValue
                                          ClosePopup()
                                      End Sub
                pnl.Controls.Add(clr)
            End If
            AddHandler cal.DateSelected, Sub(s, e)
                                             pickedDate = e.Start
                                             ClosePopup()
                                         End Sub
            Return pnl
        End Function

        Protected Overrides Sub OnPopupClosing(accept As Boolean)
            If accept AndAlso pickedDate.HasValue Then
                Dim d = pickedDate.Value
                If d = Date.MinValue Then
                    EditValue = Nothing
                Else
                    ' Keep the time of day the value had.
                    If TypeOf EditValue Is Date Then d = d.Date.Add(CDate(EditValue).TimeOfDay)
                    EditValue = d
                End If
            End If
            cal = Nothing
        End Sub

        Protected Overrides Function ProcessPopupKey(e As KeyEventArgs) As Boolean
            If e.KeyCode = Keys.Enter AndAlso cal IsNot Nothing Then
                pickedDate = cal.SelectionStart
                ClosePopup()
                e.SuppressKeyPress = True
                Return True
            End If
            Return False
        End Function
    End Class

    ''' <summary>A numeric editor with up/down buttons.</summary>
    Public Class BaseSpinEdit
        Inherits ButtonEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Dim r = New RepositoryItemBaseSpinEdit
            r.Buttons.Add(New EditorButton(ButtonPredefines.SpinUp))
            r.Buttons.Add(New EditorButton(ButtonPredefines.SpinDown))
            Return r
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemBaseSpinEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemBaseSpinEdit)
            End Get
        End Property

        Protected Overridable Sub Spin(up As Boolean)
        End Sub

        Protected Overrides Sub OnClickButton(button As EditorButton)
            If Properties.ReadOnly Then Return
            If button.Kind = ButtonPredefines.SpinUp OrElse button.Kind = ButtonPredefines.Up Then
                Spin(True)
            ElseIf button.Kind = ButtonPredefines.SpinDown OrElse button.Kind = ButtonPredefines.Down Then
                Spin(False)
            Else
                MyBase.OnClickButton(button)
            End If
        End Sub

        Protected Overrides Function ProcessEditorKey(e As KeyEventArgs) As Boolean
            If Properties.ReadOnly OrElse Not (e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down) Then Return False
            Spin(e.KeyCode = Keys.Up)
            Return True
        End Function
    End Class

    Public Class SpinEdit
        Inherits BaseSpinEdit

        Public Sub New()
            EditValue = 0D
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Dim r = New RepositoryItemSpinEdit
            r.Buttons.Add(New EditorButton(ButtonPredefines.SpinUp))
            r.Buttons.Add(New EditorButton(ButtonPredefines.SpinDown))
            r.Mask.MaskType = Mask.MaskType.Numeric
            Return r
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemSpinEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemSpinEdit)
            End Get
        End Property

        <Browsable(False)>
        Public Property Value As Decimal
            Get
                Dim v = EditValue
                Return If(v Is Nothing OrElse TypeOf v Is DBNull OrElse Not IsNumeric(v), 0D, CDec(v))
            End Get
            Set(value As Decimal)
                EditValue = Clamp(value)
            End Set
        End Property

        Private Function Clamp(v As Decimal) As Decimal
            If Not Properties.IsFloatValue Then v = Math.Round(v)
            If Properties.MaxValue > Properties.MinValue Then v = Math.Max(Properties.MinValue, Math.Min(Properties.MaxValue, v))
            Return v
        End Function

        Protected Overrides Sub Spin(up As Boolean)
            Value = Value + If(up, Properties.Increment, -Properties.Increment)
        End Sub

        Protected Overrides Sub CommitEditText()
            If IsNumeric(EditValue) Then
                Dim c = Clamp(CDec(EditValue))
                If c <> CDec(EditValue) Then EditValue = c
            End If
            MyBase.CommitEditText()
        End Sub
    End Class

    ''' <summary>A time editor: EditValue is a Date whose time part is edited.</summary>
    Public Class TimeEdit
        Inherits BaseSpinEdit

        Public Sub New()
            EditValue = Date.Today
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Dim r = New RepositoryItemTimeEdit
            r.Buttons.Add(New EditorButton(ButtonPredefines.SpinUp))
            r.Buttons.Add(New EditorButton(ButtonPredefines.SpinDown))
            Return r
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemTimeEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemTimeEdit)
            End Get
        End Property

        <Browsable(False)>
        Public Property Time As Date
            Get
                Return If(TypeOf EditValue Is Date, CDate(EditValue), Date.MinValue)
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property

        Public Overrides Property EditValue As Object
            Get
                Return MyBase.EditValue
            End Get
            Set(value As Object)
                Dim d As Date
                If TypeOf value Is String AndAlso Date.TryParse(CStr(value), d) Then value = d
                If TypeOf value Is TimeSpan Then value = Date.Today.Add(CType(value, TimeSpan))
                MyBase.EditValue = value
            End Set
        End Property

        Protected Overrides Sub OnTextEdited(text As String)
            Dim d As Date
            If text.Trim() = "" Then
                SetEditValue(Nothing, True)
            ElseIf Date.TryParse(text, d) Then
                SetEditValue(Time.Date.Add(d.TimeOfDay), True)
            End If
        End Sub

        Protected Overrides Sub Spin(up As Boolean)
            ' Each spin moves the time by one minute, wherever the caret is. DevExpress's TimeEdit
            ' instead spins the part under the caret: the hour, minute or second.
            Time = Time.AddMinutes(If(up, 1, -1))
        End Sub
    End Class

    ''' <summary>A text editor whose drop-down is a larger multi-line box.</summary>
    Public Class MemoExEdit
        Inherits PopupBaseEdit
        Private memo As TextBox

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemMemoExEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemMemoExEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemMemoExEdit)
            End Get
        End Property

        Protected Overrides Function TextLocked() As Boolean
            Return True
        End Function

        ''' <summary>
        ''' The drop-down is a bare multi-line text box, without the OK and Cancel buttons that
        ''' DevExpress's MemoExEdit shows. The typed text is kept only when the popup closes by
        ''' accepting; Escape or losing the focus cancels it and drops the text.
        ''' </summary>
        Protected Overrides Function CreatePopupControl() As Control
            memo = New TextBox With {.Multiline = True, .AcceptsReturn = True, .ScrollBars = Properties.ScrollBars, .WordWrap = Properties.WordWrap,
                                     .Size = New Size(Math.Max(Width, 250), 150), .Text = If(EditValue Is Nothing, "", EditValue.ToString())}
            Return memo
        End Function

        Protected Overrides Sub OnPopupClosing(accept As Boolean)
            If accept AndAlso memo IsNot Nothing AndAlso memo.Text <> Convert.ToString(EditValue) Then EditValue = memo.Text
            memo = Nothing
        End Sub

        Protected Overrides Function ProcessPopupKey(e As KeyEventArgs) As Boolean
            Return False
        End Function
    End Class

    ''' <summary>A colour picker (the colour dialog); the value is a Color or, with StoreColorAsInteger, an Integer.</summary>
    Public Class ColorEdit
        Inherits PopupBaseEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemColorEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemColorEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemColorEdit)
            End Get
        End Property

        Public Property Color As Color
            Get
                Return RepositoryItemColorEdit.ToColor(EditValue)
            End Get
            Set(value As Color)
                EditValue = Properties.ToValue(value)
            End Set
        End Property

        Protected Overrides Function TextLocked() As Boolean
            Return True
        End Function

        Protected Overrides Sub UpdateDisplay()
            MyBase.UpdateDisplay()
            Dim c = Color
            If Not c.IsEmpty Then MaskBox.BackColor = Drawing.Color.FromArgb(255, c)
        End Sub

        ''' <summary>
        ''' DevExpress's ColorEdit drops down a colour palette in a popup. This stub opens the modal
        ''' Windows colour dialog instead, so QueryPopUp, Popup, CloseUp and Closed are never
        ''' raised, and IsPopupOpen stays False.
        ''' </summary>
        Public Overrides Sub ShowPopup()
            If Properties.ReadOnly OrElse Not Enabled Then Return
            Using dlg As New ColorDialog With {.Color = If(Color.IsEmpty, Drawing.Color.White, Color), .FullOpen = True}
                If dlg.ShowDialog(FindForm()) = DialogResult.OK Then Color = dlg.Color
            End Using
        End Sub
    End Class

    ''' <summary>Shows its text as a link; a click raises Properties.Click.</summary>
    Public Class HyperLinkEdit
        Inherits ButtonEdit

        Public Sub New()
            MaskBox.ForeColor = Color.Blue
            MaskBox.Font = New Font(MaskBox.Font, FontStyle.Underline)
            MaskBox.Cursor = Cursors.Hand
            ' A click here only raises Properties.Click. In DevExpress, activating the link also
            ' raises OpenLink and, unless that is handled, starts the link held in the value; this
            ' stub does neither.
            AddHandler MaskBox.Click, Sub() Properties.RaiseClick(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemHyperLinkEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemHyperLinkEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemHyperLinkEdit)
            End Get
        End Property

        Protected Overrides Function TextLocked() As Boolean
            Return True
        End Function
    End Class

    ''' <summary>A look-up list over Properties.DataSource: EditValue is the ValueMember, Text the DisplayMember.</summary>
    Public Class LookUpEditBase
        Inherits PopupBaseEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemLookUpEditBase
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEditBase
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemLookUpEditBase)
            End Get
        End Property
    End Class

    Public Class LookUpEdit
        Inherits LookUpEditBase
        Private grid As DataGridView
        Private typed As Boolean

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            container?.Add(Me)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemLookUpEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemLookUpEdit)
            End Get
        End Property

        ''' <summary>A field of the row the current value points at.</summary>
        Public Function GetColumnValue(fieldName As String) As Object
            Dim r = Properties.GetRowByKeyValue(EditValue)
            Return If(r Is Nothing, Nothing, RepositoryItemLookUpEditBase.GetField(r, fieldName))
        End Function

        Public ReadOnly Property ItemIndex As Integer
            Get
                Dim rows = Properties.GetRows()
                Dim r = Properties.GetRowByKeyValue(EditValue)
                Return If(r Is Nothing, -1, rows.IndexOf(r))
            End Get
        End Property

        Protected Overrides Sub OnTextEdited(text As String)
            typed = True
            If text = "" Then
                SetEditValue(Nothing, True)
                Return
            End If
            If Not IsPopupOpen AndAlso Focused OrElse MaskBox.Focused AndAlso Not IsPopupOpen Then ShowPopup()
            FindInGrid(text)
        End Sub

        Protected Overrides Sub CommitEditText()
            If typed AndAlso Not IsPopupOpen Then
                typed = False
                Dim t = MaskBox.Text
                If t = "" Then
                    SetEditValue(Nothing, True)
                Else
                    Dim k = Properties.GetKeyValueByDisplayText(t)
                    If k IsNot Nothing Then EditValue = k
                End If
                UpdateDisplay()
            End If
        End Sub

        Private Function SearchField() As String
            Dim cols = Properties.Columns.Where(Function(c) c.Visible).ToList()
            If Properties.AutoSearchColumnIndex > 0 AndAlso Properties.AutoSearchColumnIndex < cols.Count Then Return cols(Properties.AutoSearchColumnIndex).FieldName
            Return If(Properties.DisplayMember <> "", Properties.DisplayMember, Properties.ValueMember)
        End Function

        Private Sub FindInGrid(text As String)
            If grid Is Nothing Then Return
            Dim f = SearchField()
            For i = 0 To grid.Rows.Count - 1
                Dim v = RepositoryItemLookUpEditBase.GetField(grid.Rows(i).DataBoundItem, f)
                If v IsNot Nothing AndAlso v.ToString().StartsWith(text, StringComparison.OrdinalIgnoreCase) Then
                    grid.CurrentCell = grid.Rows(i).Cells(grid.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.Visible).Index)
                    Return
                End If
            Next
        End Sub

        Protected Overrides Function CreatePopupControl() As Control
            Dim rows = Properties.GetRows()
            Dim src As Object = rows
            If TypeOf rows Is DataView Then src = New DataView(DirectCast(rows, DataView).Table, DirectCast(rows, DataView).RowFilter, DirectCast(rows, DataView).Sort, DataViewRowState.CurrentRows)
            grid = New DataGridView With {.ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .RowHeadersVisible = False,
                                          .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .MultiSelect = False, .AutoGenerateColumns = False,
                                          .BorderStyle = System.Windows.Forms.BorderStyle.None, .BackgroundColor = SystemColors.Window,
                                          .ColumnHeadersVisible = Properties.ShowHeader, .AllowUserToResizeRows = False}
            Dim cols = Properties.Columns.Where(Function(c) c.Visible).ToList()
            If cols.Count = 0 Then
                If TypeOf src Is DataView Then
                    For Each dc As DataColumn In DirectCast(src, DataView).Table.Columns
                        cols.Add(New LookUpColumnInfo(dc.ColumnName, dc.ColumnName))
                    Next
                ElseIf Properties.DisplayMember <> "" Then
                    cols.Add(New LookUpColumnInfo(Properties.DisplayMember, Properties.DisplayMember))
                End If
            End If
            Dim total = 0
            For Each c In cols
                Dim w = Math.Max(c.Width, 40)
                grid.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = c.FieldName, .HeaderText = c.Caption, .Width = w, .Name = c.FieldName})
                total += w
            Next
            If cols.Count = 0 Then grid.AutoGenerateColumns = True
            grid.DataSource = src
            Dim visibleRows = Math.Min(Math.Max(rows.Count, 1), Math.Max(Properties.DropDownRows, 7))
            grid.Size = New Size(If(Properties.PopupWidth > 0, Properties.PopupWidth, Math.Max(Width, total + 20)), visibleRows * 22 + If(Properties.ShowHeader, 24, 2))
            AddHandler grid.CellDoubleClick, Sub(s, e) If e.RowIndex >= 0 Then ClosePopup()
            AddHandler grid.DataBindingComplete, Sub()
                                                      Dim cur = Properties.GetRowByKeyValue(EditValue)
                                                      If cur Is Nothing Then Return
                                                      For Each gr As DataGridViewRow In grid.Rows
                                                          If ImageComboBoxItemCollection.ValuesEqual(Properties.KeyOf(gr.DataBoundItem), EditValue) AndAlso grid.Columns.Count > 0 Then
                                                              grid.CurrentCell = gr.Cells(0)
                                                              Exit For
                                                          End If
                                                      Next
                                                  End Sub
            Return grid
        End Function

        Protected Overrides Sub OnPopupClosing(accept As Boolean)
            If accept AndAlso grid IsNot Nothing AndAlso grid.CurrentRow IsNot Nothing Then
                typed = False
                EditValue = Properties.KeyOf(grid.CurrentRow.DataBoundItem)
                UpdateDisplay()
                SelectAll()
            End If
            grid = Nothing
        End Sub

        Protected Overrides Function ProcessPopupKey(e As KeyEventArgs) As Boolean
            If grid Is Nothing OrElse grid.Rows.Count = 0 Then Return False
            Dim i = If(grid.CurrentRow Is Nothing, -1, grid.CurrentRow.Index)
            Select Case e.KeyCode
                Case Keys.Down
                    If i < grid.Rows.Count - 1 Then grid.CurrentCell = grid.Rows(i + 1).Cells(0)
                    Return True
                Case Keys.Up
                    If i > 0 Then grid.CurrentCell = grid.Rows(i - 1).Cells(0)
                    Return True
                Case Keys.Enter
                    ClosePopup()
                    e.SuppressKeyPress = True
                    Return True
            End Select
            Return False
        End Function
    End Class

    ''' <summary>The panel a PopupContainerEdit drops down.</summary>
    Public Class PopupContainerControl
        Inherits Panel
        Public Property OwnerEdit As PopupContainerEdit
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property BorderStyle As BorderStyles

        Public Sub New()
            BackColor = SystemColors.Window
            Size = New Size(200, 200)
        End Sub
    End Class

    ''' <summary>A text editor that drops down Properties.PopupControl; the text stays editable.</summary>
    Public Class PopupContainerEdit
        Inherits PopupBaseEdit
        Private shownSize As Size

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemPopupContainerEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemPopupContainerEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemPopupContainerEdit)
            End Get
        End Property

        Protected Overrides Function CreatePopupControl() As Control
            Dim pc = Properties.PopupControl
            If pc Is Nothing Then Return Nothing
            pc.OwnerEdit = Me
            pc.Parent?.Controls.Remove(pc)
            shownSize = pc.Size
            pc.Visible = True
            Return pc
        End Function

        Protected Overrides Sub OnPopupClosing(accept As Boolean)
            Dim pc = Properties.PopupControl
            If pc IsNot Nothing Then
                pc.Parent?.Controls.Remove(pc)
                pc.Dock = DockStyle.None
                If Not shownSize.IsEmpty Then pc.Size = shownSize
            End If
        End Sub
    End Class

    ''' <summary>A check box editor: EditValue maps to Checked through ValueChecked/ValueUnchecked.</summary>
    Public Class CheckEdit
        Inherits BaseEdit
        Protected ReadOnly Box As CheckBox
        Private lastState As CheckState = CheckState.Unchecked
        Public Event CheckedChanged As EventHandler
        Public Event CheckStateChanged As EventHandler

        Public Sub New()
            Box = New CheckBox With {.Dock = DockStyle.Fill, .AutoCheck = False, .AutoSize = False, .UseVisualStyleBackColor = True}
            Controls.Add(Box)
            HookInner(Box)
            AddHandler Box.Click, AddressOf BoxClicked
            EditValue = False
            OnPropertiesChanged()
        End Sub

        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(75, 19)
            End Get
        End Property

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemCheckEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemCheckEdit)
            End Get
        End Property

        Protected Overrides ReadOnly Property IsEditorReady As Boolean
            Get
                Return Box IsNot Nothing
            End Get
        End Property

        Protected Overrides ReadOnly Property FocusControl As Control
            Get
                Return Box
            End Get
        End Property

        Protected Overrides Sub OnPropertiesChanged()
            Box.Text = Properties.Caption
            Dim a = Properties.Appearance
            If Not a.ForeColor.IsEmpty Then Box.ForeColor = a.ForeColor
            If Not a.BackColor.IsEmpty Then Box.BackColor = a.BackColor
            If a.Font IsNot Nothing Then Box.Font = a.Font
            MyBase.OnPropertiesChanged()
        End Sub

        Protected Overrides Sub OnBackColorChanged(e As EventArgs)
            MyBase.OnBackColorChanged(e)
            Box.BackColor = BackColor
        End Sub

        Protected Overrides Sub OnForeColorChanged(e As EventArgs)
            MyBase.OnForeColorChanged(e)
            Box.ForeColor = ForeColor
        End Sub

        Public Overrides Property Text As String
            Get
                Return Properties.Caption
            End Get
            Set(value As String)
                Properties.Caption = value
            End Set
        End Property

        <Browsable(False)>
        Public Property CheckState As CheckState
            Get
                Return Properties.GetCheckState(EditValue)
            End Get
            Set(value As CheckState)
                EditValue = Properties.GetValueByState(value)
            End Set
        End Property

        <Browsable(False)>
        Public Property Checked As Boolean
            Get
                Return CheckState = CheckState.Checked
            End Get
            Set(value As Boolean)
                CheckState = If(value, CheckState.Checked, CheckState.Unchecked)
            End Set
        End Property

        Private Sub BoxClicked(sender As Object, e As EventArgs)
            If Properties.ReadOnly OrElse Not Enabled Then Return
            If Properties.RadioGroupIndex >= 0 AndAlso Checked Then Return
            Checked = Not Checked
            Focus()
        End Sub

        Protected Overrides Function ProcessEditorKey(e As KeyEventArgs) As Boolean
            Return False
        End Function

        Protected Overrides Sub UpdateDisplay()
            If Box Is Nothing Then Return
            Dim st = Properties.GetCheckState(EditValue)
            Box.CheckState = st
            If st <> lastState Then
                lastState = st
                If st = CheckState.Checked AndAlso Properties.RadioGroupIndex >= 0 AndAlso Parent IsNot Nothing Then
                    For Each c In Parent.Controls.OfType(Of CheckEdit)()
                        If c IsNot Me AndAlso c.Properties.RadioGroupIndex = Properties.RadioGroupIndex AndAlso c.Checked Then c.Checked = False
                    Next
                End If
                OnCheckedChanged(EventArgs.Empty)
            End If
        End Sub

        Protected Overridable Sub OnCheckedChanged(e As EventArgs)
            If Properties.IsLoading Then Return
            RaiseEvent CheckedChanged(Me, e)
            RaiseEvent CheckStateChanged(Me, e)
            Properties.RaiseCheckedChanged(Me, e)
        End Sub
    End Class

    ''' <summary>A group of radio buttons over Properties.Items: EditValue is the chosen item's value.</summary>
    Public Class RadioGroup
        Inherits BaseEdit
        Private ReadOnly panel As TableLayoutPanel
        Private ReadOnly buttons As New List(Of RadioButton)
        Private lastIndex As Integer = -1
        Private building As Boolean
        Public Event SelectedIndexChanged As EventHandler

        Public Sub New()
            panel = New TableLayoutPanel With {.Dock = DockStyle.Fill, .RowCount = 1}
            Controls.Add(panel)
            OnPropertiesChanged()
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemRadioGroup
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemRadioGroup)
            End Get
        End Property

        Protected Overrides ReadOnly Property IsEditorReady As Boolean
            Get
                Return panel IsNot Nothing
            End Get
        End Property

        Protected Overrides Sub OnPropertiesChanged()
            Dim items = Properties.Items
            If buttons.Count <> items.Count OrElse buttons.Where(Function(b, i) CStr(b.Text) <> items(i).Description).Any() Then
                building = True
                panel.SuspendLayout()
                panel.Controls.Clear()
                buttons.Clear()
                Dim cols = If(Properties.Columns > 0, Properties.Columns, Math.Max(items.Count, 1))
                panel.ColumnCount = cols
                panel.ColumnStyles.Clear()
                For i = 0 To cols - 1
                    panel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F / cols))
                Next
                For Each it In items
                    Dim rb As New RadioButton With {.Text = it.Description, .AutoSize = True, .Enabled = it.Enabled}
                    AddHandler rb.CheckedChanged, AddressOf ButtonChecked
                    HookInner(rb)
                    buttons.Add(rb)
                    panel.Controls.Add(rb)
                Next
                panel.ResumeLayout()
                building = False
            End If
            For Each b In buttons
                b.AutoCheck = Not Properties.ReadOnly
            Next
            MyBase.OnPropertiesChanged()
        End Sub

        Protected Overrides ReadOnly Property FocusControl As Control
            Get
                Dim i = SelectedIndex
                Return If(i >= 0, buttons(i), buttons.FirstOrDefault())
            End Get
        End Property

        Private Sub ButtonChecked(sender As Object, e As EventArgs)
            If building Then Return
            Dim rb = DirectCast(sender, RadioButton)
            If rb.Checked Then SelectedIndex = buttons.IndexOf(rb)
        End Sub

        <Browsable(False)>
        Public Property SelectedIndex As Integer
            Get
                Return Properties.Items.GetItemIndexByValue(EditValue)
            End Get
            Set(value As Integer)
                EditValue = If(value >= 0 AndAlso value < Properties.Items.Count, Properties.Items(value).Value, Nothing)
            End Set
        End Property

        Protected Overrides Sub UpdateDisplay()
            If panel Is Nothing Then Return
            Dim i = SelectedIndex
            building = True
            For k = 0 To buttons.Count - 1
                buttons(k).Checked = (k = i)
            Next
            building = False
        End Sub

        Protected Overrides Sub OnEditValueChanged(e As EventArgs)
            MyBase.OnEditValueChanged(e)
            Dim i = SelectedIndex
            If i <> lastIndex Then
                lastIndex = i
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
                Properties.RaiseSelectedIndexChanged(Me, EventArgs.Empty)
            End If
        End Sub
    End Class

    ''' <summary>A picture box editor: EditValue is an Image or its bytes.</summary>
    Public Class PictureEdit
        Inherits BaseEdit
        Private ReadOnly box As PictureBox

        ''' <summary>
        ''' No context menu is attached, so right-clicking offers no cut, copy, paste, load or save.
        ''' DevExpress's PictureEdit shows such a menu by default.
        ''' </summary>
        Public Sub New()
            box = New PictureBox With {.Dock = DockStyle.Fill, .BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle}
            Controls.Add(box)
            HookInner(box)
            OnPropertiesChanged()
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemPictureEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemPictureEdit)
            End Get
        End Property

        Protected Overrides ReadOnly Property IsEditorReady As Boolean
            Get
                Return box IsNot Nothing
            End Get
        End Property

        Protected Overrides Sub OnPropertiesChanged()
            Select Case Properties.SizeMode
                Case PictureSizeMode.Stretch, PictureSizeMode.StretchHorizontal, PictureSizeMode.StretchVertical : box.SizeMode = PictureBoxSizeMode.StretchImage
                Case PictureSizeMode.Zoom, PictureSizeMode.Squeeze : box.SizeMode = PictureBoxSizeMode.Zoom
                Case Else : box.SizeMode = PictureBoxSizeMode.CenterImage
            End Select
            box.BorderStyle = If(Properties.BorderStyle = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            If Not Properties.Appearance.BackColor.IsEmpty Then box.BackColor = Properties.Appearance.BackColor
            MyBase.OnPropertiesChanged()
        End Sub

        <Browsable(False)>
        Public Property Image As Image
            Get
                Return box.Image
            End Get
            Set(value As Image)
                EditValue = value
            End Set
        End Property

        Protected Overrides Sub UpdateDisplay()
            If box Is Nothing Then Return
            Dim v = EditValue
            If TypeOf v Is Image Then
                box.Image = DirectCast(v, Image)
            ElseIf TypeOf v Is Byte() AndAlso DirectCast(v, Byte()).Length > 0 Then
                Try
                    box.Image = Image.FromStream(New IO.MemoryStream(DirectCast(v, Byte())))
                Catch ex As ArgumentException
                    box.Image = Nothing
                End Try
            Else
                box.Image = Nothing
            End If
        End Sub

        Protected Overrides Function GetDisplayText() As String
            Return ""
        End Function
    End Class

End Namespace
