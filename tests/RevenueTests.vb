Imports DevExpress.XtraEditors
Imports QUANEREL.Freight
Imports TMS.GUI.LogixConnector
Imports Xunit

''' <summary>Revenue and carrier invoices through the start: 车辆收入表(指令)'s segment instructions (frmFenTrans) and
''' 车辆收入表-短驳's carrier invoices (frmApEdit), also filled from 承运商结算管理.</summary>
Public Class RevenueTests

    ''' <summary>Types value into the search panel's box titled title, then clicks the screen's search button.</summary>
    Private Shared Sub Search(ByVal screen As Control, ByVal title As String, ByVal value As String, ByVal button As String)
        ' Each search field sits in its own box inside FlowLayoutPanel1 and is recognised by its
        ' label. First throws if no label has that title.
        Dim box = Ui.Ctl(screen, "FlowLayoutPanel1").Controls.Cast(Of Control)().First(Function(c) c.Controls.OfType(Of Label)().Any(Function(l) l.Text = title))
        ' The value goes into the box's edtValue, and the given button then runs the search.
        Ui.Ctl(box, "edtValue").Text = value
        Ui.Click(screen, button)
    End Sub

    Private Shared Function RowOf(ByVal v As DevExpress.XtraGrid.Views.Grid.GridView, ByVal column As String, ByVal value As String) As Integer
        ' Returns the index of the first row whose column shows the value, and throws when no row
        ' matches.
        Return Enumerable.Range(0, v.RowCount).First(Function(i) v.GetDataRow(i)(column).ToString() = value)
    End Function

    ''' <summary>A user's left click on the focused row's cell in column field of grid.</summary>
    Private Shared Sub ClickCell(ByVal grid As Control, ByVal field As String)
        ' The grid draws through one DataGridView whose columns carry their GridColumn in Tag, so
        ' a column is found by its field name.
        Dim surface = grid.Controls.OfType(Of DataGridView)().Single()
        Dim ci = surface.Columns.Cast(Of DataGridViewColumn)().Single(Function(c) DirectCast(c.Tag, DevExpress.XtraGrid.Columns.GridColumn).FieldName = field).Index
        ' Gets the rectangle of that column's cell in the surface's current row, in surface
        ' coordinates.
        Dim cell = surface.GetCellDisplayRectangle(ci, surface.CurrentCellAddress.Y, False)
        For Each m In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            ' Down, up and click are raised in that order, 5 pixels inside the cell's top-left
            ' corner, as a real left click arrives.
            TransEditTests.Raise(surface, m, New MouseEventArgs(MouseButtons.Left, 1, cell.X + 5, cell.Y + 5, 0))
        Next
        ' Lets the handlers that the clicks queued, such as an editor opening, run before the
        ' caller checks the row.
        Application.DoEvents()
    End Sub

    ''' <summary>Short-haul orders of one carrier on loading place pol, with their payable amounts.</summary>
    Private Shared Function ShortOrders(ByVal pol As String, ParamArray amounts() As Integer) As String()
        ' Creates one order per amount, all with the same customer, destination, carrier and a
        ' UNIT_RATE of 500; the amount becomes UNIT_RATE_AP. The ids come back in the order of the
        ' amounts, so (120, 80) gives two orders whose payable sums to 200.
        Return amounts.Select(Function(a)
                                  Dim id = UIProxy.GetPKID()
                                  UIProxy.ExeSql("INSERT INTO ACC_SHORT_ORDER (CAR_ID, VIN, POL, DEL, CUSTOMER, PRE_GROUP_NAME, UNIT_RATE, UNIT_RATE_AP, CREATE_DATE) VALUES (@p0, @p1, @p2, '北京RV', '测试客户RV', '测试承运商RV', 500, @p3, SYSDATE)", id, "LRVSH" & id, pol, a)
                                  Return id
                              End Function).ToArray()
    End Function

    ''' <summary>The carrier invoice the orders are linked to (AP_ID): each order is on it and its AMOUNT is their sum.</summary>
    Private Shared Sub AssertOnOneInvoice(ByVal ids() As String, ByVal amount As Decimal)
        ' DISTINCT yields one row only if all the orders share one AP_ID. The numeric ids are
        ' joined unquoted into the IN list.
        Dim apId = Assert.Single(TestHost.Db("SELECT DISTINCT AP_ID FROM ACC_SHORT_ORDER WHERE CAR_ID IN (" & String.Join(",", ids) & ")"))("AP_ID")
        ' A shared null AP_ID also yields a single row, so it is rejected here.
        Assert.False(IsDBNull(apId), "no order linked")
        ' The invoice amount is the orders' UNIT_RATE_AP total, for example 120 + 80 = 200.
        Assert.Equal(amount, CDec(UIProxy.GetSingleValBySQL("SELECT AMOUNT FROM ACC_AP_INVOICE WHERE AP_INVOICE_ID = " & apId.ToString())))
    End Sub

    Private Shared Sub DropOrders(ByVal pol As String)
        ' Invoices go first, since they are found through the orders' AP_ID.
        UIProxy.ExeSql("DELETE FROM ACC_AP_INVOICE WHERE AP_INVOICE_ID IN (SELECT AP_ID FROM ACC_SHORT_ORDER WHERE POL = @p0)", pol)
        UIProxy.ExeSql("DELETE FROM ACC_SHORT_ORDER WHERE POL = @p0", pol)
    End Sub

    ''' <summary>车辆收入表(指令): with 启用分段指令 OFF a double click on a car does nothing; ON it opens the car's 全程指令
    ''' (frmFenTrans), where a segment is added and its carrier changed by 修改承运人.</summary>
    <Fact>
    Public Sub DoubleClickOpensTheSegmentsWhoseCarrierCanBeChanged()
        ' The loading place carries the car id, so the search finds only this car.
        Dim car = UIProxy.GetPKID(), pol = "上海RV" & car
        Using main = TestHost.NewMain()
            UIProxy.ExeSql("INSERT INTO IFM_PRE_LIST (CAR_ID, VIN, POL, DEL, BRAND, CAR_MODEL, CUSTOMER, CREATE_DATE) VALUES (@p0, @p1, @p2, '北京RV', '品牌RV', '车型RV', '测试客户RV', SYSDATE)", car, "LRVFEN" & car, pol)
            Try
                ' OFF runs first. The form that the ON pass opens stays open and is used below.
                For Each fen In {"OFF", "ON"}
                    ' The setting is restored to OFF in the Finally block.
                    UIProxy.ExeSql("UPDATE GM_CONFIG SET CONFIG_VALUE = @p0 WHERE CONFIG_TYPE = 'FEN_ORDER'", fen)
                    ' The screen is opened again in each pass, after the setting has changed.
                    Dim uc = TestHost.OpenMenu(main, "车辆收入表(指令)")
                    Search(uc, "装车地", pol, "btnRefresh")
                    Ui.View(uc, "grdTrans").FocusedRowHandle = 0
                    Using ui As New Ui
                        Ui.Raise(Ui.Ctl(uc, "grdTrans"), "OnDoubleClick")
                        ui.Done(fen)
                    End Using
                    ' The segment form is open only after the ON pass.
                    Assert.Equal(fen = "ON", Application.OpenForms.OfType(Of frmFenTrans)().Any())
                Next
                Using fm = Application.OpenForms.OfType(Of frmFenTrans)().Single(), ui As New Ui
                    ' Adds a leg on carrier 甲RV from 南京RV to 北京RV, and CButton2 confirms it.
                    ui.On("frmCreateFen", Sub(f)
                                              Ui.Ctl(f, "edtGroupName").Text = "承运商甲RV"
                                              Ui.Ctl(f, "edtPol").Text = "南京RV"
                                              Ui.Ctl(f, "edtdel").Text = "北京RV"
                                              Ui.Click(f, "CButton2")
                                          End Sub)
                    Ui.Click(fm, "CAddButton1")
                    ' Registered after the leg is added and before 修改承运人, which asks for the new
                    ' carrier through frmValue.
                    ui.On("frmValue", Sub(f)
                                          DirectCast(Ui.Ctl(f, "edtValue"), BaseEdit).EditValue = "承运商乙RV"
                                          Ui.Click(f, "CConfirmButton1")
                                      End Sub)
                    Dim grid = Ui.View(fm, "grdData")
                    ' The leg is the row whose PARENT_ID is the car.
                    grid.FocusedRowHandle = RowOf(grid, "PARENT_ID", car)
                    ' clicks on the leg's cells, its empty 订单号 twice (the editor opens), change nothing
                    For Each field In {"JOB_NO", "JOB_NO", "TRANS_DATE", "VIN"}
                        ' JOB_NO is listed twice so that the second click lands on the editor the
                        ' first one opened.
                        ClickCell(Ui.Ctl(fm, "grdData"), field)
                    Next
                    ' The clicks left the leg's row unedited.
                    Assert.Equal(DataRowState.Unchanged, grid.GetDataRow(grid.FocusedRowHandle).RowState)
                    ' CButton2 runs 修改承运人 with the value that frmValue returns.
                    Ui.Click(fm, "CButton2")
                    ui.Done()
                    ' The only message shown is 已添加指令.
                    Assert.Equal({"已添加指令"}, ui.Messages)
                End Using
                ' The leg's trip now carries the new carrier.
                Assert.Equal("承运商乙RV", UIProxy.GetSingleValBySQL("SELECT T.GROUP_NAME FROM IFM_JOB_TRANS T, IFM_PRE_LIST L WHERE T.TRANS_ID = L.TRANS_ID AND L.PARENT_ID = " & car))
            Finally
                ' The trips are found through the legs' TRANS_ID, so they are deleted before the
                ' car and its legs go.
                UIProxy.ExeSql("UPDATE GM_CONFIG SET CONFIG_VALUE = 'OFF' WHERE CONFIG_TYPE = 'FEN_ORDER'")
                UIProxy.ExeSql("DELETE FROM IFM_JOB_TRANS WHERE TRANS_ID IN (SELECT TRANS_ID FROM IFM_PRE_LIST WHERE PARENT_ID = @p0)", car)
                UIProxy.ExeSql("DELETE FROM IFM_PRE_LIST WHERE CAR_ID = @p0 OR PARENT_ID = @p0", car)
            End Try
        End Using
    End Sub

    ''' <summary>车辆收入表-短驳 生成下游结算发票 for 全部行: the invoice carries the listed orders' amounts and links them.</summary>
    <Fact>
    Public Sub AllRowsCarrierInvoiceCarriesTheShortHaulOrders()
        ' A fresh loading place isolates this test's orders.
        Dim pol = "短驳全部RV" & UIProxy.GetPKID()
        Using main = TestHost.NewMain()
            Dim ids = ShortOrders(pol, 120, 80)
            Try
                Dim uc = TestHost.OpenMenu(main, "车辆收入表-短驳")
                Search(uc, "装车地", pol, "btnRefresh")
                Using ui As New Ui
                    ' Button1 picks 全部行, the confirmation is answered Yes, and the invoice form is
                    ' closed at once.
                    ui.On("frmSelectOrAll", Sub(f) Ui.Click(f, "Button1"))
                    ui.On("MessageBoxForm", Sub(m) m.DialogResult = DialogResult.Yes)
                    ui.On("frmApEdit", Sub(f) Ui.Click(f, "CCloseButton1"))
                    ' CButton4 is 生成下游结算发票.
                    Ui.Click(uc, "CButton4")
                    ui.Done()
                End Using
                AssertOnOneInvoice(ids, 200D)
                ' 批量计算运价: the order's own brand rate wins over the blank-brand rate of its route.
                UIProxy.ExeSql("UPDATE ACC_SHORT_ORDER SET BRAND = '品牌RV' WHERE CAR_ID = @p0", ids(0))
                ' Two prices are set for the same route: a blank brand at 600 and 品牌RV at 700.
                ' ids(0) and ids(1) serve only as unique INTER_IDs.
                UIProxy.ExeSql("INSERT INTO ACC_SHORT_PRICE (INTER_ID, CUSTOMER, POL, DEL, BRAND, AR) VALUES (@p0, '测试客户RV', @p1, '北京RV', NULL, 600)", ids(0), pol)
                UIProxy.ExeSql("INSERT INTO ACC_SHORT_PRICE (INTER_ID, CUSTOMER, POL, DEL, BRAND, AR) VALUES (@p0, '测试客户RV', @p1, '北京RV', '品牌RV', 700)", ids(1), pol)
                ' The search runs again so the grid holds the brand just written.
                Search(uc, "装车地", pol, "btnRefresh")
                Using ui As New Ui
                    ui.On("frmSelectOrAll", Sub(f) Ui.Click(f, "Button1"))
                    ' CButton2 is 批量计算运价, applied to all rows through Button1.
                    Ui.Click(uc, "CButton2")
                    ui.Done()
                End Using
                Dim v = Ui.View(uc, "grdTrans")
                ' Order ids(0) gets 700, the branded rate, not 600.
                Assert.Equal(700D, CDec(v.GetDataRow(RowOf(v, "CAR_ID", ids(0)))("UNIT_RATE")))
            Finally
                ' Prices are removed by the test's loading place, then the orders and their
                ' invoices.
                UIProxy.ExeSql("DELETE FROM ACC_SHORT_PRICE WHERE POL = @p0", pol)
                DropOrders(pol)
            End Try
        End Using
    End Sub

    ''' <summary>frmTaxInvoice lists an invoice's tax invoices with their amount and cleared amount.</summary>
    <Fact>
    Public Sub TaxInvoiceListShowsTheClearedAmount()
        ' One id is reused as every key.
        Dim id = UIProxy.GetPKID()
        UIProxy.ExeSql("INSERT INTO ACC_TAX_INVOICE (TAX_INVOICE_ID, TAX_INVOICE_NO, AMOUNT, CLEAR_AMOUNT) VALUES (@p0, 'RVTI', 500, 300)", id)
        ' The apply row ties invoice id to the tax invoice, and frmTaxInvoice lists it for that
        ' invoice.
        UIProxy.ExeSql("INSERT INTO ACC_TAX_APPLY (TAX_APPLY_ID, INVOICE_ID, TAX_INVOICE_ID) VALUES (@p0, @p1, @p2)", id, id, id)
        Try
            Using f As New frmTaxInvoice With {.invoiceId = id}
                f.Show()
                ' DoEvents lets the form's load handlers fill the grid.
                Application.DoEvents()
                ' 300 is the cleared amount, not the total of 500.
                Assert.Equal(300D, CDec(Ui.View(f, "grdList").GetRowCellValue(0, "CLEAR_AMOUNT")))
            End Using
        Finally
            UIProxy.ExeSql("DELETE FROM ACC_TAX_APPLY WHERE TAX_APPLY_ID = @p0", id)
            UIProxy.ExeSql("DELETE FROM ACC_TAX_INVOICE WHERE TAX_INVOICE_ID = @p0", id)
        End Try
    End Sub

    ''' <summary>Short-haul orders go on a carrier invoice: 车辆收入表-短驳 生成下游结算发票 for 选中行, and 承运商结算管理's new
    ''' invoice, saved, then 短驳订单 新增明细 (frmTaxAdd2Daoku); each invoice's AMOUNT sums the orders' UNIT_RATE_AP.</summary>
    <Fact>
    Public Sub ShortHaulOrdersGoOnACarrierInvoice()
        ' Two loading places keep the selected orders apart from the ones added later.
        Dim pol = "短驳选中RV" & UIProxy.GetPKID(), pol2 = "短驳新增RV" & UIProxy.GetPKID()
        Using main = TestHost.NewMain()
            ' The 999 order stays unselected. The second place's orders total 30 + 45 = 75.
            Dim ids = ShortOrders(pol, 120, 80, 999), ids2 = ShortOrders(pol2, 30, 45)
            Try
                Dim uc = TestHost.OpenMenu(main, "车辆收入表-短驳")
                Search(uc, "装车地", pol, "btnRefresh")
                Dim v = Ui.View(uc, "grdTrans")
                ' The selection is cleared first so that only the first two orders end up
                ' selected.
                v.ClearSelection()
                For Each id In ids.Take(2)
                    v.SelectRow(RowOf(v, "CAR_ID", id))
                Next
                Using ui As New Ui
                    ' Button2 picks 选中行.
                    ui.On("frmSelectOrAll", Sub(f) Ui.Click(f, "Button2"))
                    ui.On("MessageBoxForm", Sub(m) m.DialogResult = DialogResult.Yes)
                    ui.On("frmApEdit", Sub(f) Ui.Click(f, "CCloseButton1"))
                    Ui.Click(uc, "CButton4")
                    ui.Done()
                End Using
                ' The invoice holds 120 + 80 = 200, and the 999 order stays unlinked.
                AssertOnOneInvoice(ids.Take(2).ToArray(), 200D)
                Assert.Equal(DBNull.Value, TestHost.Db("SELECT AP_ID FROM ACC_SHORT_ORDER WHERE CAR_ID = @p0", ids(2))(0)("AP_ID"))

                ' btnTax opens a new carrier invoice.
                Dim ap = TestHost.OpenMenu(main, "承运商结算管理")
                Ui.Click(ap, "btnTax")
                ' Only the visible frmApEdit is taken.
                Using fm = Application.OpenForms.OfType(Of frmApEdit)().Single(Function(f) f.Visible), ui As New Ui
                    ' The invoice is saved before any details are added.
                    Ui.Click(fm, "CSaveButton1")
                    ui.On("frmTaxAdd2Daoku", Sub(f)
                                                 ' The dialog lists the second place's orders, and
                                                 ' CButton1 and then CConfirmButton1 add them.
                                                 Search(f, "装车地", pol2, "CSearchButton1")
                                                 Ui.Click(f, "CButton1")
                                                 Ui.Click(f, "CConfirmButton1")
                                             End Sub)
                    ' CButton3 is 新增明细.
                    Ui.Click(fm, "CButton3")
                    ui.Done()
                End Using
                ' 30 + 45 = 75.
                AssertOnOneInvoice(ids2, 75D)
            Finally
                DropOrders(pol)
                DropOrders(pol2)
            End Try
        End Using
    End Sub

    ''' <summary>Legs added in frmFenTrans on two carriers (written on the legs' trips) list them; in 车辆收入表(指令)
    ''' 生成下游结算发票 refuses the two legs together and saves one leg's invoice with its carrier as 结算单位, as 查看分段's
    ''' 下游结算 does for its segments; 录入运费收入 writes the rate on those cars, not yet dispatched.</summary>
    <Fact>
    Public Sub LegCarriersReachTheListAndTheCarrierInvoice()
        ' The places derive from car, so the searches find only this run's rows. The cars array
        ' holds two more cars for the 查看分段 part.
        Dim car = UIProxy.GetPKID(), pol = "上海RV" & car, leg = "南京RV" & car, fenPol = "分段RV" & car, cars = {UIProxy.GetPKID(), UIProxy.GetPKID()}
        Using main = TestHost.NewMain()
            UIProxy.ExeSql("INSERT INTO IFM_PRE_LIST (CAR_ID, VIN, POL, DEL, BRAND, CAR_MODEL, CUSTOMER, CREATE_DATE) VALUES (@p0, @p1, @p2, '北京RV', '品牌RV', '车型RV', '测试客户RV', SYSDATE)", car, "LRVSEG" & car, pol)
            ' Carrier X is registered as an account with code RVX and a full name, and the invoice
            ' for X's legs must carry both. Y has no account row.
            UIProxy.ExeSql("INSERT INTO S_ACCOUNTS (ACCOUNTS_ID, ACCOUNTS_CODE, ACCOUNTS_CNAME, ACCOUNTS_SNAME, VEHICLE) VALUES (@p0, 'RVX', 'X运输公司RV', '承运商XRV', 1)", car)
            ' Segment orders stay on for the whole test and are reset to OFF in the Finally block.
            UIProxy.ExeSql("UPDATE GM_CONFIG SET CONFIG_VALUE = 'ON' WHERE CONFIG_TYPE = 'FEN_ORDER'")
            Try
                Dim uc = TestHost.OpenMenu(main, "车辆收入表(指令)")
                Search(uc, "装车地", pol, "btnRefresh")
                Ui.View(uc, "grdTrans").FocusedRowHandle = 0
                Ui.Raise(Ui.Ctl(uc, "grdTrans"), "OnDoubleClick")
                Using fm = Application.OpenForms.OfType(Of frmFenTrans)().Single(), ui As New Ui
                    ' The handler is replaced on each pass, so the captured g names the carrier.
                    ' Both legs run from the same place to 北京RV at 100.
                    For Each g In {"承运商XRV", "承运商YRV"}
                        ui.On("frmCreateFen", Sub(f)
                                                  Ui.Ctl(f, "edtGroupName").Text = g
                                                  Ui.Ctl(f, "edtPol").Text = leg
                                                  Ui.Ctl(f, "edtdel").Text = "北京RV"
                                                  Ui.Ctl(f, "edtAmount").Text = "100"
                                                  Ui.Click(f, "CButton2")
                                              End Sub)
                        Ui.Click(fm, "CAddButton1")
                    Next
                    ui.Done()
                    Dim v = Ui.View(fm, "grdData")
                    ' Both of the car's legs are listed, compared after sorting by carrier.
                    Assert.Equal({"承运商XRV", "承运商YRV"}, Enumerable.Range(0, v.RowCount).Where(Function(i) v.GetDataRow(i)("PARENT_ID").ToString() = car).Select(Function(i) v.GetDataRow(i)("GROUP_NAME").ToString()).OrderBy(Function(g) g))
                End Using
                ' Searching by the legs' loading place lists the two legs, not the car.
                Search(uc, "装车地", leg, "btnRefresh")
                Dim legs = Ui.View(uc, "grdTrans")
                ' Both legs are tried first, which must be refused; then X's leg alone is tried,
                ' which is invoiced.
                For Each both In {True, False}
                    legs.ClearSelection()
                    legs.SelectRow(RowOf(legs, "GROUP_NAME", "承运商XRV"))
                    If both Then legs.SelectRow(RowOf(legs, "GROUP_NAME", "承运商YRV"))
                    Using ui As New Ui
                        ' These handlers are set for the single leg only: confirm with Yes and
                        ' close the invoice form.
                        If Not both Then ui.On("MessageBoxForm", Sub(m) m.DialogResult = DialogResult.Yes)
                        If Not both Then ui.On("frmApEdit", Sub(f) Ui.Click(f, "CCloseButton1"))
                        Ui.Click(uc, "btnAccAp")
                        ui.Done()
                        ' The refusal is the only message, and it begins with 承运人不相同.
                        If both Then Assert.StartsWith("承运人不相同", ui.Messages.Single())
                    End Using
                Next
                ' Exactly one invoice is linked to the car's legs. It carries X's code RVX, and
                ' X's full name as both customer name and title.
                Assert.Equal({"RVX", "X运输公司RV", "X运输公司RV"}, TestHost.Db("SELECT CUSTOMER_CODE, CUSTOMER_NAME, TITLE FROM ACC_AP_INVOICE WHERE AP_INVOICE_ID IN (SELECT AP_ID FROM IFM_PRE_LIST WHERE PARENT_ID = @p0)", car).Single().ItemArray)

                ' 车辆收入表 → 查看分段 (frmFen) on two cars: downstream segments on X for both and on Y for one; 下游结算
                ' refuses X's with Y's and settles X's two on one invoice with X as 结算单位
                For Each c In cars
                    ' Each car uses its own id as VIN_ID.
                    UIProxy.ExeSql("INSERT INTO IFM_PRE_LIST (CAR_ID, VIN_ID, VIN, POL, DEL, BRAND, CAR_MODEL, CUSTOMER, CREATE_DATE) VALUES (@p0, @p1, @p2, @p3, '北京RV', '品牌RV', '车型RV', '测试客户RV', SYSDATE)", c, c, "LRVFEN" & c, fenPol)
                Next
                Dim ar = TestHost.OpenMenu(main, "车辆收入表")
                Search(ar, "装车地", fenPol, "btnRefresh")
                ' All cars are selected so that 查看分段 opens with both.
                Ui.View(ar, "grdTrans").SelectAll()
                Dim messages As New List(Of String)
                Using ui As New Ui
                    ui.On("frmFen", Sub(f)
                                        Dim carList = Ui.View(f, "grd1"), segments = Ui.View(f, "grd2")
                                        Ui.Ctl(f, "edtPol").Text = fenPol
                                        Ui.Ctl(f, "edtDel").Text = "北京RV"
                                        Ui.Ctl(f, "edtUnitRateAp").Text = "100"
                                        For Each g In {"承运商XRV", "承运商YRV"}
                                            ' X gets a segment on every car and Y only on the
                                            ' first.
                                            If g = "承运商YRV" Then carList.ClearSelection() : carList.SelectRow(0) Else carList.SelectAll()
                                            Ui.Ctl(f, "edtgroupName").Text = g
                                            Ui.Click(f, "btnNew")
                                        Next
                                        ' First all segments are selected, X with Y, which must be
                                        ' refused; then X's segments alone.
                                        For Each both In {True, False}
                                            segments.ClearSelection()
                                            For i = 0 To segments.RowCount - 1
                                                If both OrElse segments.GetDataRow(i)("GROUP_NAME").ToString() = "承运商XRV" Then segments.SelectRow(i)
                                            Next
                                            TestHost.Answering(Sub(d)
                                                                   Dim text = Ui.MessageText(d)
                                                                   ' A dialog without message text is the invoice form
                                                                   ' and is closed. Messages are answered OK on the
                                                                   ' refusal and Yes on the confirmation.
                                                                   If text Is Nothing Then Ui.Click(d, "CCloseButton1") : Return
                                                                   messages.Add(text)
                                                                   d.DialogResult = If(both, DialogResult.OK, DialogResult.Yes)
                                                               End Sub, Sub() Ui.Click(f, "CButton4"))
                                        Next
                                        f.Close()
                                    End Sub)
                    Ui.Click(ar, "btnFen")
                    ui.Done()
                End Using
                ' The first message is the refusal of the mixed carriers.
                Assert.StartsWith("承运人不相同", messages(0))
                ' 录入运费收入 on the cars, not yet dispatched
                Ui.View(ar, "grdTrans").SelectAll()
                Using ui As New Ui
                    ui.On("frmValue", Sub(f)
                                          DirectCast(Ui.Ctl(f, "edtValue"), BaseEdit).EditValue = "520"
                                          Ui.Click(f, "CConfirmButton1")
                                      End Sub)
                    Ui.Click(ar, "btnEdtAr")
                    ui.Done()
                    ' There is one message: two records written, one per car.
                    Assert.StartsWith("已写入2条记录", ui.Messages.Single())
                End Using
                ' Both cars' segments sit on invoices with X's code, name and title, and the
                ' single group counts 2.
                Assert.Equal({"RVX", "X运输公司RV", "X运输公司RV", 2L}, TestHost.Db("SELECT CUSTOMER_CODE, CUSTOMER_NAME, TITLE, COUNT(*) AS N FROM ACC_AP_INVOICE I, IFM_PRE_LIST L WHERE I.AP_INVOICE_ID = L.AP_ID AND L.PARENT_ID IN (@p0, @p1) GROUP BY CUSTOMER_CODE, CUSTOMER_NAME, TITLE", cars(0), cars(1)).Single().ItemArray)
            Finally
                UIProxy.ExeSql("UPDATE GM_CONFIG SET CONFIG_VALUE = 'OFF' WHERE CONFIG_TYPE = 'FEN_ORDER'")
                ' Each car's invoices and trips are deleted before the car and its segments, and
                ' the account row goes last.
                For Each c In cars.Append(car)
                    UIProxy.ExeSql("DELETE FROM ACC_AP_INVOICE WHERE AP_INVOICE_ID IN (SELECT AP_ID FROM IFM_PRE_LIST WHERE PARENT_ID = @p0)", c)
                    UIProxy.ExeSql("DELETE FROM IFM_JOB_TRANS WHERE TRANS_ID IN (SELECT TRANS_ID FROM IFM_PRE_LIST WHERE PARENT_ID = @p0)", c)
                    UIProxy.ExeSql("DELETE FROM IFM_PRE_LIST WHERE CAR_ID = @p0 OR PARENT_ID = @p0", c)
                Next
                UIProxy.ExeSql("DELETE FROM S_ACCOUNTS WHERE ACCOUNTS_ID = @p0", car)
            End Try
        End Using
    End Sub
End Class
