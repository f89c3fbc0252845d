' CGridControl, its data side: formula and script columns, duplicate checks, captions, Excel export,
' printing and the layouts kept on this machine.
Imports System.ComponentModel
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports TMS.GUI.LogixConnector

Namespace TMS.GUI.Control

    Partial Public Class CGridControl

        ''' <summary>Runs a SELECT of this control; @p0, @p1 … stand for the values.</summary>
        Private Shared Function Query(sql As String, ParamArray values() As Object) As DataSet
            ' The values bind by position, so the first element fills @p0 and the next @p1;
            ' QueryRow numbers its placeholders the same way.
            Return UIProxy.GetDataSetBySql(sql, values)
        End Function

#Region "Bound table"
        ''' <summary>The DataTable behind DataSource (a DataTable or a DataView of one).</summary>
        Private Function BoundTable() As DataTable
            ' A DataView is unwrapped to its whole table, so rows the view filters out still count
            ' for the calculations and the duplicate check; any other source gives Nothing, and
            ' those callers then return without doing anything.
            If TypeOf DataSource Is DataTable Then Return DirectCast(DataSource, DataTable)
            If TypeOf DataSource Is DataView Then Return DirectCast(DataSource, DataView).Table
            Return Nothing
        End Function

        ''' <summary>Follows DataSource so the automatic formulas and dropdowns listen to the bound table.</summary>
        Private Sub SyncTable()
            Dim t = BoundTable()
            ' Returning on an unchanged table keeps Table_ColumnChanged from being attached a
            ' second time.
            If t Is _table Then Return
            ' The previous table is detached first, so edits to a table no longer bound stop
            ' recalculating this grid.
            If _table IsNot Nothing Then RemoveHandler _table.ColumnChanged, AddressOf Table_ColumnChanged
            _table = t
            If t IsNot Nothing Then AddHandler t.ColumnChanged, AddressOf Table_ColumnChanged
        End Sub

        ''' <summary>B_AUTO_MATH / B_AUTO_SQL columns follow edits of their trigger fields (AUTO_FIELD, else the
        ''' fields they name); DROP_SQL dropdowns follow their AUTO_FIELD; the focused row turns read-only once locked.</summary>
        Private Sub Table_ColumnChanged(sender As Object, e As DataColumnChangeEventArgs)
            If Same(e.Column.ColumnName, RowStyleField) Then _bandRows.Clear()
            ' This runs before the _calculating check, so the focused row's editability also
            ' follows values written by the formulas themselves.
            If b_ZD AndAlso _view IsNot Nothing AndAlso e.Row Is _view.GetDataRow(_view.FocusedRowHandle) Then _view.OptionsBehavior.Editable = Not IsRowReadOnly(e.Row)
            ' CalcCell's own writes raise ColumnChanged again; the flag stops those nested events,
            ' because the loop below already chains the dependent columns itself.
            If _calculating Then Return
            ' changed starts with the edited column and grows with each column recalculated, so a
            ' later column fed by an earlier result is done in the same pass; e.g. editing QTY
            ' recalculates AMOUNT = [QTY]*[PRICE], and then TAX = [AMOUNT]*0.1 if TAX comes after
            ' AMOUNT in MATH_SEQ order.
            Dim changed As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {e.Column.ColumnName}
            _calculating = True
            Try
                For Each car In CalcRows()
                    ' Only a column whose auto flag is "1" and whose matching expression is
                    ' non-blank reacts to an edit; the others are refreshed only by DoCalcAllRows.
                    If Not (car("B_AUTO_MATH").ToString = "1" AndAlso car("CALC_MATH").ToString.Trim <> "") AndAlso
                       Not (car("B_AUTO_SQL").ToString = "1" AndAlso car("CALC_SQL").ToString.Trim <> "") Then Continue For
                    If Not Triggers(car, e.Row.Table).Overlaps(changed) Then Continue For
                    CalcCell(car, e.Row)
                    ' The target is added even when CalcCell left its value unchanged, so columns
                    ' later in the order that read it are still recalculated.
                    changed.Add(car("COL_FIELD").ToString.Trim)
                Next
            Finally
                ' The reset sits in Finally so an uncaught error, such as a failing script query,
                ' does not leave automatic recalculation switched off.
                _calculating = False
            End Try
            ' Dropdown refilling is limited to the focused row and comes after the loop, so it
            ' works on the row as the formulas left it.
            If _view IsNot Nothing AndAlso e.Row Is _view.GetDataRow(_view.FocusedRowHandle) Then FillDropSql(e.Row, e.Column.ColumnName)
        End Sub

        Private Function Triggers(car As DataRow, t As DataTable) As HashSet(Of String)
            ' A filled AUTO_FIELD replaces the derived list entirely; names are split on / or ,
            ' and matched without case, e.g. "QTY/PRICE" gives {QTY, PRICE}.
            Dim auto = car("AUTO_FIELD").ToString.Trim
            If auto <> "" Then Return New HashSet(Of String)(auto.Split("/"c, ","c).Select(Function(s) s.Trim), StringComparer.OrdinalIgnoreCase)
            ' Without AUTO_FIELD, every [bracketed] name and every bare identifier in both
            ' expressions is a candidate; words such as IIF or AND drop out when ResolveField
            ' finds no column or caption by that name.
            Dim names = Regex.Matches(car("CALC_MATH").ToString & " " & car("CALC_SQL").ToString, "\[([^\]]+)\]|[^\W\d]\w*").Cast(Of Match)()
            ' Captions are resolved to their field names, so the set holds column names and can be
            ' compared with changed.
            Return New HashSet(Of String)(names.Select(Function(m) ResolveField(If(m.Groups(1).Success, m.Groups(1).Value, m.Value), t)).Where(Function(f) f IsNot Nothing), StringComparer.OrdinalIgnoreCase)
        End Function
#End Region

#Region "Formula and script columns"
        ''' <summary>Evaluates the formula (CALC_MATH) and script (CALC_SQL) columns on every row, in MATH_SEQ order,
        ''' behind a wait dialog.</summary>
        Public Sub DoCalcAllRows()
            Dim wd As New DevExpress.Utils.WaitDialogForm("正在计算，请稍候...", "计算")
            Try
                DoCalcAllRowsNoDlg()
            Finally
                ' Close and Dispose sit in Finally, so the dialog goes away even when a
                ' calculation throws.
                wd.Close()
                wd.Dispose()
            End Try
        End Sub

        ''' <summary>DoCalcAllRows without the dialog.</summary>
        Public Sub DoCalcAllRowsNoDlg()
            ' SyncTable runs first, so a DataSource assigned since the last call gets its
            ' ColumnChanged handler before the formulas run.
            SyncTable()
            Dim t = BoundTable()
            If t Is Nothing Then Return
            ' The flag keeps each write from starting the per-edit chain in Table_ColumnChanged;
            ' here the order comes from the outer loop instead.
            _calculating = True
            Try
                ' Columns form the outer loop, so each formula column is finished on every row
                ' before the next column in MATH_SEQ order reads it.
                For Each car In CalcRows()
                    For Each row As DataRow In t.Rows
                        ' Deleted rows are skipped because reading their current values throws.
                        If row.RowState <> DataRowState.Deleted Then CalcCell(car, row)
                    Next
                Next
            Finally
                _calculating = False
            End Try
        End Sub

        Private Function CalcRows() As List(Of DataRow)
            ' Val turns a blank or non-numeric sequence into 0, so such columns come first;
            ' COL_SEQ breaks ties, e.g. MATH_SEQ 1 with COL_SEQ 5 runs before MATH_SEQ 1 with
            ' COL_SEQ 7, and both run before MATH_SEQ 2.
            Return CarRows.Where(Function(r) r("CALC_MATH").ToString.Trim <> "" OrElse r("CALC_SQL").ToString.Trim <> "").
                OrderBy(Function(r) Val(r("MATH_SEQ").ToString)).ThenBy(Function(r) Val(r("COL_SEQ").ToString)).ToList()
        End Function

        ''' <summary>One row's value of a formula column, else of its script; written only when it changes.</summary>
        Private Sub CalcCell(car As DataRow, row As DataRow)
            Dim f = car("COL_FIELD").ToString.Trim
            ' Settings for a field the bound table lacks are ignored.
            If Not row.Table.Columns.Contains(f) Then Return
            Dim v As Object
            Try
                ' When both CALC_MATH and CALC_SQL are filled, the formula is used and the script
                ' is not run.
                If car("CALC_MATH").ToString.Trim <> "" Then
                    v = EvalFormula(car("CALC_MATH").ToString, row)
                Else
                    Dim t = QueryRow(car("CALC_SQL").ToString, row).Tables(0)
                    ' Only the first cell of the result counts; no rows or no columns give "",
                    ' which ToColumnType turns into DBNull for non-text columns.
                    v = If(t.Rows.Count = 0 OrElse t.Columns.Count = 0, "", Convert.ToString(t.Rows(0)(0)))
                End If
                ' e.g. a script returning "12.5" for a Decimal column is stored as the Decimal
                ' 12.5.
                v = ToColumnType(v, row.Table.Columns(f).DataType)
            Catch ex As Exception When TypeOf ex Is ArithmeticException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is FormatException
                ' Bad arithmetic, casts, or text that will not parse leave the cell DBNull instead
                ' of stopping the edit; other exceptions, such as query errors, still propagate.
                v = DBNull.Value
            End Try
            ' Comparing first skips the write, and with it a ColumnChanged event and a row-state
            ' change, when the value is unchanged; Equals compares boxed values by type, which
            ' ToColumnType has already matched to the column.
            If Not row(f).Equals(v) Then row(f) = v
        End Sub

        Private Shared Function ToColumnType(v As Object, type As Type) As Object
            ' Nothing, DBNull, and empty text for a non-text column all become DBNull; a String
            ' column keeps "" as it is.
            If v Is Nothing OrElse TypeOf v Is DBNull OrElse (TypeOf v Is String AndAlso CStr(v) = "" AndAlso type IsNot GetType(String)) Then Return DBNull.Value
            ' A NaN or infinite Double result is stored as DBNull, not as that value.
            If TypeOf v Is Double AndAlso (Double.IsNaN(CDbl(v)) OrElse Double.IsInfinity(CDbl(v))) Then Return DBNull.Value
            ' InvariantCulture makes numeric text parse the same way on every machine, e.g. "1.5"
            ' uses a dot as the decimal separator.
            Return Convert.ChangeType(v, type, CultureInfo.InvariantCulture)
        End Function

        ''' <summary>Runs a script whose [FIELD] (or [caption]) placeholders take the row's values as parameters: a bare
        ''' one the value, one inside a quoted text its text ('a[F]b' runs as ('a' || @p0 || 'b')).</summary>
        Private Function QueryRow(sql As String, row As DataRow) As DataSet
            Dim values As New List(Of Object)
            ' Each substituted field appends its value to values and returns the matching
            ' placeholder, so numbering follows the order of occurrence: [A] and then [B] become
            ' @p0 and @p1.
            Dim param = Function(m As Match, asText As Boolean) As String
                            Dim f = ResolveField(m.Groups(1).Value, row.Table)
                            ' A name that is neither a column nor a caption is left as written,
                            ' brackets included.
                            If f Is Nothing Then Return m.Value
                            Dim v = row(f)
                            ' A bare placeholder passes the value as it is, DBNull included;
                            ' inside quotes it passes text, with dates formatted as yyyy-MM-dd
                            ' HH:mm:ss.
                            values.Add(If(Not asText, v, If(TypeOf v Is Date, CDate(v).ToString("yyyy-MM-dd HH:mm:ss"), v.ToString)))
                            Return "@p" & (values.Count - 1).ToString()
                        End Function
            ' Each match is either a whole quoted literal (with '' as an escaped quote) or a
            ' bracketed name, so brackets inside quotes are handled only by the literal branch.
            sql = Regex.Replace(sql, "'(?:[^']|'')*'|\[([^\]]+)\]",
                Function(m)
                    If m.Groups(1).Success Then Return param(m, False)
                    ' The split pattern captures, so the [NAME] pieces are kept between the text
                    ' pieces; e.g. 'a[F]b' splits into a, [F] and b.
                    Dim parts = Regex.Split(m.Value.Substring(1, m.Length - 2), "(\[[^\]]+\])").Where(Function(x) x <> "").
                        Select(Function(x)
                                   Dim p = If(x.StartsWith("["), param(Regex.Match(x, "\[([^\]]+)\]"), True), x)
                                   ' A piece that became a placeholder stays bare; every other
                                   ' piece, including an unresolved [NAME], is quoted again as a
                                   ' literal of its own.
                                   Return If(p <> x, p, "'" & x & "'")
                               End Function).ToList()
                    ' A literal with no resolvable field inside is returned untouched.
                    If Not parts.Any(Function(x) x.StartsWith("@")) Then Return m.Value
                    ' A single piece needs no concatenation, so '[F]' becomes just @p0.
                    Return If(parts.Count = 1, parts(0), "(" & String.Join(" || ", parts) & ")")
                End Function)
            Return Query(sql, values.ToArray())
        End Function

        ''' <summary>A column of the table named by field or by its GRID_CAR caption.</summary>
        Private Function ResolveField(name As String, t As DataTable) As String
            name = name.Trim
            ' An exact column name, matched without case, is tried before captions, and the
            ' column's own spelling is returned.
            If t.Columns.Contains(name) Then Return t.Columns(name).ColumnName
            ' Captions are compared exactly, and the first GRID_CAR row with that caption wins.
            Dim r = CarRows.FirstOrDefault(Function(c) c("COL_CAPTION").ToString = name)
            If r IsNot Nothing AndAlso t.Columns.Contains(r("COL_FIELD").ToString.Trim) Then Return r("COL_FIELD").ToString.Trim
            Return Nothing
        End Function

        ''' <summary>
        ''' A one-row, one-column table used only for its Compute; formulas never refer to X,
        ''' because their fields have already been replaced by literals.
        ''' </summary>
        Private Shared ReadOnly Evaluator As DataTable = NewEvaluator()
        Private Shared Function NewEvaluator() As DataTable
            Dim t As New DataTable
            t.Columns.Add("X")
            t.Rows.Add("")
            Return t
        End Function

        ''' <summary>A formula in DataColumn-expression syntax (+ - * / %, comparisons, IIF, ISNULL, LEN, SUBSTRING,
        ''' CONVERT, AND/OR, 'text') whose fields are written [FIELD], [列名称] or bare; an empty field counts as 0.
        ''' NVL(a,b) and ROUND(x,n) are accepted too.</summary>
        Friend Function EvalFormula(formula As String, row As DataRow) As Object
            ' Quoted text and #date# literals are copied unchanged; every other [NAME] or
            ' identifier that resolves to a field is replaced by its value as a literal.
            Dim s = Regex.Replace(formula, "'(?:[^']|'')*'|#[^#]*#|\[([^\]]+)\]|[^\W\d]\w*",
                Function(m)
                    If m.Value.StartsWith("'") OrElse m.Value.StartsWith("#") Then Return m.Value
                    Dim f = ResolveField(If(m.Groups(1).Success, m.Groups(1).Value, m.Value), row.Table)
                    ' Unresolved words such as IIF, AND or function names stay as written; NVL
                    ' alone is renamed to ISNULL, which the expression syntax knows.
                    If f Is Nothing Then Return If(m.Value.ToUpper = "NVL", "ISNULL", m.Value)
                    ' e.g. with QTY 3 and PRICE 2.5, [QTY]*PRICE becomes 3*2.5, and an empty QTY
                    ' makes it 0*2.5.
                    Return Literal(row(f))
                End Function)
            Return Compute(s)
        End Function

        Private Shared Function Compute(s As String) As Object
            ' The expression syntax has no ROUND, so each ROUND( … ) is evaluated here first and
            ' replaced by its literal result, leftmost first, rescanning the string after each
            ' replacement.
            Dim m = Regex.Match(s, "\bROUND\s*\(", RegexOptions.IgnoreCase)
            While m.Success
                ' The scan stops one past the matching close parenthesis; the last comma at depth
                ' 1 separates the digits argument, while commas inside nested calls are ignored.
                Dim depth = 1, i = m.Index + m.Length, comma = -1
                While depth > 0 AndAlso i < s.Length
                    If s(i) = "("c Then depth += 1
                    If s(i) = ")"c Then depth -= 1
                    If s(i) = ","c AndAlso depth = 1 Then comma = i
                    i += 1
                End While
                ' inner is the first argument, or the whole argument when there is no comma; a
                ' ROUND nested inside it is handled by the recursive Compute call.
                Dim inner = s.Substring(m.Index + m.Length, If(comma < 0, i - 1, comma) - m.Index - m.Length)
                ' e.g. ROUND(10/3, 2) gives inner "10/3" and digits 2, since Val reads the text
                ' between the comma and the closing parenthesis.
                Dim digits = If(comma < 0, 0, CInt(Val(s.Substring(comma + 1, i - 2 - comma))))
                Dim v = Compute(inner)
                ' Rounding is done on Decimal and away from zero, so ROUND(2.5, 0) gives 3 and not
                ' 2; an empty inner result counts as 0.
                Dim lit = If(TypeOf v Is DBNull, "0", Literal(Math.Round(Convert.ToDecimal(v), digits, MidpointRounding.AwayFromZero)))
                s = s.Substring(0, m.Index) & lit & s.Substring(i)
                m = Regex.Match(s, "\bROUND\s*\(", RegexOptions.IgnoreCase)
            End While
            ' The empty filter keeps Evaluator's single row, so the expression is computed once.
            Return Evaluator.Compute(s, "")
        End Function

        ''' <summary>A value as an expression literal: numbers (also numeric text), dates, quoted text; empty = 0.</summary>
        Private Shared Function Literal(v As Object) As String
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return "0"
            ' Dates are written in invariant culture, so the literal does not depend on the
            ' machine's date settings.
            If TypeOf v Is Date Then Return "#" & CDate(v).ToString("MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture) & "#"
            ' True and False become 1 and 0, so they can take part in arithmetic.
            If TypeOf v Is Boolean Then Return If(CBool(v), "1", "0")
            Dim d As Decimal
            Dim s = Convert.ToString(v, CultureInfo.InvariantCulture).Trim
            If s = "" Then Return "0"
            ' Numeric text counts as a number, e.g. "007" becomes 7 and "1e3" becomes 1000.
            If Decimal.TryParse(s, NumberStyles.Float, CultureInfo.InvariantCulture, d) Then
                ' Negative numbers are wrapped in parentheses, so 5-[A] with A = -2 reads 5-(-2).
                Return If(d < 0, "(" & d.ToString(CultureInfo.InvariantCulture) & ")", d.ToString(CultureInfo.InvariantCulture))
            End If
            ' Any other text becomes a quoted literal with its quotes doubled, e.g. it's becomes
            ' 'it''s'.
            Return "'" & s.Replace("'", "''") & "'"
        End Function
#End Region

#Region "Checks and captions"
        ''' <summary>"" when every column flagged B_CHK_RPT (重复校验) holds unique values in the bound rows; else the
        ''' message, naming the colliding rows by keyField.</summary>
        Public Function CheckRptData(keyField As String) As String
            SyncTable()
            Dim t = BoundTable()
            If t Is Nothing Then Return ""
            ' Deleted rows are left out, so a value whose old row was deleted and then entered
            ' again elsewhere is not a duplicate.
            Dim rows = t.Rows.Cast(Of DataRow)().Where(Function(r) r.RowState <> DataRowState.Deleted).ToList()
            For Each car In CarRows.Where(Function(r) r("B_CHK_RPT").ToString = "1")
                Dim f = car("COL_FIELD").ToString.Trim
                If Not t.Columns.Contains(f) Then Continue For
                ' Values are compared trimmed, as text, and with case; blank cells are ignored, so
                ' any number of empty cells passes.
                Dim dup = rows.Where(Function(r) r(f).ToString.Trim <> "").GroupBy(Function(r) r(f).ToString.Trim).FirstOrDefault(Function(g) g.Count > 1)
                If dup Is Nothing Then Continue For
                ' keyField is used only when the table has that column; e.g. two rows with CODE
                ' A01 whose ORDER_NO values are 1 and 2 give （ORDER_NO：1、2）.
                Dim keys = If(keyField <> "" AndAlso t.Columns.Contains(keyField), "（" & keyField & "：" & String.Join("、", dup.Select(Function(r) r(keyField).ToString)) & "）", "")
                ' Only the first duplicated value of the first failing column is reported.
                Return String.Format("{0}[{1}]重复{2}，不能保存", car("COL_CAPTION"), dup.Key, keys)
            Next
            Return ""
        End Function

        ''' <summary>The caption of the column showing field (else its GRID_CAR caption, else the field).</summary>
        Public Function GetColCaptionByField(field As String) As String
            ' A pending view is applied first, so the caption comes from the columns actually
            ' shown.
            EnsureView()
            Dim col = ViewColumns().FirstOrDefault(Function(c) Same(c.FieldName, field))
            If col IsNot Nothing Then Return col.Caption
            Dim r = CarRows.FirstOrDefault(Function(c) Same(c("COL_FIELD").ToString, field))
            ' Falls back to the GRID_CAR caption when the view has no such column, and to field
            ' itself when neither knows it.
            Return If(r IsNot Nothing, r("COL_CAPTION").ToString, field)
        End Function

        ''' <summary>The caption the user's layout now shows for a column whose settings caption is caption.</summary>
        Public Function GetZDYcaption(caption As String) As String
            EnsureView()
            ' caption is matched exactly against COL_CAPTION, and the first such row wins.
            Dim r = CarRows.FirstOrDefault(Function(c) c("COL_CAPTION").ToString = caption)
            If r Is Nothing Then Return caption
            Dim col = ViewColumns().FirstOrDefault(Function(c) Same(c.FieldName, r("COL_FIELD").ToString))
            ' An empty view caption also falls back to the settings caption.
            Return If(col IsNot Nothing AndAlso col.Caption <> "", col.Caption, caption)
        End Function

        Private Sub EnsureView()
            If _viewPending Then ApplyView()
        End Sub

        Private Function ViewColumns() As List(Of GridColumn)
            Dim gv = TryCast(MainView, GridView)
            ' Any other kind of MainView gives no columns, so export, printing and layouts then
            ' have nothing to work on.
            If gv Is Nothing Then Return New List(Of GridColumn)
            Return gv.Columns.Cast(Of GridColumn)().ToList()
        End Function

        Private Function VisibleColumns() As List(Of GridColumn)
            ' VisibleIndex gives the left-to-right order the user sees.
            Return ViewColumns().Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).ToList()
        End Function

        ''' <summary>The data rows in view order with the display texts of the visible columns.</summary>
        Private Function ViewRows(cols As List(Of GridColumn)) As List(Of Object())
            Dim list As New List(Of Object())
            Dim gv = TryCast(MainView, GridView)
            If gv Is Nothing Then Return list
            ' Row handles follow the view's sorting and filtering, so export and printing match
            ' the screen.
            For h = 0 To gv.RowCount - 1
                Dim r = gv.GetDataRow(h)
                ' Handles with no DataRow, such as group rows, are skipped.
                If r Is Nothing Then Continue For
                ' A column with no DataColumn behind it gives Nothing, which the export leaves
                ' blank.
                list.Add(cols.Select(Function(c) If(r.Table.Columns.Contains(c.FieldName), r(c.FieldName), Nothing)).ToArray())
            Next
            Return list
        End Function
#End Region

#Region "Export and print"
        ''' <summary>Asks for a file and writes the visible columns and rows of the view to it (.xlsx or .xls).</summary>
        Public Sub ExportToExcel()
            EnsureView()
            ' The suggested name is _bizType, else 导出; .xlsx comes first in the filter, so it is
            ' the default.
            Using dlg As New SaveFileDialog With {.Filter = "Excel 文件(*.xlsx)|*.xlsx|Excel 97-2003(*.xls)|*.xls", .FileName = If(_bizType <> "", _bizType, "导出") & ".xlsx"}
                If dlg.ShowDialog() <> DialogResult.OK Then Return
                WriteExcel(dlg.FileName)
                MessageBox.Show("导出成功", "提示")
            End Using
        End Sub

        Private Sub WriteExcel(fileName As String)
            Dim cols = VisibleColumns()
            ' The extension picks the format: .xls gives the older binary HSSF workbook, and
            ' anything else gives XSSF (.xlsx).
            Dim wb As NPOI.SS.UserModel.IWorkbook = If(fileName.ToLower.EndsWith(".xls"), CType(New NPOI.HSSF.UserModel.HSSFWorkbook, NPOI.SS.UserModel.IWorkbook), New NPOI.XSSF.UserModel.XSSFWorkbook)
            Dim sh = wb.CreateSheet("Sheet1")
            ' Row 0 holds the captions, and data starts at row 1.
            Dim head = sh.CreateRow(0)
            For i = 0 To cols.Count - 1
                head.CreateCell(i).SetCellValue(cols(i).Caption)
            Next
            Dim n = 1
            For Each vals In ViewRows(cols)
                Dim xr = sh.CreateRow(n)
                n += 1
                For i = 0 To cols.Count - 1
                    Dim v = vals(i)
                    ' An empty value leaves no cell at all.
                    If v Is Nothing OrElse TypeOf v Is DBNull Then Continue For
                    If TypeOf v Is Date Then
                        ' Dates are written as text in the column's display format, not as Excel
                        ' date values.
                        xr.CreateCell(i).SetCellValue(cols(i).DisplayFormat.GetDisplayText(v))
                    ElseIf TypeOf v Is Decimal OrElse TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Integer OrElse TypeOf v Is Long OrElse TypeOf v Is Short Then
                        ' All numeric types become numeric cells, stored as Double.
                        xr.CreateCell(i).SetCellValue(Convert.ToDouble(v))
                    Else
                        ' Everything else, booleans included, is written as its ToString text.
                        xr.CreateCell(i).SetCellValue(v.ToString)
                    End If
                Next
            Next
            ' FileMode.Create overwrites an existing file; the file is opened only after the whole
            ' workbook has been built.
            Using fs As New FileStream(fileName, FileMode.Create, FileAccess.Write)
                wb.Write(fs)
            End Using
        End Sub

        ''' <summary>Prints the visible columns and rows of the view through a print preview.</summary>
        Private Sub PrintView()
            Dim cols = VisibleColumns()
            Dim rows = ViewRows(cols)
            ' next0 is the index of the next data row to print and carries over between PrintPage
            ' calls.
            Dim next0 = 0
            Using doc As New Printing.PrintDocument, pf As New Font("SimSun", 9), bf As New Font("SimSun", 9, FontStyle.Bold)
                ' More than eight visible columns switch the page to landscape.
                doc.DefaultPageSettings.Landscape = cols.Count > 8
                ' The counter is reset on BeginPrint because the preview, and any print started
                ' from it, run the document again from the first page.
                AddHandler doc.BeginPrint, Sub() next0 = 0
                AddHandler doc.PrintPage,
                    Sub(s, e)
                        Dim b = e.MarginBounds, lh = pf.GetHeight(e.Graphics) + 4
                        ' Widths fill the margin in proportion to the on-screen widths, each
                        ' counted as at least 40; e.g. widths 100 and 20 on a 700-wide margin
                        ' count as 100:40, giving 500 and 200. Math.Max(1, …) covers the case of
                        ' no columns.
                        Dim total = Math.Max(1, cols.Sum(Function(c) Math.Max(c.Width, 40)))
                        Dim widths = cols.Select(Function(c) CSng(Math.Max(c.Width, 40) * b.Width / total)).ToList()
                        Dim y As Single = b.Top
                        Dim drawRow = Sub(texts As IEnumerable(Of String), f As Font)
                                          Dim x As Single = b.Left, i = 0
                                          For Each t In texts
                                              e.Graphics.DrawString(t, f, Brushes.Black, New RectangleF(x + 1, y + 2, widths(i) - 2, lh))
                                              e.Graphics.DrawRectangle(Pens.Gray, x, y, widths(i), lh)
                                              x += widths(i)
                                              i += 1
                                          Next
                                          y += lh
                                      End Sub
                        ' The caption row is repeated at the top of every page.
                        drawRow(cols.Select(Function(c) c.Caption), bf)
                        ' Rows are added while a whole line still fits above the bottom margin.
                        While next0 < rows.Count AndAlso y + lh <= b.Bottom
                            Dim vals = rows(next0)
                            drawRow(cols.Select(Function(c, i) c.DisplayFormat.GetDisplayText(vals(i))), pf)
                            next0 += 1
                        End While
                        ' Another page is requested while rows remain; with no rows, a single page
                        ' with only the captions is printed.
                        e.HasMorePages = next0 < rows.Count
                    End Sub
                Using dlg As New PrintPreviewDialog With {.Document = doc}
                    dlg.ShowDialog()
                End Using
            End Using
        End Sub
#End Region

#Region "Layouts kept on this machine"
        Private Function LayoutFile(key As String) As String
            ' The control's Name is used when _bizType is blank, and characters invalid in file
            ' names become _, e.g. _bizType ORDER with key a/b gives ORDER_a_b.
            Dim file = String.Join("_", (If(_bizType <> "", _bizType, Name) & "_" & key).Split(Path.GetInvalidFileNameChars()))
            ' Layouts are kept per user under the application-data folder, in QUANEREL/GridLayout,
            ' one XML file per grid and key.
            Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "QUANEREL", "GridLayout", file & ".xml")
        End Function

        Private Function CaptureLayout() As DataTable
            ' The table is named because DataTable.WriteXml refuses a table without a name.
            Dim t As New DataTable("LAYOUT")
            t.Columns.Add("FIELD")
            t.Columns.Add("CAPTION")
            t.Columns.Add("VISIBLE", GetType(Boolean))
            t.Columns.Add("VISIBLE_INDEX", GetType(Integer))
            t.Columns.Add("WIDTH", GetType(Integer))
            For Each c In ViewColumns()
                t.Rows.Add(c.FieldName, c.Caption, c.Visible, c.VisibleIndex, c.Width)
            Next
            Return t
        End Function

        Private Sub RestoreLayout(t As DataTable)
            Dim cols = ViewColumns()
            ' Rows are applied in VISIBLE_INDEX order, so setting each index in turn rebuilds the
            ' saved left-to-right order; saved fields no longer in the view are skipped.
            For Each r As DataRow In t.Select("", "VISIBLE_INDEX")
                Dim c = cols.FirstOrDefault(Function(x) Same(x.FieldName, r("FIELD").ToString))
                If c Is Nothing Then Continue For
                c.Caption = r("CAPTION").ToString
                c.Width = CInt(r("WIDTH"))
                c.Visible = CBool(r("VISIBLE"))
                If c.Visible Then c.VisibleIndex = CInt(r("VISIBLE_INDEX"))
            Next
        End Sub

        ''' <summary>Shows the layout saved on this machine under key, else the default one.</summary>
        Public Sub quickLoadZDYlayou(key As String)
            EnsureView()
            ' The first call captures the view as it stands, before any saved layout is applied,
            ' as the default that later calls reset to.
            If _defaultLayout Is Nothing Then _defaultLayout = CaptureLayout()
            ' Resetting first means columns that the saved file does not mention show their
            ' default settings, not those of the previously loaded key.
            RestoreLayout(_defaultLayout)
            Dim file = LayoutFile(key)
            If Not IO.File.Exists(file) Then Return
            Dim t As New DataTable
            ' The file carries its schema (written with WriteSchema), so ReadXml gets the Boolean
            ' and Integer columns back with their types.
            t.ReadXml(file)
            RestoreLayout(t)
        End Sub

        ''' <summary>Saves the current layout on this machine under key.</summary>
        Public Function quickSaveZDYlayout(key As String) As Boolean
            EnsureView()
            ' The default is captured here too, so saving before any load still keeps the original
            ' layout to return to.
            If _defaultLayout Is Nothing Then _defaultLayout = CaptureLayout()
            Dim file = LayoutFile(key)
            ' CreateDirectory does nothing when the folder already exists.
            Directory.CreateDirectory(Path.GetDirectoryName(file))
            CaptureLayout().WriteXml(file, XmlWriteMode.WriteSchema)
            ' Always True; a failed write surfaces as an exception instead.
            Return True
        End Function

        ''' <summary>Forgets the layout saved under key and brings back the default one.</summary>
        Public Sub quickDeleteZDYlayout(key As String)
            Dim file = LayoutFile(key)
            If IO.File.Exists(file) Then IO.File.Delete(file)
            ' Without a captured default, that is without an earlier load or save, the view is
            ' left as it is.
            If _defaultLayout IsNot Nothing Then RestoreLayout(_defaultLayout)
        End Sub
#End Region

    End Class

End Namespace
