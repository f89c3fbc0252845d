Imports DevExpress.XtraEditors
Imports TMS.GUI.Control
Imports TMS.GUI.LogixConnector
Imports Xunit

''' <summary>The Common part in the program: its screens from the menu, the settings it reads (GetGmConfig)
''' and the grid-settings tool (frmGridSetting, opened by 高级 of 表格设置).</summary>
Public Class CommonTests
    Implements IDisposable
    ''' <summary>
    ''' Menu name under which this class adds a report privilege, so the menu walk also opens
    ''' ucMyReport from the menu like the fixed screens.
    ''' </summary>
    Private Const ReportName As String = "测试报表TC"

    <Fact>
    Public Sub EveryCommonScreenOpensFromTheMenu()
        ' Setup runs before NewMain builds the main window; the loop below opens ModuleName and
        ' ExpenseName from the menu by name.
        NewModule()
        NewExpense()
        ' Both rows for 90T7 are removed first, so the INSERT below meets no row with that ID on
        ' any run, including one after a failed run.
        UIProxy.ExeSql("DELETE FROM S_PRIVILEGE WHERE PRIVILEGE_ID = '90T7'")
        UIProxy.ExeSql("DELETE FROM S_STAFF_PRIVILEGE WHERE PRIVILEGE_ID = '90T7'")
        ' Positional insert in the table's column order; the row points at the QUANEREL.Common DLL
        ' and class ucMyReport, which the walk opens under ReportName.
        UIProxy.ExeSql("INSERT INTO S_PRIVILEGE VALUES ('90T7', '" & ReportName & "', '07', 'QUANEREL.Common', 'ucMyReport', NULL, NULL)")
        Dim errors As New List(Of String)
        ' An exception thrown inside a UI event handler goes to Application.ThreadException rather
        ' than failing the test, so each one is collected here and asserted after the windows
        ' close.
        Dim onError As Threading.ThreadExceptionEventHandler = Sub(s, e) errors.Add(e.Exception.ToString)
        AddHandler Application.ThreadException, onError
        Try
            Using main = NewMain()
                ' The nine class names are fixed; the count of 9 fails the test when one of them
                ' is missing from the menu or appears twice.
                Dim names = Db("SELECT PRIVILEGE_NAME, CLASS_NAME FROM S_PRIVILEGE WHERE DLL_NAME = 'QUANEREL.Common' AND CLASS_NAME IN ('ucModualSetting', 'ucReportSetting', 'ucExpenseSetting', 'ucSearchSetting', 'ucGridSetting', 'ucReminder', 'ucStatics', 'ucCheckCar', 'ucCheckCarSet')")
                Assert.Equal(9, names.Length)
                ' The nine names from the table plus the three this test adds, so twelve screens
                ' are opened in turn.
                For Each name In names.Select(Function(r) r(0).ToString).Concat({ModuleName, ReportName, ExpenseName})
                    Dim screen = OpenMenu(main, name)
                    Assert.True(screen.Visible, name)
                    ' The grid-settings screen holds its advanced form behind a button, so that
                    ' form is opened too and disposed by the Using block.
                    If screen.GetType.Name = "ucGridSetting" Then
                        Using f = Advanced(screen)
                            Assert.True(f.Visible)
                        End Using
                    End If
                Next
                ' Lets queued messages run while the handler is still attached, so errors they
                ' raise are counted.
                Application.DoEvents()
            End Using
        Finally
            RemoveHandler Application.ThreadException, onError
        End Try
        ' Checked after the handler is removed; the message joins every collected exception.
        Assert.True(errors.Count = 0, String.Join(vbLf, errors))
    End Sub

    <Fact>
    Public Sub AModuleLogsItsSavesOnlyWhenTheDataLogIsOn()
        NewModule()
        ' Clears earlier log rows for this table, so the checks below see only this test's saves.
        UIProxy.ExeSql("DELETE FROM D_LOG WHERE UPDATE_TABLE = 'ZD_TCOM'")
        Try
            Using main = NewMain()
                Dim uc = OpenMenu(main, ModuleName)
                Click(uc, "CSearchButton1")
                ' The grid's DataTable after the search; edits made to it are what the save button
                ' sends.
                Dim t = DirectCast(Ctl(Of CGridControl)(uc, "grdList").DataSource, DataTable)
                ' The setting is switched after the screen has loaded, so the test relies on the
                ' LOG value being read at save time.
                UIProxy.ExeSql("UPDATE GM_CONFIG SET CONFIG_VALUE = 'off' WHERE CONFIG_TYPE = 'LOG'")
                ' Select throws if the search did not load a row with ID -1.
                t.Select("ID = -1")(0)("QTY") = 3
                Click(uc, "CSaveButton1")
                ' With the log off, the first save must write no D_LOG row.
                Assert.Empty(Db("SELECT * FROM D_LOG WHERE UPDATE_TABLE = 'ZD_TCOM'"))
                UIProxy.ExeSql("UPDATE GM_CONFIG SET CONFIG_VALUE = 'ON' WHERE CONFIG_TYPE = 'LOG'")
                t.Select("ID = -1")(0)("QTY") = 4
                ' The value changes again (3 to 4), so the row is modified for the second save.
                Click(uc, "CSaveButton1")
            End Using
            ' Single proves only the save made with the log on was written.
            Assert.Contains("mdf-1", Db("SELECT UPDATE_DESC FROM D_LOG WHERE UPDATE_TABLE = 'ZD_TCOM'").Single()(0).ToString)
        Finally
            ' Restores the setting even when an assertion above fails.
            UIProxy.ExeSql("UPDATE GM_CONFIG SET CONFIG_VALUE = 'OFF' WHERE CONFIG_TYPE = 'LOG'")
        End Try
    End Sub

    <Fact>
    Public Sub ReportFieldsAreListedAddedSavedAndDeleted()
        ' Removes a field left by an earlier failed run, so the counts start clean.
        UIProxy.ExeSql("DELETE FROM GRID_AP WHERE CHARGE_NAME = '测试字段TC'")
        Using main = NewMain(), f = OpenGridSetting(main)
            ' Loads the report fields before counting them.
            Click(f, "CSearchButton8")
            Dim grd = Ctl(Of CGridControl)(f, "grdReport")
            Dim t = DirectCast(grd.DataSource, DataTable)
            Dim count = t.Rows.Count
            Click(f, "CAddButton5")
            ' The added row goes last; with 5 rows before, its SEQ_NO must be 6.
            Dim r = t.Rows(t.Rows.Count - 1)
            Assert.Equal(count + 1, CInt(r("SEQ_NO")))
            r("CHARGE_NAME") = "测试字段TC"
            Click(f, "CSaveButton6")
            Assert.Single(Db("SELECT * FROM GRID_AP WHERE CHARGE_NAME = '测试字段TC'"))
            Click(f, "CSearchButton8")
            ' Reread after the search in case it binds a new table.
            t = DirectCast(grd.DataSource, DataTable)
            Assert.Equal("测试字段TC", t.Rows(t.Rows.Count - 1)("CHARGE_NAME").ToString)
            ' Delete acts on the focused row; this handle assumes grid order matches table order.
            DirectCast(grd.MainView, DevExpress.XtraGrid.Views.Grid.GridView).FocusedRowHandle = t.Rows.Count - 1
            Click(f, "CDeleteButton4")
            Click(f, "CSaveButton6")
        End Using
        ' Checked after the form closes: the saved delete removed the field.
        Assert.Empty(Db("SELECT * FROM GRID_AP WHERE CHARGE_NAME = '测试字段TC'"))
    End Sub

    <Fact>
    Public Sub TheWaybillSettlementSetupIsWrittenIntoTheLedgerGrid()
        Const biz As String = "派车单台账"
        ' Snapshot of the three tables' rows for this business type, put back in Finally.
        Dim kept = UIProxy.GetDataSet("GRID_BIZ_TYPE", " AND BIZ_TYPE = '" & biz & "'")
        kept.Merge(UIProxy.GetDataSet("GRID_CAR", " AND BIZ_TYPE = '" & biz & "'"))
        kept.Merge(UIProxy.GetDataSet("GRID_COLOR", " AND COL_ID IN (SELECT INTER_ID FROM GRID_CAR WHERE BIZ_TYPE = '" & biz & "')"))
        Try
            ' Declared outside the Using block so it can be compared after the form closes.
            Dim sql As String = ""
            Using main = NewMain(), f = OpenGridSetting(main)
                Click(f, "CButton2")
                sql = Ctl(Of BaseEdit)(f, "edtInitSql").Text
                ' The label shows the script's length; a 1200-character script shows 长度：1200.
                Assert.Equal("长度：" & sql.Length, Ctl(Of Control)(f, "lblLength").Text)
                ' Answers Yes on the confirmation that CButton3 raises.
                Answering(Sub(dlg) dlg.DialogResult = DialogResult.Yes, Sub() Click(f, "CButton3"))
            End Using
            ' A fresh grid of that type must read back exactly the SQL that was written.
            Dim grd As New CGridControl With {.BizType = biz}
            Assert.Equal(sql, grd.SQL)
            ' " AND 1=0" returns no rows; this only proves the stored SQL runs.
            QUANEREL.Common.CommonHelper.getGridData(grd.SQL, " AND 1=0", "T")
            ' COLORS counts the color rules of each column.
            Dim cols = Db("SELECT COL_CAPTION, COL_FOOT, (SELECT COUNT(*) FROM GRID_COLOR C WHERE C.COL_ID = G.INTER_ID) COLORS FROM GRID_CAR G WHERE BIZ_TYPE = @p0 ORDER BY COL_SEQ", biz)
            Assert.Equal("派车单编号", cols(0)("COL_CAPTION").ToString)
            Assert.Equal(1, CInt(cols(0)("COLORS")))
            Assert.Equal("求和", cols.Single(Function(c) c("COL_CAPTION").ToString = "台数")("COL_FOOT").ToString)
        Finally
            ' Colors are deleted first, because their subquery finds them through GRID_CAR rows
            ' that the next statement removes.
            For Each q In {"DELETE FROM GRID_COLOR WHERE COL_ID IN (SELECT INTER_ID FROM GRID_CAR WHERE BIZ_TYPE = '" & biz & "')", "DELETE FROM GRID_CAR WHERE BIZ_TYPE = '" & biz & "'", "DELETE FROM GRID_BIZ_TYPE WHERE BIZ_TYPE = '" & biz & "'"}
                UIProxy.ExeSql(q)
            Next
            For Each t As DataTable In kept.Tables
                For Each r As DataRow In t.Rows
                    ' Marked as added so UpdateDataSet inserts the snapshot back instead of
                    ' treating it as unchanged.
                    r.SetAdded()
                Next
            Next
            UIProxy.UpdateDataSet(kept)
        End Try
    End Sub

    ''' <summary>frmGridSetting as 表格设置's 高级 opens it.</summary>
    Private Shared Function OpenGridSetting(main As QUANEREL.MainForm) As QUANEREL.Common.frmGridSetting
        Return Advanced(OpenMenu(main, "表格设置"))
    End Function

    Private Shared Function Advanced(gridSetting As Control) As QUANEREL.Common.frmGridSetting
        ' The password has to be filled in before CButton1 opens the advanced form.
        Ctl(Of Control)(gridSetting, "edtPwd").Text = "your-admin-password"
        Click(gridSetting, "CButton1")
        ' Single fails when no frmGridSetting is open, or more than one.
        Return Application.OpenForms.OfType(Of QUANEREL.Common.frmGridSetting)().Single()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit makes an instance for each test and disposes it afterwards, so CleanUp runs after
        ' every test.
        CleanUp()
    End Sub
End Class
