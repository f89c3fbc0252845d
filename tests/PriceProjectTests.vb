Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports TMS.GUI.LogixConnector
Imports Xunit

''' <summary>价格项目 from the menu: routes placed by 行政区划匹配 and the project's price matching.</summary>
Public Class PriceProjectTests
    ''' <summary>
    ''' The PP suffix keeps this test's rows apart. The routes' customer and brand, the trip's
    ''' carrier and the project's supplier all use these names.
    ''' </summary>
    Private Const Cus As String = "测试客户PP", Brand As String = "测试品牌PP", Carrier As String = "测试承运商PP"

    ''' <summary>A new project with a district → city route and a province → province route, both levels set by
    ''' 行政区划匹配, saved and approved: 执行上游价格匹配 and 执行下游价格匹配 price the cars on those routes (by the
    ''' district, city and provinces of their places), and the car on no route is in 查看上游未匹配清单.</summary>
    <Fact>
    Public Sub RegionLevelRoutesMatchTheirCars()
        ' The project screen is driven as ADMIN, and the sign-in must succeed.
        Assert.True(SignIn.Login("ADMIN"))
        ' place → district, city, province (the cached answers of the address lookup)
        Dim places = {({"浦东PP", "浦东PP", "上海PP", "上海省PP"}), ({"杭州PP", "", "杭州PP", "浙江PP"}), ({"江苏PP", "", "", "江苏PP"}), ({"安徽PP", "", "", "安徽PP"}),
                      ({"张江PP", "浦东PP", "上海PP", "上海省PP"}), ({"西湖PP", "西湖区PP", "杭州PP", "浙江PP"}), ({"南京PP", "", "南京PP", "江苏PP"}), ({"合肥PP", "", "合肥PP", "安徽PP"})}
        For Each p In places
            UIProxy.ExeSql("INSERT INTO S_API_ADDRESS (INTER_ID, ADDRESS, AREA, CITY, PROVINCE) VALUES (@p0, @p1, @p2, @p3, @p4)", UIProxy.GetPKID(), p(0), p(1), p(2), p(3))
        Next
        ' cars: 张江 → 西湖 (route 1), 南京 → 合肥 (route 2), 南京 → 西湖 (no route)
        Dim trip = UIProxy.GetPKID(), cars = {UIProxy.GetPKID(), UIProxy.GetPKID(), UIProxy.GetPKID()}
        ' The trip date lies inside the project's 2091 validity, which is set below.
        UIProxy.ExeSql("INSERT INTO IFM_JOB_TRANS (TRANS_ID, GROUP_NAME, TRANS_DATE) VALUES (@p0, @p1, @p2)", trip, Carrier, #5/1/2091#)
        For i = 0 To 2
            UIProxy.ExeSql("INSERT INTO IFM_PRE_LIST (CAR_ID, VIN, TRANS_ID, CUSTOMER, BRAND, FROM_CITY, TO_CITY, CREATE_DATE) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, SYSDATE)",
                           cars(i), "LPP" & cars(i), trip, Cus, Brand, {"张江PP", "南京PP", "南京PP"}(i), {"西湖PP", "合肥PP", "西湖PP"}(i))
        Next
        ' Stays "" until the screen opens, in which case the cleanup falls back to id "0".
        Dim project As String = ""
        Try
            Using main = TestHost.NewMain(), ui As New Ui
                Dim uc = DirectCast(TestHost.OpenMenu(main, "价格项目"), QUANEREL.Freight.ucNewAPedit)
                ' The id is read before saving, so the cleanup can reach the project even if a
                ' later step fails.
                project = uc.projectID
                DirectCast(Ui.Ctl(uc, "CTextEdit1"), BaseEdit).EditValue = "测试项目PP"
                DirectCast(Ui.Ctl(uc, "CDateEdit1"), BaseEdit).EditValue = #1/1/2091#
                DirectCast(Ui.Ctl(uc, "CDateEdit2"), BaseEdit).EditValue = #12/31/2091#
                Dim routes = DirectCast(DirectCast(Ui.Ctl(uc, "grdData"), GridControl).DataSource, DataTable)
                ' Each array holds POL, DEL, the upstream price (written as PRICE_HS and AR) and
                ' the downstream price AP2.
                For Each r In {({"浦东PP", "杭州PP", "1000", "700"}), ({"江苏PP", "安徽PP", "2000", "1700"})}
                    ' btnAddrow appends, so the new route is the table's last row.
                    Ui.Click(uc, "btnAddrow")
                    Dim row = routes.Rows(routes.Rows.Count - 1)
                    row("CUSTOMER") = Cus : row("BRAND") = Brand : row("POL") = r(0) : row("DEL") = r(1) : row("PRICE_HS") = r(2) : row("AR") = r(2) : row("AP2") = r(3)
                Next
                ' Both routes are selected so that the two level buttons apply to each of them.
                Ui.View(uc, "grdData").SelectAll()
                Ui.Click(uc, "btnPolset2")
                Ui.Click(uc, "btndelSet2")
                Ui.Click(uc, "btnNewSupplier")
                Dim supplier = DirectCast(DirectCast(Ui.Ctl(uc, "grdSupplier"), GridControl).DataSource, DataTable).Rows(0)
                supplier("GROUP_NAME") = Carrier : supplier("GROUP_LEVEL") = "二级"
                ' The database must show 已审核 before the matching runs.
                Ui.Click(uc, "btnSave")
                Ui.Click(uc, "btnCheck")
                Assert.Equal("已审核", UIProxy.GetSingleValBySQL("SELECT APPROVE_STATUS FROM S_AP_PROJECT WHERE PROJECT_ID = " & project))
                Dim shown As DataTable = Nothing
                ' AR runs before AP, and shown is overwritten by each pass's result form.
                For Each kind In {"AR", "AP"}
                    ui.On(If(kind = "AR", "frmUnitRateResultNew", "frmUnitRateResultAp"), AddressOf ConfirmWhenMatched)
                    ui.On(If(kind = "AR", "frmArRes", "frmApRes"), Sub(f)
                                                                       ' Copied so the rows can still be read after the
                                                                       ' result form is saved.
                                                                       shown = DirectCast(DirectCast(Ui.Ctl(f, "grdData"), GridControl).DataSource, DataTable).Copy()
                                                                       TestHost.Answering(Sub(m) m.DialogResult = DialogResult.OK, Sub() Ui.Click(f, "CSaveButton1"))
                                                                   End Sub)
                    Ui.Click(uc, If(kind = "AR", "btnGenAR", "btnGenAP"))
                    ' Car 0 goes from 张江 (district 浦东PP) to 西湖 (city 杭州PP), so it matches route 1
                    ' at 1000/700. Car 1 goes from 南京 to 合肥, provinces 江苏PP and 安徽PP, so it
                    ' matches route 2 at 2000/1700. Car 2 goes from 南京 to 西湖, a province to a
                    ' city, which is on no route, so it stays empty.
                    Assert.Equal(If(kind = "AR", {"1000", "2000", ""}, {"700", "1700", ""}), cars.Select(Function(c) shown.Select("CAR_ID = " & c).Single()(If(kind = "AR", "PRICE_HS", "UNIT_RATE_AP")).ToString()))
                Next
                ' CButton1 opens 查看上游未匹配清单, which must list car 2's VIN alone.
                Ui.Click(uc, "CButton1")
                Dim unmatched = Application.OpenForms.OfType(Of QUANEREL.Freight.frmARnoPrice)().Single()
                Assert.Equal({"LPP" & cars(2)}, unmatched.ds.Tables(0).Rows.Cast(Of DataRow).Select(Function(r) r("VIN").ToString()))
                unmatched.Close()
                ui.Done()
            End Using
            ' Stored per car: the prices, the rates, and the route ends each car was matched with,
            ' upstream and downstream.
            Dim saved = TestHost.Db("SELECT PRICE_HS, UNIT_RATE, UNIT_RATE_AP, FREIGHT_POL, FREIGHT_DEL, FREIGHT_POL2, FREIGHT_DEL2 FROM IFM_PRE_LIST WHERE CAR_ID IN (@p0, @p1, @p2) ORDER BY CAR_ID", cars(0), cars(1), cars(2))
            ' Decimals are printed with the format "0", so 1000.00 compares as "1000".
            Assert.Equal({"1000", "1000", "700", "浦东PP", "杭州PP", "浦东PP", "杭州PP"}, saved(0).ItemArray.Select(Function(v) If(TypeOf v Is Decimal, CDec(v).ToString("0"), v.ToString())))
            Assert.Equal({"2000", "2000", "1700", "江苏PP", "安徽PP", "江苏PP", "安徽PP"}, saved(1).ItemArray.Select(Function(v) If(TypeOf v Is Decimal, CDec(v).ToString("0"), v.ToString())))
            ' The unmatched car keeps every one of these fields null.
            Assert.All(saved(2).ItemArray, Sub(v) Assert.Equal(DBNull.Value, v))
        Finally
            UIProxy.ExeSql("DELETE FROM IFM_PRE_LIST WHERE TRANS_ID = @p0", trip)
            UIProxy.ExeSql("DELETE FROM IFM_JOB_TRANS WHERE TRANS_ID = @p0", trip)
            For Each p In places
                UIProxy.ExeSql("DELETE FROM S_API_ADDRESS WHERE ADDRESS = @p0", p(0))
            Next
            ' Child tables are cleared before S_AP_PROJECT.
            For Each t In {"S_AP_PROJECT_SUPPLIER", "S_AP_PROJECT_DETAIL", "S_AP_PROJECT"}
                UIProxy.ExeSql("DELETE FROM " & t & " WHERE PROJECT_ID = @p0", If(project = "", "0", project))
            Next
        End Try
    End Sub

    ''' <summary>The matching's result form: confirmed once the background matching has filled it.</summary>
    Private Shared Sub ConfirmWhenMatched(f As Form)
        Dim grid = DirectCast(Ui.Ctl(f, "grdData"), GridControl)
        ' Waits at most 20 seconds, pumping messages so the background matching can bind its
        ' result. It confirms even if nothing has arrived by then.
        Dim until = Date.Now.AddSeconds(20)
        While grid.DataSource Is Nothing AndAlso Date.Now < until
            Application.DoEvents()
        End While
        Ui.Click(f, "CConfirmButton1")
    End Sub
End Class
