Imports System.IO
Imports DevExpress.XtraEditors
Imports QUANEREL.Freight
Imports TMS.GUI.LogixConnector
Imports Xunit

''' <summary>Orders from the start's menu: 散车订单管理's 整板 新增 and 导入Excel, 业务下单's 新增 and 删除, and 删除整个配板.</summary>
Public Class OrdersTests

    ''' <summary>
    ''' Find searches nested controls by name, and the page's first child is the screen shown on
    ''' that tab. Single throws if the name is missing or repeated.
    ''' </summary>
    Private Shared Function Tab(ByVal screen As Control, ByVal page As String) As Control
        Return screen.Controls.Find(page, True).Single().Controls(0)
    End Function

    ''' <summary>整板 新增 twice under 按创建日期分组: one batch of today, chosen, shows both new rows; 保存 stores the one filled in,
    ''' and 保存 again with nothing pending says so again.</summary>
    <Fact>
    Public Sub ZhenNewRowShowsUnderTodaysBatchAndSaves()
        ' GetPKID makes the VIN unique to this run, so the cleanup can delete by it without
        ' touching other rows.
        Dim vin = "LORZ" & UIProxy.GetPKID()
        Try
            Using main = TestHost.NewMain(), ui As New Ui
                Dim uc = Tab(TestHost.OpenMenu(main, "散车订单管理"), "XtraTabPage2")
                ' The two 新增 clicks add two rows to today's batch.
                Ui.Click(uc, "CAddButton2")
                Ui.Click(uc, "CAddButton2")
                Dim head = Ui.View(uc, "grdHead"), list = Ui.View(uc, "grdList")
                ' Exactly one batch is dated today, and it is the focused one. Single throws if
                ' the two clicks had opened two batches.
                Assert.Equal(head.FocusedRowHandle, Enumerable.Range(0, head.RowCount).Single(Function(i) CDate(head.GetDataRow(i)("CREATE_DATE")) = Today))
                Assert.Equal(2, list.RowCount)
                ' Only one row stays pending: the first gets a VIN and the second is deleted
                ' before saving.
                list.GetDataRow(0)("VIN") = vin
                list.GetDataRow(1).Delete()
                Ui.Click(uc, "btnSave")
                ' 保存 again with nothing pending
                Ui.Click(uc, "btnSave")
                ' Done is called before Messages is read. Both saves report 保存成功, the second with
                ' nothing left to store.
                ui.Done()
                Assert.Equal({"保存成功", "保存成功"}, ui.Messages)
            End Using
            ' The stored row carries B_SAN "0".
            Assert.Equal("0", UIProxy.GetSingleValBySQL("SELECT B_SAN FROM IFM_PRE_LIST WHERE VIN='" & vin & "'"))
        Finally
            ' This runs even when an assertion fails, so the VIN never lingers into the next run.
            UIProxy.ExeSql("DELETE FROM IFM_PRE_LIST WHERE VIN = @p0", vin)
        End Try
    End Sub

    ''' <summary>整板 导入Excel: the brand chosen in the dialog fills its 装车地 and 起运城市, and every row of the sheet is
    ''' imported with the customer, brand and both places.</summary>
    <Fact>
    Public Sub ZhenImportWithABrandImportsTheSheet()
        ' One fresh id serves as the account key and as the suffix of the customer name and of
        ' both VINs.
        Dim account = UIProxy.GetPKID(), cus = "测试客户OR" & account, vins = {"LORI1" & account, "LORI2" & account}
        UIProxy.ExeSql("INSERT INTO S_ACCOUNTS (ACCOUNTS_ID, ACCOUNTS_SNAME, CUSTOMER) VALUES (@p0, @p1, 1)", account, cus)
        ' The brand row supplies the POL and FROM_CITY that the import dialog must fill in.
        UIProxy.ExeSql("INSERT INTO S_ACCOUNTS_BRAND (ACCOUNTS_ID, BRAND, POL, FROM_CITY) VALUES (@p0, '测试品牌OR', '上海OR', '嘉定OR')", account)
        ' Row 0 holds the headers 车架号 and 目的地. Rows 1 and 2 each hold one VIN with the destination
        ' 北京OR, which ends up as DEL.
        Dim book As New NPOI.XSSF.UserModel.XSSFWorkbook(), sh = book.CreateSheet("数据")
        sh.CreateRow(0).CreateCell(0).SetCellValue("车架号") : sh.GetRow(0).CreateCell(1).SetCellValue("目的地")
        For i = 0 To 1
            sh.CreateRow(i + 1).CreateCell(0).SetCellValue(vins(i)) : sh.GetRow(i + 1).CreateCell(1).SetCellValue("北京OR")
        Next
        ' FileMode.Create overwrites any file an earlier run left at the same path.
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "orders-zhen.xlsx")
        Using fs As New FileStream(path, FileMode.Create)
            book.Write(fs)
        End Using
        Try
            Using main = TestHost.NewMain(), ui As New Ui
                Dim uc = Tab(TestHost.OpenMenu(main, "散车订单管理"), "XtraTabPage2")
                ' Handlers are registered by form name before the click that opens the forms.
                ui.On("frmImpZhen", Sub(f)
                                        DirectCast(Ui.Ctl(f, "edtCustomer"), BaseEdit).EditValue = cus
                                        DirectCast(Ui.Ctl(f, "edtBrand"), ComboBoxEdit).SelectedIndex = 0
                                        ' Choosing the brand alone must fill 装车地 from the brand
                                        ' row's POL.
                                        Assert.Equal("上海OR", Ui.Ctl(f, "edtPol").Text)
                                        Ui.Click(f, "CConfirmButton1")
                                    End Sub)
                ui.On("DialogForm", Sub(f)
                                        ' The file dialog is driven in two steps: first into the
                                        ' folder, then onto the file.
                                        Ui.PickFile(f, IO.Path.GetDirectoryName(path))
                                        Ui.PickFile(f, path)
                                    End Sub)
                Dim preview As Form = Nothing
                ' The preview is kept so that it can be disposed below, on the UI thread.
                ui.On("frmImportSan", Sub(f)
                                          preview = f
                                          Ui.Click(f, "btnOk")
                                      End Sub)
                Ui.Click(uc, "btnImp")
                ui.Done()
                preview.Dispose() ' the screen leaves it to the finalizer, which must not dispose a form off the UI thread
            End Using
            ' The column order matches the expected array: customer, brand, POL, FROM_CITY, then
            ' the DEL taken from the sheet.
            Dim r = TestHost.Db("SELECT CUSTOMER, BRAND, POL, FROM_CITY, DEL FROM IFM_PRE_LIST WHERE VIN IN (@p0, @p1)", vins(0), vins(1))
            Assert.Equal(2, r.Length)
            Assert.All(r, Sub(x) Assert.Equal({cus, "测试品牌OR", "上海OR", "嘉定OR", "北京OR"}, x.ItemArray.Select(Function(v) v.ToString())))
        Finally
            ' The orders are deleted first, then the brand row, then its account.
            UIProxy.ExeSql("DELETE FROM IFM_PRE_LIST WHERE VIN IN (@p0, @p1)", vins(0), vins(1))
            UIProxy.ExeSql("DELETE FROM S_ACCOUNTS_BRAND WHERE ACCOUNTS_ID = @p0", account)
            UIProxy.ExeSql("DELETE FROM S_ACCOUNTS WHERE ACCOUNTS_ID = @p0", account)
        End Try
    End Sub

    ''' <summary>业务下单: 新增 opens the order without an error; saved, it is listed by 检索 and 删除 takes it out of D_VIN.</summary>
    <Fact>
    Public Sub BisNewOrderOpensSavesAndDeletes()
        ' GetPKID keeps the VIN unique, and the LXBS prefix sets it apart from the other tests'
        ' VINs.
        Dim vin = "LXBS" & UIProxy.GetPKID()
        Try
            Using main = TestHost.NewMain()
                Dim uc = TestHost.OpenMenu(main, "业务下单")
                Using ui As New Ui
                    ' Saving and closing happen inside the handler, so the click on 新增 returns
                    ' with the order already stored.
                    ui.On("frmNewBis", Sub(f)
                                           DirectCast(Ui.Ctl(f, "edtCustomer"), BaseEdit).EditValue = "测试客户OR"
                                           DirectCast(Ui.Ctl(f, "CTextEdit5"), BaseEdit).EditValue = vin
                                           DirectCast(Ui.Ctl(f, "CComboBoxEdit4"), BaseEdit).EditValue = "纸质"
                                           DirectCast(Ui.Ctl(f, "CComboBoxEdit2"), BaseEdit).EditValue = "含税"
                                           Ui.Click(f, "CSaveButton1")
                                           Ui.Click(f, "CCloseButton1")
                                       End Sub)
                    Ui.Click(uc, "CAddButton1")
                    ui.Done()
                End Using
                ' Read straight from D_VIN: there is one row, holding the chosen invoice type and
                ' tax flag.
                Assert.Equal("1", UIProxy.GetSingleValBySQL("SELECT COUNT(*) FROM D_VIN WHERE VIN='" & vin & "'"))
                Assert.Equal("纸质", UIProxy.GetSingleValBySQL("SELECT HUI_TYPE FROM D_VIN WHERE VIN='" & vin & "'"))
                Assert.Equal("含税", UIProxy.GetSingleValBySQL("SELECT B_HS FROM D_VIN WHERE VIN='" & vin & "'"))
                Using ui As New Ui
                    Ui.Click(uc, "CSearchButton1")
                    Dim grid = Ui.View(uc, "grdData")
                    ' After 检索 the new VIN must appear exactly once, and its row is focused so
                    ' that 删除 acts on it.
                    grid.FocusedRowHandle = Enumerable.Range(0, grid.RowCount).Single(Function(i) grid.GetDataRow(i)("VIN").ToString() = vin)
                    ' The delete confirmation is answered Yes.
                    ui.On("MessageBoxForm", Sub(m) m.DialogResult = DialogResult.Yes)
                    Ui.Click(uc, "CDeleteButton1")
                    ui.Done()
                    Assert.Equal("已删除", ui.Messages.Last())
                End Using
            End Using
            ' Checked in the database after the window is gone.
            Assert.Equal("0", UIProxy.GetSingleValBySQL("SELECT COUNT(*) FROM D_VIN WHERE VIN='" & vin & "'"))
        Finally
            UIProxy.ExeSql("DELETE FROM D_VIN WHERE VIN = @p0", vin)
        End Try
    End Sub

    ''' <summary>配板指令: 移除 with no row selected removes nothing; 删除整个配板 of a plan of two 散车 orders and a row without
    ''' VIN deletes only that row; both orders stay, unlinked from the trip, and the trip is gone.</summary>
    <Fact>
    Public Sub DeletingALoadPlanKeepsItsOrdersUnlinked()
        ' The three car ids share one trip, and the third car gets no VIN.
        Dim trip = UIProxy.GetPKID(), cars = {UIProxy.GetPKID(), UIProxy.GetPKID(), UIProxy.GetPKID()}
        Try
            Using main = TestHost.NewMain(), ui As New Ui
                ' The trip starts as 未发送 and is created under the signed-in user's name.
                UIProxy.ExeSql("INSERT INTO IFM_JOB_TRANS (TRANS_ID, TRANS_NO, CREATE_BY, CREATE_DATE, STATUS) VALUES (@p0, @p1, @p2, SYSDATE, '未发送')", trip, "PBOR" & trip, TMS.Model.UserInfo.userName)
                For i = 0 To 2
                    ' Cars 0 and 1 get VINs and car 2 gets a null VIN. All three are on the trip
                    ' with B_SAN 1.
                    UIProxy.ExeSql("INSERT INTO IFM_PRE_LIST (CAR_ID, VIN, TRANS_ID, B_SAN, CREATE_BY, CREATE_DATE) VALUES (@p0, @p1, @p2, 1, @p3, SYSDATE)", cars(i), If(i < 2, "LORP" & cars(i), Nothing), trip, TMS.Model.UserInfo.userName)
                Next
                Dim uc = Tab(TestHost.OpenMenu(main, "散车订单管理"), "XtraTabPage3")
                Ui.Click(uc, "CRefreshButton1")
                Dim list = Ui.View(uc, "grdList")
                ' First focuses the first list row that carries the trip's id, and the double
                ' click then opens that plan.
                list.FocusedRowHandle = Enumerable.Range(0, list.RowCount).First(Function(i) list.GetDataRow(i)("TRANS_ID").ToString() = trip)
                ' Raise calls the grid's protected OnDoubleClick, as a user's double click would.
                Ui.Raise(Ui.Ctl(uc, "grdList"), "OnDoubleClick")
                Dim plan = Application.OpenForms.OfType(Of frmPeiban)().Single()
                ' All three cars show in the plan, with and without a VIN.
                Assert.Equal(3, Ui.View(plan, "grdList").RowCount)
                ' 移除 with no row selected removes nothing
                Ui.View(plan, "grdList").ClearSelection()
                ' CButton3 is 移除, and CButton4 below is 删除整个配板.
                Ui.Click(plan, "CButton3")
                Assert.Equal(3, Ui.View(plan, "grdList").RowCount)
                ui.On("MessageBoxForm", Sub(m) m.DialogResult = DialogResult.Yes)
                Ui.Click(plan, "CButton4")
                ui.Done()
                ' The plan form closes itself after the deletion.
                Assert.True(plan.IsDisposed)
            End Using
            Dim r = TestHost.Db("SELECT CAR_ID, TRANS_ID FROM IFM_PRE_LIST WHERE CAR_ID IN (@p0, @p1, @p2) ORDER BY CAR_ID", cars(0), cars(1), cars(2))
            ' Only the car without a VIN is gone, and the two cars with VINs remain.
            Assert.Equal({cars(0), cars(1)}, r.Select(Function(x) x("CAR_ID").ToString()))
            ' Both remaining cars have lost their link to the trip.
            Assert.All(r, Sub(x) Assert.Equal(DBNull.Value, x("TRANS_ID")))
            Assert.Equal("0", UIProxy.GetSingleValBySQL("SELECT COUNT(*) FROM IFM_JOB_TRANS WHERE TRANS_ID=" & trip))
        Finally
            ' Cleanup uses the run's own ids.
            UIProxy.ExeSql("DELETE FROM IFM_PRE_LIST WHERE CAR_ID IN (@p0, @p1, @p2)", cars(0), cars(1), cars(2))
            UIProxy.ExeSql("DELETE FROM IFM_JOB_TRANS WHERE TRANS_ID = @p0", trip)
        End Try
    End Sub
End Class
