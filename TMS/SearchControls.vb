Namespace TMS.GUI.Control

    ''' <summary>A search-panel entry (CommonHelper.InitSearchPanel): sLimit is its where-fragment
    ''' (" AND …", "" when nothing was entered); ResetSearch clears the input.</summary>
    Public Interface ISearch
        ''' <summary>
        ''' The fragment is appended to a where clause that is already open, so it must begin with "
        ''' AND " or be empty.
        ''' </summary>
        ReadOnly Property sLimit As String
        Sub ResetSearch()
    End Interface

    ''' <summary>Title label plus one input; field is TABLE.FIELD in the grid's SQL.</summary>
    Public MustInherit Class ucSearchEditBase
        Inherits UserControl
        Implements ISearch

        Protected ReadOnly lblTitle As Label
        Protected ReadOnly tableName As String
        Protected ReadOnly fieldName As String

        ''' <summary>
        ''' Lays the entry out as a title column 84 wide, then the editor at x 88. An editorWidth of
        ''' 130 and height 22 give a control of 222×24. With a Nothing editor, only the label is
        ''' placed and the subclass lays out its own editors.
        ''' </summary>
        Protected Sub New(ByVal title As String, ByVal table As String, ByVal field As String, ByVal editor As Windows.Forms.Control, ByVal editorWidth As Integer, ByVal height As Integer)
            tableName = If(table, "").Trim
            fieldName = If(field, "").Trim
            Margin = New Padding(2)
            lblTitle = New Label With {.Text = title, .AutoSize = False, .TextAlign = ContentAlignment.MiddleRight, .Location = New Point(0, 2), .Size = New Size(84, 20)}
            Controls.Add(lblTitle)
            If editor IsNot Nothing Then
                editor.Location = New Point(88, 0)
                editor.Size = New Size(editorWidth, height)
                Controls.Add(editor)
            End If
            Size = New Size(88 + editorWidth + 4, height + 2)
        End Sub

        Public MustOverride ReadOnly Property sLimit As String Implements ISearch.sLimit
        Public MustOverride Sub ResetSearch() Implements ISearch.ResetSearch

        ''' <summary>The column as the SQL names it.</summary>
        Protected ReadOnly Property Column As String
            Get
                ' With an empty table name the bare field name is used. For example, table "O" and
                ' field "NO" give "O.NO", while table "" gives "NO".
                Return If(tableName = "", fieldName, tableName & "." & fieldName)
            End Get
        End Property

        ''' <summary>
        ''' Doubles any single quote inside the value, so O'Neil becomes 'O''Neil'.
        ''' </summary>
        Protected Shared Function Quote(ByVal s As String) As String
            Return "'" & s.Replace("'", "''") & "'"
        End Function

        ''' <summary>" AND col = 'v'", or "" for a blank value.</summary>
        Protected Function EqualsLimit(ByVal value As String) As String
            value = If(value, "").Trim
            ' An exact match on the trimmed value. A blank value adds no condition at all.
            Return If(value = "", "", " AND " & Column & " = " & Quote(value))
        End Function
    End Class

    ''' <summary>文本: the column contains the text.</summary>
    Public Class ucSearchEditString
        Inherits ucSearchEditBase
        Private ReadOnly edt As CTextEdit

        ''' <summary>
        ''' The editor is created in the argument list and then passed through the private
        ''' constructor. The base constructor runs before any field of this class is set, so it can
        ''' only place an editor it is handed.
        ''' </summary>
        Public Sub New(ByVal title As String, ByVal table As String, ByVal field As String)
            MyClass.New(title, table, field, New CTextEdit With {.Name = "edtValue"})
        End Sub

        Private Sub New(ByVal title As String, ByVal table As String, ByVal field As String, ByVal e As CTextEdit)
            MyBase.New(title, table, field, e, 130, 22)
            edt = e
        End Sub

        Public Overrides ReadOnly Property sLimit As String
            Get
                Dim v As String = If(edt.Text, "").Trim
                ' Matches the typed text anywhere in the column. For example, "沪" gives " AND T.F
                ' LIKE '%沪%'".
                Return If(v = "", "", " AND " & Column & " LIKE " & Quote("%" & v & "%"))
            End Get
        End Property

        Public Overrides Sub ResetSearch()
            edt.EditValue = Nothing
        End Sub
    End Class

    ''' <summary>日期: a from-to range (days inclusive); preDate 当日/当月 presets today or this month.</summary>
    Public Class ucSearchEditDate
        Inherits ucSearchEditBase
        Private ReadOnly edtFrom As CDateEdit
        Private ReadOnly edtTo As CDateEdit
        ''' <summary>
        ''' Holds the trimmed preset name. Any value other than 当日 or 当月 means no preset.
        ''' </summary>
        Private ReadOnly preDate As String

        Public Sub New(ByVal title As String, ByVal table As String, ByVal field As String, ByVal preDate As String)
            MyClass.New(title, table, field, preDate, New CDateEdit With {.Name = "edtFrom"}, New CDateEdit With {.Name = "edtTo"})
        End Sub

        Private Sub New(ByVal title As String, ByVal table As String, ByVal field As String, ByVal preDate As String, ByVal f As CDateEdit, ByVal t As CDateEdit)
            ' Passing no editor and a width of 0 makes the base add only the title. This
            ' constructor then places the two date editors and the "至" label itself and sets the
            ' final size to 316×24.
            MyBase.New(title, table, field, Nothing, 0, 22)
            edtFrom = f : edtTo = t : Me.preDate = If(preDate, "").Trim
            f.SetBounds(88, 0, 100, 22)
            Dim lblTo As New Label With {.Text = "至", .AutoSize = False, .TextAlign = ContentAlignment.MiddleCenter, .Location = New Point(190, 2), .Size = New Size(20, 20)}
            t.SetBounds(212, 0, 100, 22)
            Controls.AddRange(New Windows.Forms.Control() {f, lblTo, t})
            Size = New Size(316, 24)
            ' Applies the preset at creation, so a 当日 or 当月 entry starts out filled in.
            ResetSearch()
        End Sub

        Public Overrides ReadOnly Property sLimit As String
            Get
                Dim s As String = ""
                Dim d As Date? = DateOf(edtFrom)
                ' The lower bound is inclusive from the start of the From day. For the upper
                ' bound, one day is added and the comparison is strict. A To day D therefore
                ' becomes "< D+1", which keeps rows with any time of day on D. Either bound may be
                ' missing.
                If d.HasValue Then s &= " AND " & Column & " >= DATE'" & d.Value.ToString("yyyy-MM-dd") & "'"
                d = DateOf(edtTo)
                If d.HasValue Then s &= " AND " & Column & " < DATE'" & d.Value.AddDays(1).ToString("yyyy-MM-dd") & "'"
                Return s
            End Get
        End Property

        ''' <summary>Back to the preset (当日, 当月), or empty without one.</summary>
        Public Overrides Sub ResetSearch()
            Select Case preDate
                Case "当日"
                    edtFrom.EditValue = Today : edtTo.EditValue = Today
                Case "当月"
                    Dim first As New Date(Today.Year, Today.Month, 1)
                    ' Going forward a month from the 1st and back one day gives the month's last
                    ' day, whether the month has 28, 29, 30 or 31 days.
                    edtFrom.EditValue = first : edtTo.EditValue = first.AddMonths(1).AddDays(-1)
                Case Else
                    edtFrom.EditValue = Nothing : edtTo.EditValue = Nothing
            End Select
        End Sub

        Private Shared Function DateOf(ByVal e As CDateEdit) As Date?
            Dim v As Object = e.EditValue
            ' Empty values and values that are not dates give no bound, so CDate below is only
            ' reached for real dates.
            If v Is Nothing OrElse IsDBNull(v) OrElse Not IsDate(v) Then Return Nothing
            Return CDate(v).Date
        End Function
    End Class

    ''' <summary>批量查询: one value per line (or separated by commas, spaces, tabs); the column is one of them.</summary>
    Public Class ucSearchEditMuti
        Inherits ucSearchEditBase
        Private ReadOnly edt As CMemoEdit

        Public Sub New(ByVal title As String, ByVal table As String, ByVal field As String)
            MyClass.New(title, table, field, New CMemoEdit With {.Name = "edtValues"})
        End Sub

        Private Sub New(ByVal title As String, ByVal table As String, ByVal field As String, ByVal e As CMemoEdit)
            MyBase.New(title, table, field, e, 160, 48)
            edt = e
        End Sub

        Public Overrides ReadOnly Property sLimit As String
            Get
                ' Values may be separated by line breaks, commas (ASCII or full-width),
                ' semicolons, spaces or tabs, so a single value cannot contain a space. Blanks are
                ' dropped and duplicates removed with a case-sensitive comparison. For example,
                ' "A01, A02" on one line and "A01" on the next give ('A01','A02').
                Dim values = If(edt.Text, "").Split(New Char() {ControlChars.Cr, ControlChars.Lf, ","c, "，"c, ";"c, " "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries) _
                    .Select(Function(v) v.Trim).Where(Function(v) v <> "").Distinct.ToList
                If values.Count = 0 Then Return ""
                Return " AND " & Column & " IN (" & String.Join(",", values.Select(Function(v) Quote(v))) & ")"
            End Get
        End Property

        Public Overrides Sub ResetSearch()
            edt.EditValue = Nothing
        End Sub
    End Class

    ''' <summary>标准下拉框 on a code list: a CComboBoxEdit whose TypeCode is dropCode; the column equals the choice.</summary>
    Public Class ucSearchEditDropDown
        Inherits ucSearchEditBase
        Private ReadOnly edt As CComboBoxEdit

        Public Sub New(ByVal title As String, ByVal table As String, ByVal field As String, ByVal dropCode As String)
            MyClass.New(title, table, field, New CComboBoxEdit With {.Name = "edtValue", .TypeCode = dropCode})
        End Sub

        Private Sub New(ByVal title As String, ByVal table As String, ByVal field As String, ByVal e As CComboBoxEdit)
            MyBase.New(title, table, field, e, 130, 22)
            edt = e
        End Sub

        Public Overrides ReadOnly Property sLimit As String
            Get
                ' Uses the editor's text, so a typed value that is not in the list still filters.
                Return EqualsLimit(edt.Text)
            End Get
        End Property

        Public Overrides Sub ResetSearch()
            edt.EditValue = Nothing
        End Sub
    End Class

    ''' <summary>标准下拉框 on TS_CUSTOMER/TS_SUPPLIER: a CPopupEdit picker; the column equals the picked name.</summary>
    Public Class ucSearchEditDropDownPopup
        Inherits ucSearchEditBase
        Private ReadOnly edt As CPopupEdit

        Public Sub New(ByVal title As String, ByVal table As String, ByVal field As String, ByVal dropCode As String)
            MyClass.New(title, table, field, New CPopupEdit With {.Name = "edtValue", .TypeCode = dropCode})
        End Sub

        Private Sub New(ByVal title As String, ByVal table As String, ByVal field As String, ByVal e As CPopupEdit)
            MyBase.New(title, table, field, e, 130, 22)
            edt = e
        End Sub

        Public Overrides ReadOnly Property sLimit As String
            Get
                Return EqualsLimit(edt.Text)
            End Get
        End Property

        Public Overrides Sub ResetSearch()
            ' The picked row is cleared along with the text, so a reset entry keeps nothing of the
            ' earlier pick.
            edt.selectedRow = Nothing
            edt.EditValue = Nothing
        End Sub
    End Class

    ''' <summary>标准下拉框 on any other code: a CMRUEdit whose TypeCode is dropCode; the column equals the entry.</summary>
    Public Class ucSearchEditDropDownMRU
        Inherits ucSearchEditBase
        Private ReadOnly edt As CMRUEdit

        Public Sub New(ByVal title As String, ByVal table As String, ByVal field As String, ByVal dropCode As String)
            MyClass.New(title, table, field, New CMRUEdit With {.Name = "edtValue", .TypeCode = dropCode})
        End Sub

        Private Sub New(ByVal title As String, ByVal table As String, ByVal field As String, ByVal e As CMRUEdit)
            MyBase.New(title, table, field, e, 130, 22)
            edt = e
        End Sub

        Public Overrides ReadOnly Property sLimit As String
            Get
                Return EqualsLimit(edt.Text)
            End Get
        End Property

        Public Overrides Sub ResetSearch()
            edt.EditValue = Nothing
        End Sub
    End Class

    ''' <summary>自定义下拉框: items are GRID_SEARCH_DROP rows (ITEM_SEQ, ITEM_TEXT, ITEM_SQL); the chosen
    ''' item's ITEM_SQL is the fragment.</summary>
    Public Class ucSearchEditDropDownSQL
        Inherits ucSearchEditBase
        Private ReadOnly edt As CComboBoxEdit
        Private ReadOnly itemSql As New Dictionary(Of String, String)

        Public Sub New(ByVal title As String, ByVal items As DataTable)
            MyClass.New(title, items, New CComboBoxEdit With {.Name = "edtValue"})
        End Sub

        Private Sub New(ByVal title As String, ByVal items As DataTable, ByVal e As CComboBoxEdit)
            ' No table or field is given, because the fragment comes whole from ITEM_SQL and
            ' Column is never used.
            MyBase.New(title, "", "", e, 130, 22)
            edt = e
            If items Is Nothing Then Exit Sub
            Dim rows As IEnumerable(Of DataRow) = items.Rows.Cast(Of DataRow)()
            ' ITEM_SEQ is compared as a number through Val, so "10" sorts after "9", and text that
            ' is not a number counts as 0. OrderBy is stable, so rows with equal ITEM_SEQ keep
            ' their table order.
            If items.Columns.Contains("ITEM_SEQ") Then rows = rows.OrderBy(Function(r) Val(r("ITEM_SEQ").ToString))
            For Each r As DataRow In rows
                Dim text As String = r("ITEM_TEXT").ToString
                ' When two rows share the same ITEM_TEXT, only the first in sorted order is kept,
                ' so the list shows each text once.
                If itemSql.ContainsKey(text) Then Continue For
                itemSql(text) = r("ITEM_SQL").ToString
                e.Properties.Items.Add(text)
            Next
        End Sub

        Public Overrides ReadOnly Property sLimit As String
            Get
                Dim fragment As String = Nothing
                ' Text that is not in the list, including typed text, adds nothing. An item whose
                ' ITEM_SQL is blank also adds nothing.
                If Not itemSql.TryGetValue(If(edt.Text, ""), fragment) OrElse fragment.Trim = "" Then Return ""
                ' A fragment that already starts with "AND " in any case is kept as it is. "and
                ' X=1" becomes " and X=1", while "X=1" becomes " AND X=1".
                If fragment.TrimStart.StartsWith("AND ", StringComparison.OrdinalIgnoreCase) Then Return " " & fragment.Trim
                Return " AND " & fragment.Trim
            End Get
        End Property

        Public Overrides Sub ResetSearch()
            edt.EditValue = Nothing
        End Sub
    End Class

    ''' <summary>A detail-panel field (CommonHelper.InitDetailPanel): caption plus a date editor tagged TABLE.FIELD for BindFields.</summary>
    Public Class ucFormEditDate
        Inherits UserControl

        Public Sub New(ByVal caption As String, ByVal table As String, ByVal fieldCode As String)
            Margin = New Padding(2)
            Controls.Add(New Label With {.Text = caption, .AutoSize = False, .TextAlign = ContentAlignment.MiddleRight, .Location = New Point(0, 2), .Size = New Size(84, 20)})
            ' The tag "TABLE.FIELD" is what BindFields reads to tie this editor to that column of
            ' the first row.
            Controls.Add(New CDateEdit With {.Name = "edt" & fieldCode, .Tag = table & "." & fieldCode, .Location = New Point(88, 0), .Size = New Size(130, 22)})
            Size = New Size(222, 24)
        End Sub
    End Class

    ''' <summary>A detail-panel field: caption plus a text editor tagged TABLE.FIELD for BindFields.</summary>
    Public Class ucFormEditString
        Inherits UserControl

        Public Sub New(ByVal caption As String, ByVal table As String, ByVal fieldCode As String)
            Margin = New Padding(2)
            Controls.Add(New Label With {.Text = caption, .AutoSize = False, .TextAlign = ContentAlignment.MiddleRight, .Location = New Point(0, 2), .Size = New Size(84, 20)})
            ' Uses the same layout and tag rule as ucFormEditDate, with a text editor in place of
            ' the date editor.
            Controls.Add(New CTextEdit With {.Name = "edt" & fieldCode, .Tag = table & "." & fieldCode, .Location = New Point(88, 0), .Size = New Size(130, 22)})
            Size = New Size(222, 24)
        End Sub
    End Class

End Namespace
