' Stand-in for DevExpress.XtraReports.UI and DevExpress.XtraPrinting (DevExpress WinForms), on plain
' Windows Forms. The .repx layout is kept as text (loaded, saved) but not interpreted: the report prints
' its data source as plain tables, page by page, for preview, printing and export.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.IO

Namespace DevExpress.XtraReports.UI

    Public Class XtraReport
        Inherits Component
        Private Const PageW As Integer = 794, PageH As Integer = 1123, Margin As Integer = 40, RowH As Integer = 20, PageColumns As Integer = 8
        Public Property DataSource As Object
        Public Property DataMember As String = ""
        Public Property Name As String = ""
        ''' <summary>The layout text last loaded.</summary>
        Public Property LayoutText As String = ""

        Public Sub LoadLayout(fileName As String)
            LayoutText = File.ReadAllText(fileName)
            ReadName()
        End Sub

        Public Sub LoadLayout(stream As Stream)
            Using r As New StreamReader(stream)
                LayoutText = r.ReadToEnd()
            End Using
            ReadName()
        End Sub

        Private Sub ReadName()
            ' The first Name="…" anywhere in the text becomes the report's name. DevExpress
            ' instead restores the whole report from the layout, with its bands, controls and
            ' properties.
            Dim m = System.Text.RegularExpressions.Regex.Match(LayoutText, "Name\s*=\s*""([^""]+)""")
            If m.Success Then Name = m.Groups(1).Value
        End Sub

        Public Sub SaveLayout(fileName As String)
            Dim dir = Path.GetDirectoryName(fileName)
            If dir <> "" Then Directory.CreateDirectory(dir)
            File.WriteAllText(fileName, LayoutText)
        End Sub

        Public Sub SaveLayout(stream As Stream)
            Dim b = System.Text.Encoding.UTF8.GetBytes(LayoutText)
            stream.Write(b, 0, b.Length)
        End Sub

        ''' <summary>The tables the report prints.</summary>
        Private Function Tables() As List(Of DataTable)
            Dim res As New List(Of DataTable)
            If TypeOf DataSource Is DataSet Then
                Dim ds = DirectCast(DataSource, DataSet)
                If DataMember <> "" AndAlso ds.Tables.Contains(DataMember) Then
                    res.Add(ds.Tables(DataMember))
                Else
                    res.AddRange(ds.Tables.Cast(Of DataTable))
                End If
            ElseIf TypeOf DataSource Is DataTable Then
                res.Add(DirectCast(DataSource, DataTable))
            ElseIf TypeOf DataSource Is DataView Then
                res.Add(DirectCast(DataSource, DataView).ToTable())
            End If
            Return res
        End Function

        ''' <summary>Lines of cells to print: a title, then each table's header and rows, in blocks of at most
        ''' PageColumns columns so that a wide table stays readable on the page.</summary>
        Private Function Lines() As List(Of String())
            Dim res As New List(Of String())
            If Name <> "" Then res.Add({Name})
            For Each t In Tables()
                res.Add({"[" & t.TableName & "]"})
                For first = 0 To t.Columns.Count - 1 Step PageColumns
                    Dim cols = t.Columns.Cast(Of DataColumn).Skip(first).Take(PageColumns).ToList()
                    res.Add(cols.Select(Function(c) c.ColumnName).ToArray())
                    For Each r As DataRow In t.Rows
                        If r.RowState = DataRowState.Deleted Then Continue For
                        res.Add(cols.Select(Function(c) If(TypeOf r(c) Is Date, CDate(r(c)).ToString("yyyy-MM-dd HH:mm"), Convert.ToString(r(c)))).ToArray())
                    Next
                Next
                res.Add({""})
            Next
            Return res
        End Function

        ''' <summary>The report drawn on A4-sized pages.</summary>
        Public Function CreatePages() As List(Of Bitmap)
            Dim pages As New List(Of Bitmap)
            Dim all = Lines()
            Dim perPage = (PageH - 2 * Margin) \ RowH
            Dim font As New Font(SystemFonts.DefaultFont.FontFamily, 8.0F)
            Dim i = 0
            Do
                Dim bmp As New Bitmap(PageW, PageH)
                Using g = Graphics.FromImage(bmp)
                    g.Clear(Color.White)
                    For k = 0 To perPage - 1
                        If i >= all.Count Then Exit For
                        Dim cells = all(i)
                        Dim w = (PageW - 2 * Margin) \ Math.Max(cells.Length, 1)
                        For c = 0 To cells.Length - 1
                            Dim r As New Rectangle(Margin + c * w, Margin + k * RowH, If(cells.Length = 1, PageW - 2 * Margin, w), RowH)
                            TextRenderer.DrawText(g, cells(c), font, r, Color.Black, TextFormatFlags.EndEllipsis Or TextFormatFlags.VerticalCenter)
                            If cells.Length > 1 Then g.DrawRectangle(Pens.Gray, r)
                        Next
                        i += 1
                    Next
                    TextRenderer.DrawText(g, (pages.Count + 1).ToString(), font, New Rectangle(0, PageH - Margin, PageW, RowH), Color.Gray, TextFormatFlags.HorizontalCenter)
                End Using
                pages.Add(bmp)
            Loop While i < all.Count
            Return pages
        End Function

        Private Function CreatePrintDocument() As PrintDocument
            Dim pages = CreatePages()
            Dim n = 0
            Dim doc As New PrintDocument With {.DocumentName = If(Name <> "", Name, "Report")}
            AddHandler doc.BeginPrint, Sub() n = 0
            AddHandler doc.PrintPage, Sub(s, e)
                                          e.Graphics.DrawImage(pages(n), e.MarginBounds.Left - Margin, e.MarginBounds.Top - Margin)
                                          n += 1
                                          e.HasMorePages = n < pages.Count
                                      End Sub
            Return doc
        End Function

        ''' <summary>The pages as CreatePages draws them, in a window titled with the report's name (Mono's print preview
        ''' refuses to open where no printer is installed).</summary>
        Public Sub ShowPreviewDialog()
            Using dlg As New Form With {.Text = If(Name <> "", Name, "Report"), .Width = 900, .Height = 700, .StartPosition = FormStartPosition.CenterParent}
                Dim flow As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False}
                For Each page In CreatePages()
                    flow.Controls.Add(New PictureBox With {.Image = page, .SizeMode = PictureBoxSizeMode.AutoSize})
                Next
                dlg.Controls.Add(flow)
                dlg.ShowDialog()
            End Using
        End Sub

        Public Sub ShowPreview()
            ' In DevExpress, ShowPreview opens the preview without blocking the caller, unlike
            ' ShowPreviewDialog. Here both open the same modal window and return only after it is
            ' closed.
            ShowPreviewDialog()
        End Sub

        Public Function PrintDialog() As DialogResult
            Dim doc = CreatePrintDocument()
            Using dlg As New System.Windows.Forms.PrintDialog With {.Document = doc, .UseEXDialog = True}
                Dim r = dlg.ShowDialog()
                If r = DialogResult.OK Then doc.Print()
                Return r
            End Using
        End Function

        Public Sub Print()
            CreatePrintDocument().Print()
        End Sub

        Public Sub ExportToText(fileName As String)
            File.WriteAllLines(fileName, Lines().Select(Function(l) String.Join(vbTab, l)), System.Text.Encoding.UTF8)
        End Sub

        ''' <summary>An HTML table, which spreadsheet programs open as a sheet.</summary>
        Public Sub ExportToXls(fileName As String)
            Dim sb As New System.Text.StringBuilder("<html><head><meta charset=""utf-8""></head><body><table border=""1"">")
            For Each l In Lines()
                sb.Append("<tr>")
                For Each c In l
                    sb.Append("<td>").Append(System.Net.WebUtility.HtmlEncode(c)).Append("</td>")
                Next
                sb.Append("</tr>")
            Next
            sb.Append("</table></body></html>")
            File.WriteAllText(fileName, sb.ToString(), System.Text.Encoding.UTF8)
        End Sub

        Public Sub ExportToXlsx(fileName As String)
            ' DevExpress writes an Office Open XML workbook here. This stub writes the same HTML
            ' table as ExportToXls, under the file name it is given.
            ExportToXls(fileName)
        End Sub

        ''' <summary>The pages one under another in one picture (JPEG, or by the file's extension).</summary>
        Public Sub ExportToImage(fileName As String)
            Dim pages = CreatePages()
            Using bmp As New Bitmap(PageW, PageH * pages.Count)
                Using g = Graphics.FromImage(bmp)
                    For i = 0 To pages.Count - 1
                        g.DrawImage(pages(i), 0, i * PageH)
                    Next
                End Using
                Dim ext = Path.GetExtension(fileName).ToLowerInvariant()
                bmp.Save(fileName, If(ext = ".png", Imaging.ImageFormat.Png, If(ext = ".bmp", Imaging.ImageFormat.Bmp, Imaging.ImageFormat.Jpeg)))
            End Using
        End Sub

        ''' <summary>A PDF whose pages are the report's page pictures (JPEG).</summary>
        Public Sub ExportToPdf(fileName As String)
            Dim pages = CreatePages()
            Dim jpegs = pages.Select(Function(p)
                                         Using ms As New MemoryStream
                                             p.Save(ms, Imaging.ImageFormat.Jpeg)
                                             Return ms.ToArray()
                                         End Using
                                     End Function).ToList()
            Using fs As New FileStream(fileName, FileMode.Create)
                Dim offsets As New List(Of Long)
                Dim ascii = System.Text.Encoding.ASCII
                Dim write = Sub(s As String)
                                Dim b = ascii.GetBytes(s)
                                fs.Write(b, 0, b.Length)
                            End Sub
                Dim n = pages.Count
                write("%PDF-1.4" & vbLf)
                ' Objects: 1 catalog, 2 pages, then per page: page, image, content.
                offsets.Add(fs.Position) : write("1 0 obj<</Type/Catalog/Pages 2 0 R>>endobj" & vbLf)
                offsets.Add(fs.Position)
                write("2 0 obj<</Type/Pages/Count " & n & "/Kids[" & String.Join(" ", Enumerable.Range(0, n).Select(Function(i) (3 + i * 3) & " 0 R")) & "]>>endobj" & vbLf)
                For i = 0 To n - 1
                    Dim pg = 3 + i * 3
                    offsets.Add(fs.Position)
                    write($"{pg} 0 obj<</Type/Page/Parent 2 0 R/MediaBox[0 0 595 842]/Resources<</XObject<</Im0 {pg + 1} 0 R>>>>/Contents {pg + 2} 0 R>>endobj" & vbLf)
                    offsets.Add(fs.Position)
                    write($"{pg + 1} 0 obj<</Type/XObject/Subtype/Image/Width {PageW}/Height {PageH}/ColorSpace/DeviceRGB/BitsPerComponent 8/Filter/DCTDecode/Length {jpegs(i).Length}>>stream" & vbLf)
                    fs.Write(jpegs(i), 0, jpegs(i).Length)
                    write(vbLf & "endstream endobj" & vbLf)
                    Dim content = "q 595 0 0 842 0 0 cm /Im0 Do Q"
                    offsets.Add(fs.Position)
                    write($"{pg + 2} 0 obj<</Length {content.Length}>>stream" & vbLf & content & vbLf & "endstream endobj" & vbLf)
                Next
                Dim xref = fs.Position
                write("xref" & vbLf & "0 " & (offsets.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
                For Each o In offsets
                    write(o.ToString("0000000000") & " 00000 n " & vbLf)
                Next
                write("trailer<</Size " & (offsets.Count + 1) & "/Root 1 0 R>>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF")
            End Using
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraPrinting
    ''' <summary>Placeholder so the namespace the code imports exists.</summary>
    Public Class PrintingSystem
        Inherits Component
    End Class
End Namespace
