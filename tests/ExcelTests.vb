Imports System.IO
Imports NPOI.SS.UserModel
Imports NPOI.SS.Util
Imports TMS.GUI.LogixConnector
Imports Xunit

''' <summary>Excel through the Aspose.Cells replacement: every import's CommonHelper.GetExcelDataTable, 承运商结算单's 导出账单, 车辆收入表's templates.</summary>
Public Class ExcelTests

    ''' <summary>
    ''' Builds the same two-sheet workbook once as .xlsx and once as .xls, then runs the import
    ''' dialog on it. The test expects three things back: a table named after the chosen sheet, text
    ''' with its spaces trimmed, and date and number cells returned as dates and doubles.
    ''' </summary>
    <Fact>
    Public Sub AnImportReadsXlsxAndXlsWithHeadersDatesAndNumbers()
        For Each book As IWorkbook In {New NPOI.XSSF.UserModel.XSSFWorkbook(), New NPOI.HSSF.UserModel.HSSFWorkbook()}
            ' A leading sheet that holds no data, so the import has to take the sheet picked in
            ' the list rather than simply the first one.
            book.CreateSheet("说明").CreateRow(0).CreateCell(0).SetCellValue("不是数据")
            Dim sh = book.CreateSheet("数据")
            Dim head = sh.CreateRow(0), row = sh.CreateRow(1)
            ' The VIN is stored with surrounding spaces, and the assertion on it expects them
            ' trimmed away.
            head.CreateCell(0).SetCellValue("车架号") : row.CreateCell(0).SetCellValue(" LVIN0001 ")
            head.CreateCell(1).SetCellValue("发运") : row.CreateCell(1).SetCellValue(#2024-03-05 08:30:00#)
            Dim dateStyle = book.CreateCellStyle()
            dateStyle.DataFormat = book.CreateDataFormat().GetFormat("yyyy-mm-dd hh:mm")
            ' The date only reads back as a date through this date format; without the style the
            ' cell holds a bare serial number.
            row.GetCell(1).CellStyle = dateStyle
            ' A bare number with no date style, under a header containing 日期; the test expects
            ' Date.FromOADate(45000.5), where the .5 makes the time noon.
            head.CreateCell(2).SetCellValue("到达日期") : row.CreateCell(2).SetCellValue(45000.5)
            head.CreateCell(3).SetCellValue("运费") : row.CreateCell(3).SetCellValue(1234.5)
            ' The second data row fills only column 0, so its other cells are missing and 发运 is
            ' expected to come back as DBNull.
            sh.CreateRow(2).CreateCell(0).SetCellValue("LVIN0002")
            Dim path = Temp(If(TypeOf book Is NPOI.HSSF.UserModel.HSSFWorkbook, "imp.xls", "imp.xlsx"))
            Using fs As New FileStream(path, FileMode.Create)
                book.Write(fs)
            End Using
            Dim dt As DataTable = Nothing
            Using ui As New Ui
                ' The handlers answer forms as they open during the import: the file dialog is
                ' given the path, and the sheet list gets a double-click.
                ui.On("DialogForm", Sub(f) Ui.PickFile(f, path))
                ui.On("frmExcelTable", Sub(f)
                                           Dim grd = DirectCast(f.Controls.Find("grdData", True).Single(), DevExpress.XtraGrid.GridControl)
                                           ' Handle 1 is the second listed sheet, 数据, because 说明
                                           ' was created first; the TableName assertion depends on
                                           ' this order.
                                           DirectCast(grd.MainView, DevExpress.XtraGrid.Views.Grid.GridView).FocusedRowHandle = 1
                                           Ui.Raise(grd, "OnDoubleClick")
                                       End Sub)
                ' The import returns only after both dialogs were answered by the handlers
                ' registered above.
                dt = QUANEREL.Common.CommonHelper.GetExcelDataTable()
                ui.Done()
            End Using
            Assert.Equal("数据", dt.TableName)
            Assert.Equal({"车架号", "发运", "到达日期", "运费"}, dt.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName))
            Assert.Equal(2, dt.Rows.Count)
            Assert.Equal("LVIN0001", dt.Rows(0)("车架号"))
            Assert.Equal(#2024-03-05 08:30:00#, dt.Rows(0)("发运"))
            Assert.Equal(Date.FromOADate(45000.5), dt.Rows(0)("到达日期"))
            Assert.Equal(1234.5, CDbl(dt.Rows(0)("运费")))
            Assert.Equal(DBNull.Value, dt.Rows(1)("发运"))
        Next
    End Sub

    ''' <summary>
    ''' Exports one AP statement holding one car of 300 and checks the title, the merges, the fill,
    ''' the alignment, the VIN and the totals. It then exports again with no settlement date.
    ''' </summary>
    <Fact>
    Public Sub ApStatementExportsItsMergedStyledSheet()
        Assert.True(SignIn.Login("ADMIN"))
        Dim id = UIProxy.GetPKID(), carId = UIProxy.GetPKID()
        UIProxy.ExeSql("INSERT INTO ACC_AP_INVOICE (AP_INVOICE_ID, AP_INVOICE_NO, TAX_NAME, CUSTOMER_NAME, AMOUNT, AMOUNT_ORI, INVOICE_DATE) VALUES (" & id & ", 'APX" & id & "', '运费', '测试承运商X', 300, 300, '2024-03-05')")
        UIProxy.ExeSql("INSERT INTO IFM_PRE_LIST (CAR_ID, VIN, AP_ID, UNIT_RATE_AP) VALUES (" & carId & ", 'LAPX" & carId & "', " & id & ", 300)")
        Dim path = Temp("APX" & id & ".xlsx")
        ' Kept as a lambda because the export runs twice, before and after the date is cleared.
        Dim export = Sub()
                         Using f As New QUANEREL.Freight.frmApEdit
                             f.taxID = id
                             f.Show()
                             ' DoEvents processes pending window messages, so the form has
                             ' finished showing before the button is clicked.
                             Application.DoEvents()
                             Using ui As New Ui
                                 ui.On("DialogForm", Sub(d) Ui.PickFile(d, path))
                                 Ui.Click(f, "CButton2")
                                 ui.Done()
                             End Using
                         End Using
                     End Sub
        Try
            export()
            Using fs As New FileStream(path, FileMode.Open)
                Dim sh = New NPOI.XSSF.UserModel.XSSFWorkbook(fs).GetSheetAt(0)
                Assert.Equal("承运商运费结算单", sh.GetRow(0).GetCell(0).StringCellValue)
                Assert.Equal(20, sh.GetRow(0).GetCell(0).CellStyle.GetFont(sh.Workbook).FontHeightInPoints)
                ' A1:I1 means the title spans the nine columns A to I.
                Assert.Contains(sh.MergedRegions, Function(m) m.FormatAsString() = "A1:I1")
                Assert.Contains(sh.MergedRegions, Function(m) m.FormatAsString() = "E4:F4")
                ' ARGBHex starts with two alpha digits; Substring(2) leaves the RGB part, FFFF00
                ' (yellow).
                Assert.Equal("FFFF00", DirectCast(sh.GetRow(3).GetCell(3).CellStyle, NPOI.XSSF.UserModel.XSSFCellStyle).FillForegroundXSSFColor.ARGBHex.Substring(2))
                Assert.Equal(HorizontalAlignment.Center, sh.GetRow(3).GetCell(4).CellStyle.Alignment)
                ' The VIN's column in row 7 is not fixed, so the cells are scanned for the first
                ' one starting with LAPX; ?. skips missing cells.
                Assert.Equal("LAPX" & carId, Enumerable.Range(0, sh.GetRow(6).LastCellNum).Select(Function(c) sh.GetRow(6).GetCell(c)?.ToString()).First(Function(v) v IsNot Nothing AndAlso v.StartsWith("LAPX")))
                Assert.Equal("总台数", sh.GetRow(7).GetCell(0).StringCellValue)
                Assert.Equal(1.0, sh.GetRow(7).GetCell(1).NumericCellValue)
                ' The single car at UNIT_RATE_AP 300 gives 1 car and 300 in all.
                Assert.Equal(300.0, sh.GetRow(8).GetCell(1).NumericCellValue)
            End Using
            ' a statement without a 结算日期 exports with that cell empty
            UIProxy.ExeSql("UPDATE ACC_AP_INVOICE SET INVOICE_DATE=NULL WHERE AP_INVOICE_ID=" & id)
            ' The old export is removed so the second read can only see the new file.
            File.Delete(path)
            export()
            Using fs As New FileStream(path, FileMode.Open)
                Assert.Equal("", New NPOI.XSSF.UserModel.XSSFWorkbook(fs).GetSheetAt(0).GetRow(4).GetCell(4).StringCellValue)
            End Using
        Finally
            ' Cleanup runs even when an assertion fails, deleting the car row before its invoice.
            UIProxy.ExeSql("DELETE FROM IFM_PRE_LIST WHERE CAR_ID=" & carId)
            UIProxy.ExeSql("DELETE FROM ACC_AP_INVOICE WHERE AP_INVOICE_ID=" & id)
        End Try
    End Sub

    ''' <summary>
    ''' Downloads the customer template, fills in one row for a seeded car and imports it again. It
    ''' expects the car to be matched uniquely, unsettled, and with a difference of 520 − 500 = 20.
    ''' </summary>
    <Fact>
    Public Sub TheDownloadedCustomerTemplateFilledInIsCheckedAgainstTheCars()
        Assert.True(SignIn.Login("ADMIN"))
        Dim carId = UIProxy.GetPKID()
        UIProxy.ExeSql("INSERT INTO IFM_PRE_LIST (CAR_ID, VIN, CUSTOMER, WORK_NO, UNIT_RATE) VALUES (" & carId & ", 'LTPL" & carId & "', '模板客户', 'W" & carId & "', 500)")
        Dim path = Temp("客户对账模板.xlsx")
        Try
            Using main As New QUANEREL.MainForm()
                main.Show()
                ' OpenScreen returns a container whose first control is the screen's user control.
                Dim uc = main.OpenScreen(Ui.MenuRow("ucARManager")).Controls(0)
                Application.DoEvents()
                Using ui As New Ui
                    ui.On("DialogForm", Sub(d) Ui.PickFile(d, path))
                    Ui.ClickItem(uc, "BarButtonItem1")
                    ui.Done()
                End Using
                Dim book As IWorkbook
                Using fs As New FileStream(path, FileMode.Open)
                    book = New NPOI.XSSF.UserModel.XSSFWorkbook(fs)
                End Using
                Dim head = book.GetSheetAt(0).GetRow(0), row = book.GetSheetAt(0).CreateRow(1)
                ' Header text is mapped to column index so the fill does not depend on the
                ' template's column order; duplicate header texts would make ToDictionary throw.
                Dim cols = Enumerable.Range(0, head.LastCellNum).ToDictionary(Function(c) head.GetCell(c).StringCellValue, Function(c) c)
                row.CreateCell(cols("客户名称")).SetCellValue("模板客户")
                row.CreateCell(cols("车架号")).SetCellValue("LTPL" & carId)
                row.CreateCell(cols("客户运单号")).SetCellValue("W" & carId)
                row.CreateCell(cols("开票金额")).SetCellValue(520)
                ' FileMode.Create overwrites the downloaded template with the filled-in copy.
                Using fs As New FileStream(path, FileMode.Create)
                    book.Write(fs)
                End Using
                Dim checkedRow As DataRow = Nothing
                Using ui As New Ui
                    ui.On("DialogForm", Sub(d) Ui.PickFile(d, path))
                    ui.On("frmDz", Sub(d)
                                       ' The first checked row is captured before closing the
                                       ' form, so the click that opened it can return.
                                       checkedRow = DirectCast(d, QUANEREL.Freight.frmDz).ds.Tables(0).Rows(0)
                                       d.Close()
                                   End Sub)
                    Ui.ClickItem(uc, "BarButtonItem5")
                    ui.Done()
                End Using
                Assert.Equal("车架号唯一", checkedRow("系统车架号匹配"))
                Assert.Equal("未结算", checkedRow("结算状态"))
                Assert.Equal(20.0, CDbl(checkedRow("差额开票金额")))
                Assert.Equal(carId, checkedRow("CAR_ID").ToString())
            End Using
        Finally
            UIProxy.ExeSql("DELETE FROM IFM_PRE_LIST WHERE CAR_ID=" & carId)
        End Try
    End Sub

    ''' <summary>
    ''' Gives a path in a shared temp folder, creating the folder if needed. Any file from an
    ''' earlier run is deleted first, so a test never reads stale output; the file itself is not
    ''' created.
    ''' </summary>
    Private Shared Function Temp(name As String) As String
        Dim dir = IO.Path.Combine(IO.Path.GetTempPath(), "quanerel-tests")
        Directory.CreateDirectory(dir)
        Dim p = IO.Path.Combine(dir, name)
        If File.Exists(p) Then File.Delete(p)
        Return p
    End Function
End Class
