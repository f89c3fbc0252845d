Imports System.Reflection
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json.Linq
Imports QUANEREL.Common
Imports QUANEREL.Freight
Imports TMS.GUI.LogixConnector
Imports Xunit

''' <summary>Driver expenses, fuel payments and printing (司机报销, 标准版打油, 司机结算圈) from the menu, on trips, claims and
''' sheets of the test's own; the vendor-API replacement stands for the driver app, where claims are made.</summary>
Public Class ExpenseTests
    Implements IDisposable
    Private ReadOnly trips As New List(Of String), keys As New List(Of String)

    ''' <summary>司机报销 查询 lists a trip sent to the app with the amounts claimed on it (in all and per kind); 打印 then
    ''' 标记为已打印 marks it printed.</summary>
    <Fact>
    Public Sub DriverExpensesListTheClaimsOfTripsSentToTheAppAndMarkThemPrinted()
        Using main = TestHost.NewMain(), ui As New Ui
            Dim trip = NewTrip()
            AppClaims(trip, "[{""CHARGE_NAME"":""修理费"",""AMOUNT"":""120""},{""CHARGE_NAME"":""保安费"",""AMOUNT"":""30""}]")
            Dim uc = TestHost.OpenMenu(main, "司机报销")
            Ui.Click(uc, "btnRefresh")
            Dim v = Ui.View(uc, "grdData")
            Dim i = RowOf(v, "TRANS_ID", trip)
            Dim r = v.GetDataRow(i)
            Assert.Equal({"150", "120", "30"}, {r("APP_EXPENSE").ToString(), r("XLF").ToString(), r("BAF").ToString()})
            Assert.True(v.Columns("APP_EXPENSE").Visible AndAlso v.Columns("XLF").Visible)
            v.ClearSelection()
            v.FocusedRowHandle = i
            v.SelectRow(i)
            ui.On("frmReportSelect", Sub(f) Ui.Click(f, "CCancelButton1"))
            ui.On("MessageBoxForm", Sub(m) m.DialogResult = DialogResult.Yes)
            Ui.Click(uc, "CPrintButton1")
            ui.Done()
            Assert.Equal("已打印-" & TMS.Model.UserInfo.userName, r("B_PRINT"))
            Assert.StartsWith("已打印-" & TMS.Model.UserInfo.userName, UIProxy.GetSingleValBySQL("SELECT B_PRINT FROM IFM_JOB_TRANS WHERE TRANS_ID=" & trip))
            ' 批量审批 of a trip whose claims the app has not got stops at the failed charge sync: the trip keeps its status
            Dim unsent = NewTrip(False)
            UIProxy.ExeSql("INSERT INTO S_APPROVE_CONFIG (INTER_ID, STATUS_CODE, STATUS_NAME, BK_COLOR) VALUES (@p0, '20', '测试同意EX', @p1)", Key(), Color.Gold.ToArgb())
            Ui.Click(uc, "btnRefresh")
            v.ClearSelection()
            v.FocusedRowHandle = RowOf(v, "TRANS_ID", unsent)
            v.SelectRow(v.FocusedRowHandle)
            Ui.Click(uc, "btnApprove")
            Assert.Equal("", UIProxy.GetSingleValBySQL("SELECT APPROVE_STATUS FROM IFM_JOB_TRANS WHERE TRANS_ID=" & unsent))
        End Using
    End Sub

    ''' <summary>In the trip's expense (frmNewExpense), a claim added with "+" has no photo to show, then is confirmed (确认修改) and approved (审批): the app
    ''' keeps it, the program stores it as the trip's charge and the trip takes the approval's status.</summary>
    <Fact>
    Public Sub AClaimAddedWithPlusIsConfirmedAndApproved()
        Using main = TestHost.NewMain(), ui As New Ui
            Dim trip = NewTrip()
            Dim other = NewTrip()
            Dim config = Key()
            UIProxy.ExeSql("INSERT INTO S_APPROVE_CONFIG (INTER_ID, STATUS_CODE, STATUS_NAME, B_APPROVE, BK_COLOR) VALUES (@p0, '20', '测试审批EX', 1, @p1)", config, Color.Gold.ToArgb())
            Dim uc = TestHost.OpenMenu(main, "司机报销")
            Ui.Click(uc, "btnRefresh")
            Dim v = Ui.View(uc, "grdData")
            v.Columns("TRANS_NO").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
            v.FocusedRowHandle = RowOf(v, "TRANS_ID", trip)
            ui.On("frmNewExpense", Sub(f)
                                       Ui.Click(f, "CButton2")
                                       Dim c = Ui.View(f, "grdData")
                                       ' the new claim has no photos: double-clicking either picture tells so
                                       c.FocusedRowHandle = c.RowCount - 1
                                       For Each pic In {"edtPic", "edtPic2"}
                                           Dim told As String = Nothing
                                           TestHost.Answering(Sub(d)
                                                                  told = Ui.MessageText(d)
                                                                  d.DialogResult = DialogResult.OK
                                                              End Sub, Sub() Ui.Raise(Ui.Ctl(f, pic), "OnDoubleClick"))
                                           Assert.Equal("没有照片可以查看", told)
                                       Next
                                       c.SetRowCellValue(c.RowCount - 1, "CHARGE_NAME", "修理费")
                                       c.SetRowCellValue(c.RowCount - 1, "AMOUNT", "80")
                                       Ui.Click(f, "CButton1")
                                       ' 审批 asks for the opinion (frmValueMuti), then tells 已审核
                                       TestHost.Answering(Sub(d) d.DialogResult = DialogResult.OK, Sub() Ui.Click(f, "btnApprove"))
                                       ' 上一条 / 下一条 on the list sorted newest first open the trip shown above / below
                                       Ui.Click(f, "CButton7")
                                       Assert.Equal(other, DirectCast(f, frmNewExpense).TransID)
                                       Ui.Click(f, "CButton8")
                                       Assert.Equal(trip, DirectCast(f, frmNewExpense).TransID)
                                       f.Close()
                                   End Sub)
            Ui.Raise(Ui.Ctl(uc, "grdData"), "OnDoubleClick")
            ui.Done()
        End Using
        Dim trip0 = trips(0)
        Dim charge = TestHost.Db("SELECT CHARGE_NAME, AMOUNT, B_EXPENSE FROM ACC_CHARGE WHERE TRANS_ID = @p0", trip0).Single()
        Assert.Equal({"修理费", "80", "1"}, {charge(0).ToString(), CDec(charge(1)).ToString("0"), charge(2).ToString()})
        Assert.Equal("测试审批EX", UIProxy.GetSingleValBySQL("SELECT APPROVE_STATUS FROM IFM_JOB_TRANS WHERE TRANS_ID=" & trip0))
        Dim app = Vendor("getTransAndCharges", "&tms_trans_id=" & trip0)
        Assert.Equal({"2", "同意", TMS.Model.UserInfo.userName}, {app("trans")("CHARGE_STATUS").ToString(), app("trans")("APPROVE_REMARK").ToString(), app("trans")("APPROVE_BY").ToString()})
        Assert.Equal("80", app("charges").Single()("AMOUNT").ToString())
    End Sub

    ''' <summary>标准版打油 → 打油打款 (frmPayOil) works out the fuel cost of a trip with two route lines (their fuel charges plus
    ''' their fuel allowance at the day's oil rate) and 打油打款 there stores the payment and syncs the trip to the app.</summary>
    <Fact>
    Public Sub FuelPaymentEstimatesTheTripsFuelCostAndSyncsItToTheApp()
        Using main = TestHost.NewMain(), ui As New Ui
            Dim trip = NewTrip(False)
            Dim rate = Key()
            UIProxy.ExeSql("INSERT INTO S_OIL_RATE (INTER_ID, DATE_FROM, DATE_TO, OIL_RATE) VALUES (@p0, @p1, @p2, 7.5)", rate, #2/1/2091#, #3/31/2091#)
            For Each l In {({1, "重", 300, 20}), ({2, "空", 100, 20})}
                UIProxy.ExeSql("INSERT INTO IFM_TRANS_LINE (TRANS_ID, LINE_SEQ, POL, DEL, KZ, METERS, OIL_CHARGE, YB) VALUES (@p0, @p1, '上海EX', '北京EX', @p2, 500, @p3, @p4)", trip, l(0), l(1), l(2), l(3))
            Next
            Dim uc = TestHost.OpenMenu(main, "标准版打油")
            Dim v = Ui.View(uc, "grdData")
            v.FocusedRowHandle = RowOf(v, "TRANS_ID", trip)
            ui.On("frmPayOil", Sub(f)
                                   Assert.Equal(700, Val(TestHost.Ctl(Of BaseEdit)(f, "CTextEdit16").Text))
                                   Assert.Equal(700, Val(TestHost.Ctl(Of BaseEdit)(f, "edtYfyk").Text))
                                   Ui.Click(f, "CButton2")
                                   Ui.Click(f, "CCloseButton1")
                               End Sub)
            Ui.Click(uc, "CButton1")
            ui.Done()
            Dim saved = TestHost.Db("SELECT YFYK, YK_PAY FROM IFM_JOB_TRANS WHERE TRANS_ID = @p0", trip).Single()
            Assert.Equal({"700", TMS.Model.UserInfo.userName}, {CDec(saved(0)).ToString("0"), saved(1).ToString()})
            Dim app = Vendor("getTransAndCharges", "&tms_trans_id=" & trip)("trans")
            Assert.Equal({"700", TMS.Model.UserInfo.userName, "10001"}, {app("YFYK").ToString(), app("YK_PAY").ToString(), app("CREATE_GROUP_ID").ToString()})
            Assert.Equal("LEX" & trip, Vendor("getTransAndVin", "&tms_trans_id=" & trip)("vin").Single()("VIN").ToString())
        End Using
    End Sub

    ''' <summary>司机结算圈: a sheet opened from the list, 打印结算单 lists the 司机结算单 template and 预览 shows the sheet with its rows.</summary>
    <Fact>
    Public Sub PrintingASettlementSheetListsItsTemplateAndPreviewsItsRows()
        Dim js = Key()
        UIProxy.ExeSql("INSERT INTO IFM_JS (JS_ID, JS_NO, DRIVER, CREATE_BY, CREATE_DATE) VALUES (@p0, @p1, '测试司机EX', '测试EX', SYSDATE)", js, "JSEX" & js)
        For Each vin In {"LJSEX1", "LJSEX2"}
            UIProxy.ExeSql("INSERT INTO IFM_JS_INFO (INTER_ID, JS_ID, VIN, CUSTOMER, CAR_NUM, AR) VALUES (@p0, @p1, @p2, '测试客户EX', 1, 200)", Key(), js, vin)
        Next
        ' The program's output holds a Report folder (QUANEREL.vbproj); under the test runner the program's folder is the runner's.
        IO.Directory.CreateDirectory(IO.Path.Combine(Application.StartupPath, "Report"))
        Using main = TestHost.NewMain(), ui As New Ui
            Dim uc = TestHost.OpenMenu(main, "司机结算圈")
            Ui.Click(uc, "CSearchButton1")
            Dim v = Ui.View(uc, "grdJS")
            v.FocusedRowHandle = RowOf(v, "JS_ID", js)
            Dim data As DataSet = Nothing, previewed As String = Nothing
            ui.On("frmJS", Sub(f)
                               TestHost.Answering(Sub(r)
                                                      Dim list = Ui.View(r, "gcReportName")
                                                      Assert.Equal(1, list.RowCount)
                                                      Assert.Equal("司机结算单", list.GetDataRow(0)("REPORT_NAME"))
                                                      list.FocusedRowHandle = 0
                                                      TestHost.Answering(Sub(p)
                                                                             previewed = p.Text
                                                                             p.Close()
                                                                         End Sub, Sub() Ui.Click(r, "CButton1"))
                                                      data = DirectCast(r.GetType().GetField("dsSource", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(r), DataSet)
                                                      Ui.Click(r, "CCancelButton1")
                                                  End Sub, Sub() Ui.Click(f, "CButton6"))
                               f.Close()
                           End Sub)
            Ui.Raise(Ui.Ctl(uc, "grdJS"), "OnDoubleClick")
            ui.Done()
            Assert.Equal("司机结算单", previewed)
            Assert.Equal({"LJSEX1", "LJSEX2"}, data.Tables("IFM_JS_INFO").Rows.Cast(Of DataRow).Select(Function(r) r("VIN").ToString()).OrderBy(Function(x) x))
        End Using
    End Sub

    ''' <summary>司机报销 → 设置 (frmApproveConfig): a saved step's 权限点 changed and saved takes its holders along, so after
    ''' 刷新菜单 the admin holds the new code and not the old one.</summary>
    <Fact>
    Public Sub AStepsChangedPrivilegeIsHeldByItsHolders()
        UIProxy.ExeSql("INSERT INTO S_APPROVE_CONFIG (INTER_ID, STATUS_CODE, STATUS_NAME, PRIVILEGE_ID, BK_COLOR) VALUES (@p0, '21', '测试步骤EX', 'EX1', @p1)", Key(), Color.Gold.ToArgb())
        UIProxy.ExeSql("insert into s_privilege values('0320EX1','司机费用结算-测试步骤EX','0320',null,null,null,null)")
        Using main = TestHost.NewMain(), ui As New Ui
            ui.On("frmApproveConfig", Sub(f)
                                          Dim v = Ui.View(f, "grdData")
                                          v.SetRowCellValue(RowOf(v, "PRIVILEGE_ID", "EX1"), "PRIVILEGE_ID", "EX2")
                                          TestHost.Answering(Sub(m) m.DialogResult = DialogResult.OK, Sub() Ui.Click(f, "CSaveButton1"))
                                          f.Close()
                                      End Sub)
            Ui.Click(TestHost.OpenMenu(main, "司机报销"), "btnConfig")
            ui.Done()
            main.Controls.OfType(Of ToolStrip)().Single().Items.Cast(Of ToolStripItem)().Single(Function(i) i.Text = "刷新菜单").PerformClick()
        End Using
        Assert.True(TMS.Model.UserInfo.HasPrivilege("0320EX2"))
        Assert.False(TMS.Model.UserInfo.HasPrivilege("0320EX1"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        UIProxy.ExeSql("DELETE FROM S_STAFF_PRIVILEGE WHERE PRIVILEGE_ID IN ('0320EX1', '0320EX2')")
        UIProxy.ExeSql("DELETE FROM S_PRIVILEGE WHERE PRIVILEGE_ID IN ('0320EX1', '0320EX2')")
        For Each t In trips
            BizHelper.DeleteWeixinJson(t)
            For Each q In {"DELETE FROM ACC_CHARGE WHERE TRANS_ID = @p0", "DELETE FROM S_APPROVE_HISTORY WHERE TRANS_ID = @p0", "DELETE FROM IFM_TRANS_LINE WHERE TRANS_ID = @p0",
                           "DELETE FROM IFM_PRE_LIST WHERE TRANS_ID = @p0", "DELETE FROM IFM_JOB_TRANS WHERE TRANS_ID = @p0"}
                UIProxy.ExeSql(q, t)
            Next
        Next
        For Each k In keys
            For Each q In {"DELETE FROM S_APPROVE_CONFIG WHERE INTER_ID = @p0", "DELETE FROM S_OIL_RATE WHERE INTER_ID = @p0", "DELETE FROM IFM_JS_INFO WHERE JS_ID = @p0", "DELETE FROM IFM_JS WHERE JS_ID = @p0"}
                UIProxy.ExeSql(q, k)
            Next
        Next
    End Sub

    Private Function Key() As String
        keys.Add(UIProxy.GetPKID())
        Return keys.Last()
    End Function

    ''' <summary>A trip of the fleet with one car, sent to the driver app unless send is False.</summary>
    Private Function NewTrip(Optional send As Boolean = True) As String
        Dim trip = UIProxy.GetPKID()
        trips.Add(trip)
        UIProxy.ExeSql("INSERT INTO IFM_JOB_TRANS (TRANS_ID, TRANS_NO, TRANS_DATE, DRIVER, TRUCK_NO, GROUP_NAME, STATUS, CREATE_DATE) VALUES (@p0, @p1, @p2, '测试司机EX', '沪AEX001', '本公司车队', '已发送', SYSDATE)", trip, "TEX" & trip, #3/1/2091#)
        UIProxy.ExeSql("INSERT INTO IFM_PRE_LIST (CAR_ID, TRANS_ID, VIN, SEQ_NO, CREATE_DATE) VALUES (@p0, @p1, @p2, 1, SYSDATE)", UIProxy.GetPKID(), trip, "LEX" & trip)
        If send Then Assert.Equal(trip, BizHelper.SendWeiXinOne(trip))
        Return trip
    End Function

    ''' <summary>Claims made in the driver app on a trip.</summary>
    Private Shared Sub AppClaims(trip As String, json As String)
        Using wc As New Net.WebClient With {.Encoding = Text.Encoding.UTF8}
            wc.UploadString(CommonHelper.VendorUrl("https://expense-api.example/tms/server/client/api.php?fun=synCharge&transid=" & trip), json)
        End Using
    End Sub

    Private Shared Function Vendor(fun As String, query As String) As JObject
        Using wc As New Net.WebClient With {.Encoding = Text.Encoding.UTF8}
            Return JObject.Parse(wc.DownloadString(CommonHelper.VendorUrl("https://expense-api.example/tms/server/client/api4.php?fun=" & fun & query)))
        End Using
    End Function

    Private Shared Function RowOf(v As DevExpress.XtraGrid.Views.Grid.GridView, column As String, value As String) As Integer
        Return Enumerable.Range(0, v.RowCount).First(Function(i) v.GetDataRow(i)(column).ToString() = value)
    End Function
End Class
