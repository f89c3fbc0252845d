Imports System.Reflection
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports QUANEREL.Freight
Imports TMS.GUI.LogixConnector
Imports Xunit

''' <summary>
''' Dispatch, from the program's start: the sheet (frmTransEdit) and the load plans (frmTransEditNew) opened
''' through 快捷派单 (TmsHelper.quickNewTrans, the main window's button), 派车单台账 and 在途管理 from the menu; each result
''' is read back from the database or the screen.
''' </summary>
Public Class DispatchTests
    Implements IDisposable
    ''' <summary>
    ''' Test-only names; trips of Truck are cleared before each test, and JobNo is the prefix
    ''' expected on numbers made from the listed driver.
    ''' </summary>
    Private Const Customer As String = "测试客户DP", Carrier As String = "测试承运商DP", Truck As String = "沪DP0001", Driver As String = "测试司机DP", JobNo As String = "DPJ"
    ''' <summary>
    ''' xUnit makes a new instance for each test, so every test gets its own main window and freshly
    ''' seeded rows.
    ''' </summary>
    Private ReadOnly main As QUANEREL.MainForm

    Public Sub New()
        main = TestHost.NewMain()
        ' Deleting before inserting lets a run repeat after a failed one; the customer row is
        ' flagged CUSTOMER, the carrier row VEHICLE.
        UIProxy.ExeSql("DELETE FROM S_ACCOUNTS WHERE ACCOUNTS_ID IN (-3600, -3601)")
        UIProxy.ExeSql("INSERT INTO S_ACCOUNTS (ACCOUNTS_ID, ACCOUNTS_CODE, ACCOUNTS_CNAME, ACCOUNTS_SNAME, CUSTOMER) VALUES (-3601, 'DP_CUS', @p0, @p0, 1)", Customer)
        UIProxy.ExeSql("INSERT INTO S_ACCOUNTS (ACCOUNTS_ID, ACCOUNTS_CODE, ACCOUNTS_CNAME, ACCOUNTS_SNAME, VEHICLE) VALUES (-3600, 'DP_CAR', @p0, @p0, 1)", Carrier)
        UIProxy.ExeSql("DELETE FROM IFM_TRUCK_DRIVER WHERE INTER_ID = -3600")
        ' The listed driver has INTER_NO '3600', which a saved sheet is expected to carry as
        ' TRUCK_SEQ, and JOB_NO DPJ, which starts its numbers.
        UIProxy.ExeSql("INSERT INTO IFM_TRUCK_DRIVER (INTER_ID, DRIVER_NAME, TRUCK_NO, INTER_NO, JOB_NO, ORDER_TYPE, SUPPLIER_NAME, SEQ_NO) VALUES (-3600, @p0, @p1, '3600', @p2, '1', @p3, 3600)", Driver, Truck, JobNo, Carrier)
        ' Lines and cars go first because their subqueries find trips of Truck; deleting the trips
        ' first would leave those rows behind.
        UIProxy.ExeSql("DELETE FROM IFM_TRANS_LINE WHERE TRANS_ID IN (SELECT TRANS_ID FROM IFM_JOB_TRANS WHERE TRUCK_NO = @p0)", Truck)
        UIProxy.ExeSql("DELETE FROM IFM_PRE_LIST WHERE TRANS_ID IN (SELECT TRANS_ID FROM IFM_JOB_TRANS WHERE TRUCK_NO = @p0)", Truck)
        UIProxy.ExeSql("DELETE FROM IFM_JOB_TRANS WHERE TRUCK_NO = @p0", Truck)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The list is copied first, because disposing a form removes it from OpenForms while the
        ' loop runs.
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) TypeOf x Is frmTransEdit OrElse TypeOf x Is frmTransEditNew).ToList()
            f.Dispose()
        Next
        main.Dispose()
    End Sub

#Region "driving the forms"
    ''' <summary>The row handle of the first row of a grid whose column has the value.</summary>
    Private Shared Function Find(ByVal f As Control, ByVal grid As String, ByVal column As String, ByVal value As String) As Integer
        Dim v As GridView = TransEditTests.View(f, grid)
        For h As Integer = 0 To v.RowCount - 1
            ' GetDataRow can give Nothing for rows without data, such as group rows, so those are
            ' skipped.
            If v.GetDataRow(h) IsNot Nothing AndAlso v.GetDataRow(h)(column).ToString() = value Then Return h
        Next
        ' Fails with a message naming the value and grid; the return only satisfies the compiler.
        Assert.True(False, value & " not in " & grid)
        Return -1
    End Function

    ''' <summary>快捷派单 with the kind of plan picked on frmSelectNewPlan (its check box); the dialogs steps answers.</summary>
    Private Shared Sub QuickNew(ByVal kind As String, ByVal steps As Action(Of TransEditTests.Script))
        Using s As New TransEditTests.Script()
            ' frmSelectNewPlan is answered by ticking the kind's check box and confirming; steps
            ' adds the answers for the forms that follow.
            s.On("frmSelectNewPlan", Sub(f)
                                         TransEditTests.Ctl(Of CheckEdit)(f, kind).Checked = True
                                         TransEditTests.Click(f, "CButton1")
                                     End Sub)
            steps(s)
            TmsHelper.quickNewTrans()
            s.Done()
        End Using
    End Sub

    ''' <summary>快捷派单 → 快捷发运 (pol → del, one car of the test customer, the listed truck) → 创建指令, then sheet works in the sheet the
    ''' program opens on the new trip. The trip's TRANS_ID.</summary>
    Private Shared Function EasyPlan(ByVal pol As String, ByVal del As String, ByVal sheet As Action(Of TransEditTests.Script, frmTransEdit)) As String
        ' Stays empty if the sheet never opened, which the assertion below catches.
        Dim id As String = ""
        QuickNew("chkQuick", Sub(s)
                                 s.On("frmEasyPlan", Sub(f)
                                                         TransEditTests.SetEdit(f, "edtPol", pol)
                                                         TransEditTests.SetEdit(f, "edtDel", del)
                                                         TransEditTests.SetEdit(f, "edtBrand", "测试")
                                                         TransEditTests.SetEdit(f, "edtCarNum", "1")
                                                         ' The customer is a Label here, so its text is set
                                                         ' directly.
                                                         TransEditTests.Ctl(Of Label)(f, "lbCustomer").Text = Customer
                                                         TransEditTests.SetEdit(f, "edtGROUP_NAME", Carrier)
                                                         TransEditTests.SetEdit(f, "edtTruck", Truck)
                                                         TransEditTests.SetEdit(f, "edtDriver", Driver)
                                                         TransEditTests.Click(f, "btnSend")
                                                     End Sub)
                                 ' frmEasyPlan is answered twice: filled and sent first, then
                                 ' closed with CButton2.
                                 s.On("frmEasyPlan", Sub(f) TransEditTests.Click(f, "CButton2"))
                                 s.On("frmTransEdit", Sub(f)
                                                          ' transID is read before sheet runs, so it names the
                                                          ' trip even if sheet changes the form.
                                                          id = CType(f, frmTransEdit).transID
                                                          sheet(s, CType(f, frmTransEdit))
                                                          ' The sheet is closed so the flow that opened it can
                                                          ' finish.
                                                          TransEditTests.Click(f, "CCloseButton1")
                                                      End Sub)
                             End Sub)
        Assert.NotEqual("", id)
        Return id
    End Function

    ''' <summary>The plans form 短驳 opens (not modal), with its plans.</summary>
    Private Shared Function Plans() As frmTransEditNew
        ' The plans form is not modal, so it is still open after QuickNew returns and is found
        ' among the visible open forms.
        Return Application.OpenForms.OfType(Of frmTransEditNew)().Last(Function(f) f.Visible)
    End Function

    Private Shared Function Trip(ByVal id As String) As DataRow
        ' Nothing when the trip was never saved.
        Return TestHost.Db("SELECT * FROM IFM_JOB_TRANS WHERE TRANS_ID = @p0", id).FirstOrDefault()
    End Function

    Private Shared Function Legs(ByVal id As String) As String()
        ' Each leg becomes POL|DEL|KZ in LINE_SEQ order, so a comparison also checks the legs'
        ' order.
        Return TestHost.Db("SELECT * FROM IFM_TRANS_LINE WHERE TRANS_ID = @p0 ORDER BY LINE_SEQ", id).
            Select(Function(r) String.Join("|", r("POL"), r("DEL"), r("KZ"))).ToArray()
    End Function

    ''' <summary>选择承运人 (LinkLabel19) on form once for each truck, in order: 其他外协车辆, the truck's row of the driver list, 确定.</summary>
    Private Shared Sub ChooseTrucks(ByVal s As TransEditTests.Script, ByVal form As Control, ByVal ParamArray trucks() As String)
        For Each t As String In trucks
            ' Each pass registers its own handler, bound to its own t, before the click that opens
            ' frmSelectDriver, so the picks follow the given order.
            s.On("frmSelectDriver", Sub(d)
                                        TransEditTests.Ctl(Of CheckEdit)(d, "rdOther").Checked = True
                                        TransEditTests.Pick(d, "grd3", "TRUCK_NO", t)
                                        TransEditTests.Click(d, "CButton2")
                                    End Sub)
            TransEditTests.Link(form, "LinkLabel19")
        Next
    End Sub
#End Region

    ''' <summary>选择承运人 → 其他外协车辆 puts a truck of the driver list on a new sheet (空指令); it saves with the
    ''' number made from the driver's JOB_NO.</summary>
    <Fact>
    Public Sub ASheetWithATruckOfTheDriverListSaves()
        Dim id As String = "", no As String = ""
        UIProxy.ExeSql("DELETE FROM IFM_TRUCK_DRIVER WHERE INTER_ID = 994402")
        ' A driver with an APP_USER_ID and no INTER_NO, picked first so that picking the listed
        ' driver afterwards must replace the app user.
        UIProxy.ExeSql("INSERT INTO IFM_TRUCK_DRIVER (INTER_ID, DRIVER_NAME, TRUCK_NO, INTER_NO, ORDER_TYPE, SUPPLIER_NAME, SEQ_NO, APP_USER_ID) VALUES (994402, 'DP绑定司机', '沪DP9944', NULL, '1', @p0, 994402, '994402')", Carrier)
        QuickNew("chkEmpty", Sub(s) s.On("frmTransEdit", Sub(f)
                                                                 ' first a driver bound to the app, then the listed one, who is not
                                                                 ChooseTrucks(s, f, "沪DP9944", Truck)
                                                                 TransEditTests.Click(f, "CSaveButton1")
                                                                 id = CType(f, frmTransEdit).transID
                                                                 no = TransEditTests.Ctl(Of BaseEdit)(f, "edtNo").Text
                                                                 TransEditTests.Click(f, "CCloseButton1")
                                                             End Sub))
        Dim t As DataRow = Trip(id)
        Assert.NotNull(t)
        ' The saved trip has the last truck picked, the listed driver's INTER_NO as TRUCK_SEQ, the
        ' shown number, and no app user left from the first pick.
        Assert.Equal({Truck, "3600", no, ""}, {t("TRUCK_NO").ToString(), t("TRUCK_SEQ").ToString(), t("TRANS_NO").ToString(), t("APP_USER_ID").ToString()})
        ' The seeded driver is removed before the last check, so a failing number leaves no extra
        ' driver row.
        UIProxy.ExeSql("DELETE FROM IFM_TRUCK_DRIVER WHERE INTER_ID = 994402")
        ' The number starts with the driver's JOB_NO and the sheet's date, today here.
        Assert.StartsWith(JobNo & Today.ToString("yyyyMMdd"), no)
    End Sub

    ''' <summary>A sheet of 空指令 (frmTransEdit) and one of 短驳单指令 (frmZi → frmTransEditNew, a listed driver picked), on the same day
    ''' and neither with a listed truck, get numbers of one format: they differ.</summary>
    <Fact>
    Public Sub SheetsOfOneDayGetDifferentNumbers()
        ' Ticks \ TicksPerSecond Mod 3000 gives 0 to 2999 days after 2040-01-01 (17 gives
        ' 2040-01-18), so a run almost surely lands on a day with no sheets.
        Dim day As Date = New Date(2040, 1, 1).AddDays(Date.Now.Ticks \ TimeSpan.TicksPerSecond Mod 3000)
        ' A truck not in the driver list, so neither sheet takes its number from a JOB_NO.
        Dim other As String = "沪DP0002"
        Dim noEdit As String = ""
        QuickNew("chkEmpty", Sub(s) s.On("frmTransEdit", Sub(f)
                                                                 ' The sheet is dated noon of day, the date given to
                                                                 ' the second sheet.
                                                                 TransEditTests.SetEdit(f, "edtTRANS_DATE", day.AddHours(12))
                                                                 TransEditTests.SetEdit(f, "edtTruck", other)
                                                                 TransEditTests.Click(f, "CSaveButton1")
                                                                 noEdit = TransEditTests.Ctl(Of BaseEdit)(f, "edtNo").Text
                                                                 TransEditTests.Click(f, "CCloseButton1")
                                                             End Sub))
        QuickNew("chkDb1", Sub(s) s.On("frmZi", Sub(f)
                                                    TransEditTests.SetEdit(f, "edtTransDate", day)
                                                    TransEditTests.SetEdit(f, "edtCustomer", Customer)
                                                    TransEditTests.SetEdit(f, "edtNum", "1")
                                                    TransEditTests.Click(f, "btnAddCar")
                                                    ' the listed driver, not bound to the app, then another truck
                                                    TransEditTests.SetEdit(f, "edtSelDriver", "-3600")
                                                    TransEditTests.SetEdit(f, "edtTruck", other)
                                                    TransEditTests.SetEdit(f, "edtGroupName", Carrier)
                                                    TransEditTests.SetEdit(f, "edtMuti", "1")
                                                    TransEditTests.Click(f, "CConfirmButton1")
                                                End Sub))
        Dim plan As frmTransEditNew = Plans()
        TransEditTests.Click(plan, "CSaveButton1")
        ' The number is read from the form's own data after the save.
        Dim noZi As String = plan.ds.Tables("IFM_JOB_TRANS").Rows(0)("TRANS_NO").ToString()
        ' Cars go before trips, as their subquery finds them through the trips of other.
        UIProxy.ExeSql("DELETE FROM IFM_PRE_LIST WHERE TRANS_ID IN (SELECT TRANS_ID FROM IFM_JOB_TRANS WHERE TRUCK_NO = @p0)", other)
        UIProxy.ExeSql("DELETE FROM IFM_JOB_TRANS WHERE TRUCK_NO = @p0", other)
        Assert.StartsWith(day.ToString("yyyyMMdd"), noEdit)
        Assert.StartsWith(day.ToString("yyyyMMdd"), noZi)
        ' Both start with the same date, so only the part after the date tells them apart.
        Assert.NotEqual(noEdit, noZi)
    End Sub

    ''' <summary>短驳批量 makes two plans for the listed truck, which save with
    ''' the driver's JOB_NO; 合并 then 保存 keeps one trip with both cars; 整板转运 then 保存 adds its onward trip.</summary>
    <Fact>
    Public Sub MergedPlansAndAWholeLoadTransferSave()
        QuickNew("chkDbMuti", Sub(s) s.On("frmZi2", Sub(f)
                                                        ' The listed driver's row is found by INTER_ID
                                                        ' -3600; BAN_NUM 2 with CAR_NUM 1 is expected to
                                                        ' give two plans of one car each.
                                                        Dim r As DataRow = TransEditTests.View(f, "grdData").GetDataRow(Find(f, "grdData", "INTER_ID", "-3600"))
                                                        r("B_SEL") = 1
                                                        r("BAN_NUM") = 2
                                                        r("CAR_NUM") = 1
                                                        TransEditTests.SetEdit(f, "edtTransDate", Today)
                                                        TransEditTests.SetEdit(f, "edtOrderDate", Today)
                                                        TransEditTests.Click(f, "CButton6")
                                                    End Sub))
        Dim plan As frmTransEditNew = Plans()
        UIProxy.ExeSql("DELETE FROM IFM_TRUCK_DRIVER WHERE INTER_ID = 994403")
        ' An app-bound driver on another truck, to be picked before the listed one.
        UIProxy.ExeSql("INSERT INTO IFM_TRUCK_DRIVER (INTER_ID, DRIVER_NAME, TRUCK_NO, INTER_NO, ORDER_TYPE, SUPPLIER_NAME, SEQ_NO, APP_USER_ID) VALUES (994403, 'DP绑定司机', '沪DP9945', NULL, '1', @p0, 994403, '994403')", Carrier)
        Using s As New TransEditTests.Script()
            ' 选择承运人 on the focused plan: a driver bound to the app, then the listed one, who is not
            ChooseTrucks(s, plan, "沪DP9945", Truck)
            s.Done()
        End Using
        ' Saving all plans gives two trips of Truck, both numbered from JobNo and today, neither
        ' with an app user.
        TransEditTests.Click(plan, "CSaveButton1")
        Dim trips() As DataRow = TestHost.Db("SELECT * FROM IFM_JOB_TRANS WHERE TRUCK_NO = @p0 ORDER BY TRANS_ID", Truck)
        Assert.Equal(2, trips.Length)
        Assert.All(trips, Sub(t) Assert.StartsWith(JobNo & Today.ToString("yyyyMMdd"), t("TRANS_NO").ToString()))
        Assert.All(trips, Sub(t) Assert.Equal("", t("APP_USER_ID").ToString()))
        ' A saved plan dated before the closing date is read-only; with the period open it is editable again.
        plan.lastDate = Today.AddDays(1)
        plan.RefreshEditable()
        Assert.Equal({True, False}, {TransEditTests.Ctl(Of BaseEdit)(plan, "edtNo").Properties.ReadOnly, TransEditTests.View(plan, "grdCar").OptionsBehavior.Editable})
        ' Date.MinValue puts every plan after the closing date, so both are editable again.
        plan.lastDate = Date.MinValue
        plan.RefreshEditable()
        Assert.Equal({False, True}, {TransEditTests.Ctl(Of BaseEdit)(plan, "edtNo").Properties.ReadOnly, TransEditTests.View(plan, "grdCar").OptionsBehavior.Editable})
        Dim v As GridView = TransEditTests.View(plan, "grdTrans")
        ' Both trips are selected so 合并 joins them.
        v.SelectRow(0)
        v.SelectRow(1)
        TransEditTests.Click(plan, "CButton3") ' 合并
        TransEditTests.Click(plan, "CSaveButton1")
        trips = TestHost.Db("SELECT * FROM IFM_JOB_TRANS WHERE TRUCK_NO = @p0", Truck)
        ' One trip is left, and it holds both cars.
        Assert.Single(trips)
        Dim id As String = trips(0)("TRANS_ID").ToString()
        Assert.Equal(2, TestHost.Db("SELECT CAR_ID FROM IFM_PRE_LIST WHERE TRANS_ID = @p0", id).Length)
        ' The merged trip is focused, the one 整板转运 moves on.
        v.FocusedRowHandle = 0
        Using s As New TransEditTests.Script()
            s.On("frmChaiAll", Sub(z)
                                   TransEditTests.SetEdit(z, "edtPod", "南京")
                                   ' This adds more handlers to the running script, answered while
                                   ' frmChaiAll is open.
                                   ChooseTrucks(s, z, "沪DP9945", Truck) ' 选择司机: bound to the app, then not
                                   TransEditTests.SetEdit(z, "edtGroupName", Carrier)
                                   TransEditTests.SetEdit(z, "edtTruck", Truck)
                                   TransEditTests.SetEdit(z, "edtdriver1", Driver)
                                   TransEditTests.Click(z, "CButton2") ' 生成派车单
                               End Sub)
            TransEditTests.Link(plan, "LinkLabel6") ' 整板转运
            s.Done()
        End Using
        TransEditTests.Click(plan, "CSaveButton1")
        ' The onward trip points back to the merged trip through PARENT_ID.
        Dim onward() As DataRow = TestHost.Db("SELECT * FROM IFM_JOB_TRANS WHERE PARENT_ID = @p0", id)
        Assert.Single(onward)
        Assert.Equal({"转运", ""}, {onward(0)("TRANS_TYPE").ToString(), onward(0)("APP_USER_ID").ToString()})
        UIProxy.ExeSql("DELETE FROM IFM_TRUCK_DRIVER WHERE INTER_ID = 994403")
        ' Both cars of the merged trip start the onward trip at 南京, the place entered in edtPod.
        Assert.Equal(2, TestHost.Db("SELECT CAR_ID FROM IFM_PRE_LIST WHERE TRANS_ID = @p0 AND POL = '南京'", onward(0)("TRANS_ID")).Length)
    End Sub

    ''' <summary>A double click on a sheet of 派车单台账 opens it; 下一张 shows the next listed sheet.</summary>
    <Fact>
    Public Sub ADoubleClickedSheetOpensAndNextShowsTheNextListed()
        For i As Integer = 1 To 2
            ' Two unsent sheets of the test truck, numbered DPLIST1 and DPLIST2, with ids from the
            ' sequence.
            UIProxy.ExeSql("INSERT INTO IFM_JOB_TRANS (TRANS_ID, TRANS_NO, TRANS_DATE, TRUCK_NO, DRIVER, GROUP_NAME, STATUS, CREATE_BY) SELECT SEQ_PKID.nextval, @p0, SYSDATE, @p1, @p2, @p3, '未发送', 'DP' FROM dual", "DPLIST" & i, Truck, Driver, Carrier)
        Next
        Dim uc As Control = TestHost.OpenMenu(main, "派车单台账")
        TransEditTests.Click(uc, "btnRefresh")
        Dim v As GridView = TransEditTests.View(uc, "grdTrans")
        ' The sheet is found by number, since other sheets may also be listed.
        Dim h As Integer = Find(uc, "grdTrans", "TRANS_NO", "DPLIST1")
        v.FocusedRowHandle = h
        ' OnDoubleClick is protected, so it is raised by reflection, as a user's double click
        ' would.
        TransEditTests.Raise(TransEditTests.Ctl(Of Control)(uc, "grdTrans"), "OnDoubleClick", EventArgs.Empty)
        Application.DoEvents()
        Dim f As frmTransEdit = Application.OpenForms.OfType(Of frmTransEdit)().Single(Function(x) x.Visible)
        Assert.Equal("DPLIST1", TransEditTests.Ctl(Of BaseEdit)(f, "edtNo").Text)
        TransEditTests.Click(f, "btnNext") ' 下一张
        ' 下一张 moves the ledger's focus one row down and loads that row's sheet, whatever its
        ' number.
        Assert.Equal(h + 1, v.FocusedRowHandle)
        Assert.Equal(v.GetDataRow(h + 1)("TRANS_ID").ToString(), f.transID)
        Assert.Equal(v.GetDataRow(h + 1)("TRANS_NO").ToString(), TransEditTests.Ctl(Of BaseEdit)(f, "edtNo").Text)
        ' The sheet is only hidden; Dispose cleans up any frmTransEdit still open.
        f.Hide()
    End Sub

    ''' <summary>A carrier node of 在途管理 lists the cars on that carrier's sheets; the grid shows each column once,
    ''' with captions, and 实际装车日期.</summary>
    <Fact>
    Public Sub ACarrierNodeOfCarsOnTheWayListsItsCars()
        Dim id As String = UIProxy.GetPKID()
        UIProxy.ExeSql("INSERT INTO IFM_JOB_TRANS (TRANS_ID, TRANS_NO, TRANS_DATE, TRUCK_NO, DRIVER, GROUP_NAME, STATUS) VALUES (@p0, 'DPONLINE', SYSDATE, @p1, @p2, @p3, '未发送')", id, Truck, Driver, Carrier)
        ' One car of brand DP品牌 on the new sheet, so the brand filter leaves just this car.
        UIProxy.ExeSql("INSERT INTO IFM_PRE_LIST (CAR_ID, VIN, BRAND, TRANS_ID) SELECT SEQ_PKID.nextval, 'DPVIN0001', 'DP品牌', @p0 FROM dual", id)
        Dim uc As Control = TestHost.OpenMenu(main, "在途管理")
        ' The filter whose label reads 品牌 is found among the panel's children by that label.
        Dim brand = TransEditTests.Ctl(Of Control)(uc, "FlowLayoutPanel1").Controls.Cast(Of Control)().First(Function(c) c.Controls.OfType(Of Label)().Any(Function(l) l.Text = "品牌"))
        TransEditTests.Ctl(Of Control)(brand, "edtValue").Text = "DP品牌"
        TransEditTests.Click(uc, "btnRefresh")
        Dim tree As TreeView = TransEditTests.Ctl(Of TreeView)(uc, "tvLeft")
        ' The string indexer looks nodes up by key, so the carrier node must be keyed by the
        ' carrier name.
        Dim node As TreeNode = tree.Nodes(Carrier)
        ' OnNodeMouseClick is raised as a left click on the node, which fills the car grid.
        TransEditTests.Raise(tree, "OnNodeMouseClick", New TreeNodeMouseClickEventArgs(node, MouseButtons.Left, 1, 0, 0))
        Dim v As GridView = TransEditTests.View(uc, "grdCar")
        Assert.Equal(1, v.RowCount)
        Assert.Equal("DPVIN0001", v.GetDataRow(0)("VIN").ToString())
        Dim shown = v.Columns.Cast(Of DevExpress.XtraGrid.Columns.GridColumn)().Where(Function(c) c.Visible).ToList()
        Assert.Equal(shown.Count, shown.Select(Function(c) c.Caption).Distinct().Count())
        ' Each visible caption differs from its field name, so every shown column has a caption of
        ' its own.
        Assert.DoesNotContain(shown, Function(c) c.Caption = c.FieldName)
        Assert.Contains(shown, Function(c) c.FieldName = "ACT_LOAD_DATE")
    End Sub

    ''' <summary>从里程表刷新线路里程 fills a cleared leg's km from S_METERS.</summary>
    <Fact>
    Public Sub RefreshingFromTheMileageTableFillsAClearedLeg()
        UIProxy.ExeSql("DELETE FROM S_METERS WHERE INTER_ID = -3600")
        ' The mileage table gives 上海 to DP终点 as 321.
        UIProxy.ExeSql("INSERT INTO S_METERS (INTER_ID, POL, DEL, METERS) VALUES (-3600, '上海', 'DP终点', 321)")
        Dim id As String = EasyPlan("上海", "DP终点", Sub(s, f)
                                                      TransEditTests.Click(f, "btnInit") ' 初始化轨迹
                                                      ' The first leg's km is cleared, so only the refresh
                                                      ' can fill it.
                                                      TransEditTests.View(f, "grdLine").GetDataRow(0)("METERS") = DBNull.Value
                                                      TransEditTests.Click(f, "CButton4") ' 从里程表刷新线路里程
                                                      TransEditTests.Click(f, "CSaveButton1")
                                                  End Sub)
        ' Single also proves the trip has exactly one leg.
        Assert.Equal("321", TestHost.Db("SELECT METERS FROM IFM_TRANS_LINE WHERE TRANS_ID = @p0", id).Single()(0).ToString())
    End Sub

    ''' <summary>自动录入前段空放 adds the empty leg from where the truck's previous trip ended (its TRANS_DATE
    ''' goes to the database as the users' culture prints it).</summary>
    <Fact>
    Public Sub AutoEmptyLegComesFromTheTrucksPreviousTrip()
        Dim prev As String = UIProxy.GetPKID()
        ' An earlier trip of the same truck, today at 11:00, passed as a Date value.
        UIProxy.ExeSql("INSERT INTO IFM_JOB_TRANS (TRANS_ID, TRANS_DATE, TRUCK_NO, DRIVER, STATUS) VALUES (@p0, @p1, @p2, @p3, '未发送')", prev, Today.AddHours(11), Truck, Driver)
        ' Its one leg ends at DP前站, where the next trip's empty leg must start.
        UIProxy.ExeSql("INSERT INTO IFM_TRANS_LINE (INTER_ID, TRANS_ID, LINE_SEQ, POL, DEL, KZ) SELECT SEQ_PKID.nextval, @p0, 1, '北京', 'DP前站', '重' FROM dual", prev)
        Dim id As String = EasyPlan("上海", "北京", Sub(s, f)
                                                    TransEditTests.Click(f, "btnInit") ' 初始化轨迹
                                                    TransEditTests.Click(f, "btnAutoDel") ' 自动录入前段空放
                                                    TransEditTests.Click(f, "CSaveButton1")
                                                End Sub)
        ' The empty leg DP前站 to 上海 is added before the loaded leg 上海 to 北京, with KZ 空 against 重.
        Assert.Equal({"DP前站|上海|空", "上海|北京|重"}, Legs(id))
    End Sub
End Class
