' Stand-in for Aspose.Cells Cells, RowCollection, Row, Cell and CellValueType, on an NPOI sheet.
Imports NPOI.SS.UserModel
Imports NPOI.SS.Util

Namespace Aspose.Cells

    Public Enum CellValueType
        IsNull
        IsString
        IsNumeric
        IsDateTime
        IsBool
        IsError
    End Enum

    Public Class Cells
        Friend ReadOnly Book As Workbook
        Friend ReadOnly Sheet As ISheet

        Friend Sub New(book As Workbook, sheet As ISheet)
            Me.Book = book
            Me.Sheet = sheet
        End Sub

        Default Public ReadOnly Property Item(row As Integer, column As Integer) As Cell
            Get
                ' Reading a cell through this indexer, or through Rows, never adds it to the
                ' sheet; only PutValue and SetStyle do. Aspose.Cells, unlike this code, creates a
                ' missing cell as soon as the indexer reaches it.
                Return New Cell(Me, row, column)
            End Get
        End Property

        Public ReadOnly Property Rows As New RowCollection(Me)

        ''' <summary>Highest column index any row holds a cell in; -1 for an empty sheet.</summary>
        Public ReadOnly Property MaxColumn As Integer
            Get
                Dim m = -1
                For r = Sheet.FirstRowNum To Sheet.LastRowNum
                    Dim row = Sheet.GetRow(r)
                    If row IsNot Nothing Then m = Math.Max(m, row.LastCellNum - 1)
                Next
                Return m
            End Get
        End Property

        ''' <summary>Highest row index holding a value (not only a format); -1 for an empty sheet.</summary>
        Public ReadOnly Property MaxDataRow As Integer
            Get
                For r = Sheet.LastRowNum To Sheet.FirstRowNum Step -1
                    Dim row = Sheet.GetRow(r)
                    If row IsNot Nothing AndAlso row.Cells.Any(Function(c) Cell.KindOf(c) <> CellValueType.IsNull) Then Return r
                Next
                Return -1
            End Get
        End Property

        Public Sub Merge(firstRow As Integer, firstColumn As Integer, totalRows As Integer, totalColumns As Integer)
            Sheet.AddMergedRegion(New CellRangeAddress(firstRow, firstRow + totalRows - 1, firstColumn, firstColumn + totalColumns - 1))
        End Sub

        ''' <summary>Width in characters.</summary>
        Public Sub SetColumnWidth(column As Integer, width As Double)
            Sheet.SetColumnWidth(column, Math.Min(255, width) * 256)
        End Sub

        ''' <summary>Height in points.</summary>
        Public Sub SetRowHeight(row As Integer, height As Double)
            If Sheet.GetRow(row) Is Nothing Then Sheet.CreateRow(row)
            Sheet.GetRow(row).HeightInPoints = CSng(height)
        End Sub
    End Class

    Public Class RowCollection
        Private ReadOnly _cells As Cells

        Friend Sub New(cells As Cells)
            _cells = cells
        End Sub

        Default Public ReadOnly Property Item(row As Integer) As Row
            Get
                Return New Row(_cells, row)
            End Get
        End Property
    End Class

    Public Class Row
        Private ReadOnly _cells As Cells
        Private ReadOnly _row As Integer

        Friend Sub New(cells As Cells, row As Integer)
            _cells = cells
            _row = row
        End Sub

        Default Public ReadOnly Property Item(column As Integer) As Cell
            Get
                Return New Cell(_cells, _row, column)
            End Get
        End Property
    End Class

    ''' <summary>One cell by position; reading never creates it, writing does.</summary>
    Public Class Cell
        Private ReadOnly _cells As Cells
        Private ReadOnly _row As Integer
        Private ReadOnly _column As Integer

        Friend Sub New(cells As Cells, row As Integer, column As Integer)
            _cells = cells
            _row = row
            _column = column
        End Sub

        Private ReadOnly Property Found As ICell
            Get
                Return _cells.Sheet.GetRow(_row)?.GetCell(_column)
            End Get
        End Property

        Private Function Made() As ICell
            Dim row = If(_cells.Sheet.GetRow(_row), _cells.Sheet.CreateRow(_row))
            Return If(row.GetCell(_column), row.CreateCell(_column))
        End Function

        Friend Shared Function KindOf(c As ICell) As CellValueType
            If c Is Nothing Then Return CellValueType.IsNull
            Dim t = If(c.CellType = CellType.Formula, c.CachedFormulaResultType, c.CellType)
            Select Case t
                Case CellType.Numeric : Return If(DateUtil.IsCellDateFormatted(c), CellValueType.IsDateTime, CellValueType.IsNumeric)
                Case CellType.String : Return If(c.StringCellValue = "", CellValueType.IsNull, CellValueType.IsString)
                Case CellType.Boolean : Return CellValueType.IsBool
                Case CellType.Error : Return CellValueType.IsError
                Case Else : Return CellValueType.IsNull
            End Select
        End Function

        Public ReadOnly Property Type As CellValueType
            Get
                Return KindOf(Found)
            End Get
        End Property

        ''' <summary>Nothing, String, Double, DateTime, Boolean, or the error text (#N/A …).</summary>
        Public ReadOnly Property Value As Object
            Get
                Dim c = Found
                Select Case KindOf(c)
                    Case CellValueType.IsString : Return c.StringCellValue
                    Case CellValueType.IsNumeric : Return c.NumericCellValue
                    Case CellValueType.IsDateTime : Return c.DateCellValue.Value
                    Case CellValueType.IsBool : Return c.BooleanCellValue
                    Case CellValueType.IsError : Return FormulaError.ForInt(c.ErrorCellValue).String
                    Case Else : Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>The value as the sheet shows it (numbers and dates in their cell format).</summary>
        Public ReadOnly Property StringValue As String
            Get
                Dim c = Found
                Select Case KindOf(c)
                    Case CellValueType.IsNumeric, CellValueType.IsDateTime
                        Return New DataFormatter().FormatRawCellContents(c.NumericCellValue, c.CellStyle.DataFormat, c.CellStyle.GetDataFormatString())
                    Case CellValueType.IsBool : Return If(c.BooleanCellValue, "TRUE", "FALSE")
                    Case CellValueType.IsNull : Return ""
                    Case Else : Return Value.ToString()
                End Select
            End Get
        End Property

        ''' <summary>A date cell's value; a number is read as an Excel date serial, text is parsed.</summary>
        Public ReadOnly Property DateTimeValue As DateTime
            Get
                Dim c = Found
                Select Case KindOf(c)
                    Case CellValueType.IsNumeric, CellValueType.IsDateTime : Return c.DateCellValue.Value
                    Case CellValueType.IsString : Return DateTime.Parse(c.StringCellValue.Trim())
                    Case Else : Return DateTime.MinValue
                End Select
            End Get
        End Property

        Public Sub PutValue(value As Object)
            Dim c = Made()
            If value Is Nothing OrElse TypeOf value Is DBNull Then
                c.SetCellType(CellType.Blank)
            ElseIf TypeOf value Is String Then
                c.SetCellValue(CStr(value))
            ElseIf TypeOf value Is Boolean Then
                c.SetCellValue(CBool(value))
            ElseIf TypeOf value Is DateTime Then
                c.SetCellValue(CDate(value))
                If Not DateUtil.IsCellDateFormatted(c) Then c.CellStyle = _cells.Book.CellStyleFor(_cells.Book.StyleOf(c.CellStyle), True)
            ElseIf IsNumeric(value) AndAlso Not TypeOf value Is Char Then
                c.SetCellValue(CDbl(value))
            Else
                c.SetCellValue(value.ToString())
            End If
        End Sub

        ''' <summary>Puts the style's settings on the cell; a date cell keeps showing a date.</summary>
        Public Sub SetStyle(style As Style)
            Dim c = Made()
            Dim isDate = c.CellType = CellType.Numeric AndAlso DateUtil.IsCellDateFormatted(c)
            c.CellStyle = _cells.Book.CellStyleFor(style, isDate)
        End Sub
    End Class

End Namespace
