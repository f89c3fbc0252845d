' Stand-in for Aspose.Cells Workbook, WorksheetCollection, Worksheet and SaveFormat, handing on to NPOI.
Imports System.IO
Imports NPOI.SS.UserModel
Imports NPOI.XSSF.UserModel

Namespace Aspose.Cells

    Public Enum SaveFormat
        Xlsx
    End Enum

    Public Class Workbook
        Friend ReadOnly Book As IWorkbook
        Private ReadOnly _styles As New Dictionary(Of String, ICellStyle)
        Private ReadOnly _origins As New Dictionary(Of ICellStyle, Style)

        ''' <summary>A new .xlsx workbook with one empty sheet.</summary>
        Public Sub New()
            Book = New XSSFWorkbook()
            Book.CreateSheet("Sheet1")
        End Sub

        ''' <summary>Opens an .xls or .xlsx file.</summary>
        Public Sub New(fileName As String)
            Using fs As New FileStream(fileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                Book = WorkbookFactory.Create(fs)
            End Using
        End Sub

        Public ReadOnly Property Worksheets As New WorksheetCollection(Me)

        Public Function CreateStyle() As Style
            Return New Style()
        End Function

        ''' <summary>
        ''' The saveFormat argument is ignored. The book is written in the format it was created or
        ''' opened in, so an opened .xls file stays .xls. Aspose.Cells, unlike this code, writes the
        ''' format that is asked for.
        ''' </summary>
        Public Sub Save(fileName As String, saveFormat As SaveFormat)
            Using fs As New FileStream(fileName, FileMode.Create, FileAccess.Write)
                Book.Write(fs)
            End Using
        End Sub

        ' One NPOI style per distinct Style setting (and per date / not date), so a sheet of many cells stays small.
        Friend Function CellStyleFor(s As Style, isDate As Boolean) As ICellStyle
            Dim key = String.Join("|", s.Font.Size, s.HorizontalAlignment, s.VerticalAlignment, s.ForegroundColor.ToArgb(), s.Pattern, isDate)
            Dim cs As ICellStyle = Nothing
            If _styles.TryGetValue(key, cs) Then Return cs
            cs = Book.CreateCellStyle()
            If s.Font.Size > 0 Then
                Dim f = Book.CreateFont()
                f.FontHeightInPoints = s.Font.Size
                cs.SetFont(f)
            End If
            If s.HorizontalAlignment = TextAlignmentType.Center Then cs.Alignment = NPOI.SS.UserModel.HorizontalAlignment.Center
            If s.VerticalAlignment = TextAlignmentType.Center Then cs.VerticalAlignment = NPOI.SS.UserModel.VerticalAlignment.Center
            If s.Pattern = BackgroundType.Solid Then
                Dim c = s.ForegroundColor
                If TypeOf cs Is XSSFCellStyle Then
                    CType(cs, XSSFCellStyle).SetFillForegroundColor(New XSSFColor(New Byte() {c.R, c.G, c.B}))
                Else
                    cs.FillForegroundColor = CType(Book, NPOI.HSSF.UserModel.HSSFWorkbook).GetCustomPalette().FindSimilarColor(c.R, c.G, c.B).Indexed
                End If
                cs.FillPattern = FillPattern.SolidForeground
            End If
            If isDate Then cs.DataFormat = Book.CreateDataFormat().GetFormat("yyyy-mm-dd")
            _styles(key) = cs
            _origins(cs) = New Style With {.HorizontalAlignment = s.HorizontalAlignment, .VerticalAlignment = s.VerticalAlignment, .ForegroundColor = s.ForegroundColor, .Pattern = s.Pattern}
            _origins(cs).Font.Size = s.Font.Size
            Return cs
        End Function

        ' The Style a cell style was made from (a plain one for styles not made here).
        Friend Function StyleOf(cs As ICellStyle) As Style
            Dim s As Style = Nothing
            Return If(_origins.TryGetValue(cs, s), s, New Style())
        End Function
    End Class

    Public Class WorksheetCollection
        Implements IEnumerable(Of Worksheet)
        Private ReadOnly _book As Workbook

        Friend Sub New(book As Workbook)
            _book = book
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As Worksheet
            Get
                Return New Worksheet(_book, _book.Book.GetSheetAt(index))
            End Get
        End Property

        ''' <summary>The sheet of that name, or Nothing.</summary>
        Default Public ReadOnly Property Item(name As String) As Worksheet
            Get
                Dim sh = _book.Book.GetSheet(name)
                Return If(sh Is Nothing, Nothing, New Worksheet(_book, sh))
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator(Of Worksheet) Implements IEnumerable(Of Worksheet).GetEnumerator
            Return Enumerable.Range(0, _book.Book.NumberOfSheets).Select(Function(i) Item(i)).GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class Worksheet
        Public ReadOnly Property Cells As Cells

        Friend Sub New(book As Workbook, sheet As ISheet)
            Cells = New Cells(book, sheet)
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return Cells.Sheet.SheetName
            End Get
        End Property
    End Class

End Namespace
