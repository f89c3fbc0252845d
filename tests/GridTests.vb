Imports DevExpress.XtraGrid.Views.Grid
Imports TMS.GUI.Control
Imports TMS.GUI.LogixConnector
Imports TMS.Model
Imports Xunit

''' <summary>CGridControl driven by the grid settings, through a custom module (ucMyModual) opened from the menu.</summary>
Public Class GridTests
    Implements IDisposable

    <Fact>
    Public Sub AModuleGridShowsTheColumnsRowsFormulasAndColoursOfItsSettings()
        NewModule()
        Using main = NewMain()
            Dim uc = OpenMenu(main, ModuleName)
            Dim grd = Ctl(Of CGridControl)(uc, "grdList")
            Dim gv = DirectCast(grd.MainView, GridView)
            Assert.Equal("SELECT ZD_TCOM.* FROM ZD_TCOM WHERE 1=1", grd.SQL)
            ' Only visible columns are compared, in visible order, against the captions of the
            ' settings.
            Assert.Equal({"车架号", "数量", "单价", "金额", "创建人", "锁定人"}, gv.Columns.Cast(Of DevExpress.XtraGrid.Columns.GridColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).Select(Function(c) c.Caption))
            Click(uc, "CSearchButton1")
            Dim rows = DirectCast(grd.DataSource, DataTable).Rows.Cast(Of DataRow)().OrderBy(Function(r) r("VIN").ToString).ToList()
            ' Rows are sorted by VIN, so 60, 200 and 1 are the `AMOUNT` values of `TCVIN1`,
            ' `TCVIN2` and `TCVIN3`.
            Assert.Equal({60D, 200D, 1D}, rows.Select(Function(r) CDbl(r("AMOUNT"))))
            Dim backs As New Dictionary(Of String, Color)
            ' The handler records, per VIN, the background colour the grid gives the `AMOUNT`
            ' cell.
            AddHandler gv.RowCellStyle, Sub(s, e) If e.Column.FieldName = "AMOUNT" Then backs(gv.GetDataRow(e.RowHandle)("VIN").ToString) = e.Appearance.BackColor
            ' Reading each cell's `FormattedValue` makes the inner `DataGridView` format every
            ' cell; `shown` is unused, and `backs` is expected to be filled by the handler above.
            Dim dgv = grd.Controls.OfType(Of DataGridView)().Single()
            For Each r As DataGridViewRow In dgv.Rows
                For Each c As DataGridViewCell In r.Cells
                    Dim shown = c.FormattedValue
                Next
            Next
            ' `TCVIN2`'s amount (200) is expected in red; `TCVIN1`'s (60) is not.
            Assert.Equal(Color.Red.ToArgb(), backs("TCVIN2").ToArgb())
            Assert.NotEqual(Color.Red.ToArgb(), backs("TCVIN1").ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub SavingRefusesADuplicateOfAUniqueColumnAndStoresNewRowsAsTheirCreator()
        NewModule()
        Using main = NewMain()
            Dim uc = OpenMenu(main, ModuleName)
            Click(uc, "CSearchButton1")
            Dim t = DirectCast(Ctl(Of CGridControl)(uc, "grdList").DataSource, DataTable)
            Click(uc, "CAddButton1")
            ' `CAddButton1` is expected to append the new row at the end of the `DataTable`.
            Dim added = t.Rows(t.Rows.Count - 1)
            added("VIN") = "TCVIN1"
            ' Alerts raised so far are taken and dropped, so the check after the save sees only
            ' the save's own alerts.
            TakeAlerts()
            Click(uc, "CSaveButton1")
            Assert.Contains(TakeAlerts(), Function(m) m.Contains("车架号[TCVIN1]重复"))
            ' The duplicate is refused as a whole: the table still holds 3 rows.
            Assert.Equal(3, CInt(Db("SELECT COUNT(*) FROM ZD_TCOM")(0)(0)))
            ' The same unsaved row is given a unique VIN and saved again.
            added("VIN") = "TCVIN4"
            Click(uc, "CSaveButton1")
            Assert.Equal(UserInfo.userName, Db("SELECT CREATE_BY FROM ZD_TCOM WHERE VIN = 'TCVIN4'")(0)(0).ToString)
        End Using
    End Sub

    <Fact>
    Public Sub LockedRowsAndOtherUsersRowsAreReadOnly()
        NewModule()
        Using main = NewMain()
            Dim uc = OpenMenu(main, ModuleName)
            Click(uc, "CSearchButton1")
            Dim grd = Ctl(Of CGridControl)(uc, "grdList")
            Dim gv = DirectCast(grd.MainView, GridView)
            Dim t = DirectCast(grd.DataSource, DataTable)
            Dim editable = Function(vin As String)
                               ' The `DataTable` index is used as the row handle, which holds
                               ' while the view is neither sorted nor filtered; `DoEvents` lets
                               ' the focus change update `Editable`.
                               gv.FocusedRowHandle = t.Rows.IndexOf(t.Select("VIN = '" & vin & "'")(0))
                               Application.DoEvents()
                               Return gv.OptionsBehavior.Editable
                           End Function
            Assert.True(editable("TCVIN1"))
            Assert.False(editable("TCVIN2"), "VIN2")
            Assert.False(editable("TCVIN3"), "VIN3")
            editable("TCVIN1")
            gv.ClearSelection()
            gv.SelectRow(gv.FocusedRowHandle)
            ' After `btnCheck` locks the selected row, it turns read-only, and the row with `ID`
            ' −1 must record the signed-in user and today's date as locker.
            Click(uc, "btnCheck")
            Assert.False(editable("TCVIN1"))
        End Using
        Dim locked = Db("SELECT LOCK_BY, LOCK_DATE FROM ZD_TCOM WHERE ID = -1")(0)
        Assert.Equal(UserInfo.userName, locked("LOCK_BY").ToString)
        Assert.Equal(Today, CDate(locked("LOCK_DATE")).Date)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CleanUp()
    End Sub
End Class
