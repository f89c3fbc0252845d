Imports DevExpress.XtraEditors
Imports QUANEREL.Freight
Imports TMS.GUI.LogixConnector
Imports Xunit

''' <summary>Jobs of Freight screens through the start: 价格项目's carrier price matching, 订单导入 (ucPreOrder)'s
''' query and batch transfer, and 业务下单's 创建运输指令 saved in the dispatch sheet.</summary>
Public Class FreightJobsTests

    ''' <summary>
    ''' `RowOf` scans the view's rows 0 to `RowCount` − 1 and returns the first whose column text
    ''' equals `value`; `First` throws when none matches, which fails the test.
    ''' </summary>
    Private Shared Function RowOf(ByVal v As DevExpress.XtraGrid.Views.Grid.GridView, ByVal column As String, ByVal value As String) As Integer
        Return Enumerable.Range(0, v.RowCount).First(Function(i) v.GetDataRow(i)(column).ToString() = value)
    End Function

    ''' <summary>执行下游价格匹配 on a project opened by its ID prices the carrier's cars of the project's period by its level
    ''' (二级 → AP2); a car dispatched before the closing date (getCZdate) keeps its estimate.</summary>
    <Fact>
    Public Sub CarrierPriceMatchingPricesTheProjectsCars()
        ' Signing in is asserted before any row is inserted, so a failed sign-in leaves nothing
        ' for the `Finally` block to delete.
        Assert.True(SignIn.Login("ADMIN"))
        ' Every key is a fresh ID from `GetPKID`, so the rows don't collide with existing data and
        ' the `Finally` block can delete exactly these.
        Dim project = UIProxy.GetPKID(), detail = UIProxy.GetPKID(), supplier = UIProxy.GetPKID(), closing = UIProxy.GetPKID()
        Dim trips = {UIProxy.GetPKID(), UIProxy.GetPKID()}, cars = {UIProxy.GetPKID(), UIProxy.GetPKID()}
        Const cus = "测试客户FJ", brand = "测试品牌FJ", pol = "上海FJ", del = "北京FJ", carrier = "测试承运商FJ"
        ' The project runs through all of 2090, so both trips, on 3/1 and 9/1 of that year, fall
        ' inside its period.
        UIProxy.ExeSql("INSERT INTO S_AP_PROJECT (PROJECT_ID, PROJECT_NAME, BEGIN_DATE, END_DATE, B_ENABLE) VALUES (@p0, '测试项目FJ', @p1, @p2, 1)", project, #1/1/2090#, #12/31/2090#)
        ' The detail matches customer, brand, `POL` and `DEL` exactly (`完全匹配`) and has `AP1` 100
        ' and `AP2` 200; the carrier's level `二级` picks `AP2`, so both cars expect `UNIT_RATE_AP`
        ' 200.
        UIProxy.ExeSql("INSERT INTO S_AP_PROJECT_DETAIL (INTER_ID, PROJECT_ID, CUSTOMER, BRAND, POL_LEVEL, POL, DEL_LEVEL, DEL, AP1, AP2) VALUES (@p0, @p1, @p2, @p3, '完全匹配', @p4, '完全匹配', @p5, 100, 200)", detail, project, cus, brand, pol, del)
        UIProxy.ExeSql("INSERT INTO S_AP_PROJECT_SUPPLIER (INTER_ID, PROJECT_ID, GROUP_NAME, GROUP_LEVEL) VALUES (@p0, @p1, @p2, '二级')", supplier, project, carrier)
        ' Closing date 6/1/2090: trip 0 on 3/1 lies before it, so car 0 keeps its empty estimate;
        ' trip 1 on 9/1 lies after it, so car 1's `ESTIMATE_VALUE2` becomes 200.
        UIProxy.ExeSql("INSERT INTO GM_APPROVE (INTER_ID, CZ_LAST_DATE) VALUES (@p0, @p1)", closing, #6/1/2090#)
        For i = 0 To 1
            UIProxy.ExeSql("INSERT INTO IFM_JOB_TRANS (TRANS_ID, GROUP_NAME, TRANS_DATE) VALUES (@p0, @p1, @p2)", trips(i), carrier, If(i = 0, #3/1/2090#, #9/1/2090#))
            ' Each car's VIN carries its own ID, so the two VINs differ, and car i sits on trip i.
            UIProxy.ExeSql("INSERT INTO IFM_PRE_LIST (CAR_ID, VIN, TRANS_ID, CUSTOMER, BRAND, FROM_CITY, TO_CITY, CREATE_DATE) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, SYSDATE)", cars(i), "LFJAP" & cars(i), trips(i), cus, brand, pol, del)
        Next
        ' `Try` starts only after the inserts; the `Finally` block deletes the cars first, then
        ' trips, closing date, supplier, detail and project.
        Try
            Using main = TestHost.NewMain(), ui As New Ui
                ' The project ID is passed with the menu row so the screen opens on this project;
                ' `Controls(0)` is the screen inside the returned tab page, and `DoEvents` lets it
                ' load.
                Dim uc = main.OpenScreen(Ui.MenuRow("ucNewAPedit"), project).Controls(0)
                Application.DoEvents()
                ' Steps are registered before the click that opens their forms; `Ui` answers each
                ' form when it shows modally.
                ui.On("frmUnitRateResultAp", Sub(f)
                                                 Dim grid = DirectCast(Ui.Ctl(f, "grdData"), DevExpress.XtraGrid.GridControl)
                                                 ' The result grid's `DataSource` may still be
                                                 ' `Nothing` when the form shows, so the step pumps
                                                 ' messages for up to 20 seconds; if it is still
                                                 ' empty, the cast and `Select` below throw and the
                                                 ' step fails.
                                                 Dim until = Date.Now.AddSeconds(20)
                                                 While grid.DataSource Is Nothing AndAlso Date.Now < until
                                                     Application.DoEvents()
                                                 End While
                                                 ' `Single` fails the step if the customer matches no
                                                 ' rows or several.
                                                 Dim found = DirectCast(grid.DataSource, DataTable).Select("CUSTOMER='" & cus & "'").Single()
                                                 Assert.Equal(200D, found("UNIT_RATE_AP"))
                                                 Ui.Click(f, "CConfirmButton1")
                                             End Sub)
                ' Saving `frmApRes` raises a message box, answered OK by the inner `Answering`
                ' while this `Ui` step is running.
                ui.On("frmApRes", Sub(f) TestHost.Answering(Sub(m) m.DialogResult = DialogResult.OK, Sub() Ui.Click(f, "CSaveButton1")))
                Ui.Click(uc, "btnGenAP")
                ui.Done()
            End Using
            ' Reading `r(0)` as `cars(0)` and `r(1)` as `cars(1)` holds only while the first
            ' generated ID sorts before the second.
            Dim r = TestHost.Db("SELECT CAR_ID, UNIT_RATE_AP, ESTIMATE_VALUE2, CONTRACT_ID2, FREIGHT_POL2, FREIGHT_DEL2 FROM IFM_PRE_LIST WHERE CAR_ID IN (@p0, @p1) ORDER BY CAR_ID", cars(0), cars(1))
            ' Both cars expect the same rate, contract (the detail row's ID) and freight cities,
            ' whichever side of the closing date they fall on.
            Assert.All(r, Sub(x) Assert.Equal({"200", detail, pol, del}, {CDec(x("UNIT_RATE_AP")).ToString("0"), x("CONTRACT_ID2").ToString(), x("FREIGHT_POL2").ToString(), x("FREIGHT_DEL2").ToString()}))
            Assert.Equal(DBNull.Value, r(0)("ESTIMATE_VALUE2"))
            Assert.Equal(200D, CDec(r(1)("ESTIMATE_VALUE2")))
        Finally
            UIProxy.ExeSql("DELETE FROM IFM_PRE_LIST WHERE CAR_ID IN (@p0, @p1)", cars(0), cars(1))
            UIProxy.ExeSql("DELETE FROM IFM_JOB_TRANS WHERE TRANS_ID IN (@p0, @p1)", trips(0), trips(1))
            UIProxy.ExeSql("DELETE FROM GM_APPROVE WHERE INTER_ID = @p0", closing)
            UIProxy.ExeSql("DELETE FROM S_AP_PROJECT_SUPPLIER WHERE PROJECT_ID = @p0", project)
            UIProxy.ExeSql("DELETE FROM S_AP_PROJECT_DETAIL WHERE PROJECT_ID = @p0", project)
            UIProxy.ExeSql("DELETE FROM S_AP_PROJECT WHERE PROJECT_ID = @p0", project)
        End Try
    End Sub

    ''' <summary>订单导入 (no menu row; hosted as the start hosts a screen): 查询 lists the day's batches with their car counts,
    ''' and 转至其他批次 moves the chosen car into the batch number typed.</summary>
    <Fact>
    Public Sub PreOrderListsTheDaysBatchesAndMovesACar()
        Assert.True(SignIn.Login("ADMIN"))
        ' Two batches, source and destination, with one car in the source; the test moves it.
        Dim src = UIProxy.GetPKID(), dst = UIProxy.GetPKID(), car = UIProxy.GetPKID()
        For Each id In {src, dst}
            ' Rows are created today by the signed-in user, so the day's query is expected to list
            ' them.
            UIProxy.ExeSql("INSERT INTO IFM_PRE_HEAD (PRE_ID, CREATE_BY, CREATE_DATE) VALUES (@p0, @p1, SYSDATE)", id, TMS.Model.UserInfo.userName)
        Next
        UIProxy.ExeSql("INSERT INTO IFM_PRE_LIST (CAR_ID, PRE_ID, VIN, CREATE_BY, CREATE_DATE) VALUES (@p0, @p1, @p2, @p3, SYSDATE)", car, src, "LFJPO" & car, TMS.Model.UserInfo.userName)
        Try
            Using main = TestHost.NewMain(), ui As New Ui
                ' Without a menu row, the screen is hosted by hand: page added and selected first,
                ' then the screen added, so it loads on a visible tab.
                Dim page As New TabPage("订单导入")
                Dim uc As New ucPreOrder With {.Dock = DockStyle.Fill}
                main.Pages.TabPages.Add(page)
                main.Pages.SelectedTab = page
                page.Controls.Add(uc)
                Application.DoEvents()
                ' The date is set to `Today` to match the `SYSDATE` creation dates inserted above.
                DirectCast(Ui.Ctl(uc, "txtCreateDate"), BaseEdit).EditValue = Today
                Ui.Click(uc, "btnRefresh")
                Dim head = Ui.View(uc, "grdHead")
                head.FocusedRowHandle = RowOf(head, "PRE_ID", src)
                ' `DAORU` is the batch's car count: one car was inserted into the source batch.
                Assert.Equal("1", head.GetDataRow(head.FocusedRowHandle)("DAORU").ToString())
                Dim list = Ui.View(uc, "grdList")
                ' The selection is cleared first so the transfer moves only the focused car.
                list.ClearSelection()
                list.FocusedRowHandle = RowOf(list, "CAR_ID", car)
                list.SelectRow(list.FocusedRowHandle)
                ' `CButton6` asks for the target batch in `frmValue`, then confirms with a message
                ' box answered Yes.
                ui.On("frmValue", Sub(f)
                                      DirectCast(Ui.Ctl(f, "edtValue"), BaseEdit).EditValue = dst
                                      Ui.Click(f, "CConfirmButton1")
                                  End Sub)
                ui.On("MessageBoxForm", Sub(m) m.DialogResult = DialogResult.Yes)
                Ui.Click(uc, "CButton6")
                ui.Done()
                Assert.Equal("已完成转移", ui.Messages.Last())
            End Using
            ' The car row is re-read from the database, so this checks the stored batch, not the
            ' grid.
            Assert.Equal(dst, UIProxy.GetSingleValBySQL("SELECT PRE_ID FROM IFM_PRE_LIST WHERE CAR_ID=" & car))
        Finally
            UIProxy.ExeSql("DELETE FROM IFM_PRE_LIST WHERE CAR_ID = @p0", car)
            UIProxy.ExeSql("DELETE FROM IFM_PRE_HEAD WHERE PRE_ID IN (@p0, @p1)", src, dst)
        End Try
    End Sub

    ''' <summary>业务下单: an order opened in frmNewBis, 创建运输指令 opens the dispatch sheet on a new trip holding the order's
    ''' car; saved there with a truck it gets its number and 刷新 lists it on the order.</summary>
    <Fact>
    Public Sub OrderCreatesATripSavedInTheDispatchSheet()
        Assert.True(SignIn.Login("ADMIN"))
        Dim vinId = UIProxy.GetPKID(), vin = "LFJBIS" & vinId
        ' `AMOUNT` 1500 on the order is expected to become the car's `UNIT_RATE` 1500 in the
        ' assertion below.
        UIProxy.ExeSql("INSERT INTO D_VIN (VIN_ID, VIN, CUSTOMER, BRAND, POL, DEL, POL_CITY, DEL_CITY, AMOUNT, ORDER_DATE, CREATE_BY, CREATE_DATE) VALUES (@p0, @p1, '测试客户FJ', '测试品牌FJ', '上海', '北京', '上海市', '北京市', 1500, SYSDATE, @p2, SYSDATE)", vinId, vin, TMS.Model.UserInfo.userName)
        Try
            Using main = TestHost.NewMain(), ui As New Ui
                Dim uc = main.OpenScreen(Ui.MenuRow("ucBisCar")).Controls(0)
                Application.DoEvents()
                Ui.Click(uc, "CSearchButton1")
                Dim grid = Ui.View(uc, "grdData")
                ' The order row is focused before `CEditButton1`, so `frmNewBis` opens on this
                ' order.
                grid.FocusedRowHandle = RowOf(grid, "VIN_ID", vinId)
                ui.On("frmNewBis", Sub(f)
                                       Ui.Click(f, "CButton1")
                                       ' The dispatch sheet is driven directly from this step, not
                                       ' through a `Ui` step, found as the single visible
                                       ' `frmTransEdit`; `Single` fails when there is none or more
                                       ' than one.
                                       Dim sheet = Application.OpenForms.OfType(Of frmTransEdit)().Single(Function(x) x.Visible)
                                       DirectCast(Ui.Ctl(sheet, "edtTruck"), BaseEdit).EditValue = "沪FJ0001"
                                       ' Any message box during the sheet's save fails the test,
                                       ' so a successful save must raise none.
                                       TestHost.Answering(Sub(m) Assert.True(False, "the sheet did not save"), Sub() Ui.Click(sheet, "CSaveButton1"))
                                       Ui.Click(sheet, "CCloseButton1")
                                       ' The sheet is disposed so no `frmTransEdit` stays among
                                       ' the open forms after this step.
                                       sheet.Dispose()
                                       ' `CButton2` refreshes the order's car list; its first row
                                       ' must now carry the trip number the save gave.
                                       Ui.Click(f, "CButton2")
                                       Assert.NotEqual("", Ui.View(f, "grdVin").GetDataRow(0)("TRANS_NO").ToString())
                                       Ui.Click(f, "CCloseButton1")
                                   End Sub)
                Ui.Click(uc, "CEditButton1")
                ui.Done()
            End Using
            ' `Single` checks that exactly one car was created for the order.
            Dim car = TestHost.Db("SELECT * FROM IFM_PRE_LIST WHERE VIN_ID = @p0", vinId).Single()
            Assert.Equal({vin, "测试客户FJ", "上海", "北京", "1500"}, {car("VIN").ToString(), car("CUSTOMER").ToString(), car("POL").ToString(), car("DEL").ToString(), CDec(car("UNIT_RATE")).ToString("0")})
            Dim trip = TestHost.Db("SELECT * FROM IFM_JOB_TRANS WHERE TRANS_ID = @p0", car("TRANS_ID")).Single()
            Assert.Equal({"未发送", "沪FJ0001"}, {trip("STATUS").ToString(), trip("TRUCK_NO").ToString()})
            Assert.NotEqual("", trip("TRANS_NO").ToString())
        Finally
            ' Trip lines and trips are found through `IFM_PRE_LIST`, so they must be deleted
            ' before the cars are, or the subqueries would match nothing.
            UIProxy.ExeSql("DELETE FROM IFM_TRANS_LINE WHERE TRANS_ID IN (SELECT TRANS_ID FROM IFM_PRE_LIST WHERE VIN_ID = @p0)", vinId)
            UIProxy.ExeSql("DELETE FROM IFM_JOB_TRANS WHERE TRANS_ID IN (SELECT TRANS_ID FROM IFM_PRE_LIST WHERE VIN_ID = @p0)", vinId)
            UIProxy.ExeSql("DELETE FROM IFM_PRE_LIST WHERE VIN_ID = @p0", vinId)
            UIProxy.ExeSql("DELETE FROM D_VIN WHERE VIN_ID = @p0", vinId)
        End Try
    End Sub
End Class
