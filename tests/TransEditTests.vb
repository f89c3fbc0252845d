Imports System.Reflection
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports QUANEREL.Freight
Imports TMS.GUI.LogixConnector
Imports Xunit

''' <summary>
''' Quick dispatch (快捷发运, frmEasyPlan) and the dispatch sheet (派车单, frmTransEdit), opened as the
''' program opens them (快捷派单: TmsHelper.quickNewTrans → frmSelectNewPlan; 业务下单's 创建运输指令 in
''' frmNewBis), driven through their controls; each result is read back from the database.
''' </summary>
Public Class TransEditTests
    ''' <summary>
    ''' These are the seed values the constructor writes and the tests look up by text.
    ''' </summary>
    Private Const Customer As String = "测试客户TE", Carrier As String = "测试承运商TE", Truck As String = "沪TE0001", Driver As String = "测试司机TE", PoolVin As String = "TEPOOL000000001"

    Public Sub New()
        ' xUnit builds a new instance for each test, so this sign-in and seeding run before every
        ' test.
        Assert.True(SignIn.Login("ADMIN"))
        UIProxy.ExeSql("DELETE FROM S_ACCOUNTS WHERE ACCOUNTS_ID IN (-9301, -9302)")
        ' The CUSTOMER flag makes -9301 the test customer, and the VEHICLE flag on -9302 makes it
        ' the carrier.
        UIProxy.ExeSql("INSERT INTO S_ACCOUNTS (ACCOUNTS_ID, ACCOUNTS_CODE, ACCOUNTS_CNAME, ACCOUNTS_SNAME, CUSTOMER) VALUES (-9301, 'TE_CUS', '" & Customer & "', '" & Customer & "', 1)")
        UIProxy.ExeSql("INSERT INTO S_ACCOUNTS (ACCOUNTS_ID, ACCOUNTS_CODE, ACCOUNTS_CNAME, ACCOUNTS_SNAME, VEHICLE) VALUES (-9302, 'TE_CAR', '" & Carrier & "', '" & Carrier & "', 1)")
        UIProxy.ExeSql("DELETE FROM IFM_TRUCK_DRIVER WHERE INTER_ID = -9301")
        ' This one row ties Driver and Truck to the carrier through SUPPLIER_NAME; the
        ' carrier-selection test expects all three back from it.
        UIProxy.ExeSql("INSERT INTO IFM_TRUCK_DRIVER (INTER_ID, DRIVER_NAME, TRUCK_NO, INTER_NO, ORDER_TYPE, SUPPLIER_NAME, SEQ_NO) VALUES (-9301, '" & Driver & "', '" & Truck & "', 'TE1', '1', '" & Carrier & "', 9301)")
    End Sub

#Region "driving the forms"
    ''' <summary>Answers the modal forms the program opens: on a timer inside their loops, the top form runs the first
    ''' step waiting for its type. Mono does not tick a timer again while its own Tick runs, so each step runs with a
    ''' fresh timer armed for the forms it opens. What a step or the UI throws, or a form nobody answers in time, fails the test.</summary>
    Friend NotInheritable Class Script
        Implements IDisposable
        ''' <summary>
        ''' Steps are kept in the order registered. A form takes the first step for its type name,
        ''' so two steps for the same type run in turn.
        ''' </summary>
        Private ReadOnly steps As New List(Of KeyValuePair(Of String, Action(Of Form)))
        ''' <summary>
        ''' Errors are gathered from steps, from the UI thread and from the deadline, and Done
        ''' reports them.
        ''' </summary>
        Private ReadOnly errors As New List(Of String)
        ''' <summary>
        ''' The deadline is 90 seconds from construction and is shared by all steps.
        ''' </summary>
        Private ReadOnly deadline As Date = Date.Now.AddSeconds(90)
        ''' <summary>
        ''' Every armed timer is kept here so Dispose can stop those still running.
        ''' </summary>
        Private ReadOnly timers As New List(Of Timer)

        Public Sub New()
            ' Exceptions the message loop hands to ThreadException are recorded as errors.
            AddHandler Application.ThreadException, AddressOf OnThreadException
            ' The first timer waits for the first modal form.
            Arm()
        End Sub

        ''' <summary>
        ''' Steps may be added while another step runs, just before the action that opens their
        ''' form.
        ''' </summary>
        Public Sub [On](ByVal formType As String, ByVal act As Action(Of Form))
            steps.Add(New KeyValuePair(Of String, Action(Of Form))(formType, act))
        End Sub

        Private Function Arm() As Timer
            ' The timer looks for a modal form every 50 ms.
            Dim t As New Timer With {.Interval = 50}
            AddHandler t.Tick, AddressOf OnTick
            timers.Add(t)
            t.Start()
            Return t
        End Function

        Private Sub OnThreadException(ByVal sender As Object, ByVal e As Threading.ThreadExceptionEventArgs)
            errors.Add(e.Exception.ToString())
        End Sub

        Private Sub OnTick(ByVal sender As Object, ByVal e As EventArgs)
            ' OpenForms keeps the order forms were opened in, so the last visible modal form is
            ' the one whose loop is running.
            Dim top As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso f.Modal)
            If top Is Nothing Then Return
            ' After the deadline the top modal form is recorded and hidden, so its loop ends and
            ' the test fails instead of hanging.
            If Date.Now > deadline Then
                errors.Add("no answer for " & top.GetType().Name & " " & top.Text)
                top.Hide()
                Return
            End If
            Dim i As Integer = steps.FindIndex(Function(s) s.Key = top.GetType().Name)
            ' With no step for it yet, the form stays open until one is registered.
            If i < 0 Then Return
            Dim st = steps(i)
            ' The step is removed before it runs, so it runs once and a later form of the same
            ' type gets the next step.
            steps.RemoveAt(i)
            ' The nested timer is armed before the step so that forms the step opens, inside their
            ' own modal loops, are still answered.
            Dim nested As Timer = Arm()
            Try
                st.Value.Invoke(top)
            Catch ex As Exception
                ' Reflection wraps the real exception, so the inner one is kept when there is one.
                errors.Add(top.GetType().Name & ": " & If(ex.InnerException, ex).ToString())
                ' Hiding the form ends the modal loop of a form whose step failed.
                top.Hide()
            Finally
                ' The nested timer is only needed while the step runs.
                nested.Dispose()
                timers.Remove(nested)
                ' Mono's modal loop sees a form closed or hidden from a timer only when a message arrives.
                If top.IsHandleCreated Then top.BeginInvoke(New MethodInvoker(AddressOf Wake))
            End Try
        End Sub

        ''' <summary>
        ''' This does nothing; posting a call to it is what puts a message in the queue.
        ''' </summary>
        Private Shared Sub Wake()
        End Sub

        ''' <summary>Fails on any error, or on a step no form asked for.</summary>
        Public Sub Done()
            ' All errors are joined into one failure message.
            Assert.True(errors.Count = 0, String.Join(vbLf, errors))
            ' This lists the form types that had a step but never opened.
            Assert.True(steps.Count = 0, "not opened: " & String.Join(", ", steps.Select(Function(s) s.Key)))
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            For Each t As Timer In timers
                t.Dispose()
            Next
            ' The handler is unhooked so a later test's exceptions are not recorded here.
            RemoveHandler Application.ThreadException, AddressOf OnThreadException
        End Sub
    End Class

    Friend Shared Function Ctl(Of T As Control)(ByVal f As Control, ByVal name As String) As T
        ' The search covers all descendants and takes the first match, unlike TestHost.Ctl, which
        ' demands exactly one.
        Dim found() As Control = f.Controls.Find(name, True)
        Assert.True(found.Length > 0, name & " not on " & f.Name)
        Return CType(found(0), T)
    End Function

    Friend Shared Sub Raise(ByVal c As Control, ByVal method As String, ByVal e As EventArgs)
        Try
            ' The method is found by name for the exact EventArgs type, public or not, and called
            ' as the UI would call it.
            c.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
        Catch ex As TargetInvocationException
            ' This unwraps the reflection wrapper so the handler's own exception reaches the
            ' caller.
            Throw ex.InnerException
        End Try
    End Sub

    ''' <summary>Clicks a button (or any control) by name.</summary>
    Friend Shared Sub Click(ByVal f As Control, ByVal name As String)
        Raise(Ctl(Of Control)(f, name), "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Clicks a link by name.</summary>
    Friend Shared Sub Link(ByVal f As Control, ByVal name As String)
        Dim l As LinkLabel = Ctl(Of LinkLabel)(f, name)
        ' It passes the label's first link, or Nothing when the label has none.
        Raise(l, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(If(l.Links.Count > 0, l.Links(0), Nothing)))
    End Sub

    Friend Shared Sub SetEdit(ByVal f As Control, ByVal name As String, ByVal value As Object)
        Ctl(Of BaseEdit)(f, name).EditValue = value
    End Sub

    ''' <summary>The view of a grid by the grid's name.</summary>
    Friend Shared Function View(ByVal f As Control, ByVal grid As String) As GridView
        Return CType(Ctl(Of DevExpress.XtraGrid.GridControl)(f, grid).MainView, GridView)
    End Function

    ''' <summary>Focuses (and so selects) the first row of a grid whose column has the value.</summary>
    Friend Shared Sub Pick(ByVal f As Control, ByVal grid As String, ByVal column As String, ByVal value As String)
        Dim v As GridView = View(f, grid)
        ' Row handles run from 0 to RowCount - 1. Rows where GetDataRow gives Nothing are skipped.
        For h As Integer = 0 To v.RowCount - 1
            If v.GetDataRow(h) IsNot Nothing AndAlso v.GetDataRow(h)(column).ToString() = value Then
                ' Only the first match gets focus; Pick fails when nothing matches.
                v.FocusedRowHandle = h
                Return
            End If
        Next
        Assert.True(False, value & " not in " & grid)
    End Sub

    ''' <summary>Fills quick dispatch (整板): 上海 → 北京, n cars of brand 测试, the test customer, carrier, truck and driver.</summary>
    Private Shared Sub FillPlan(ByVal f As Form, ByVal n As Integer)
        SetEdit(f, "edtPol", "上海")
        SetEdit(f, "edtDel", "北京")
        SetEdit(f, "edtBrand", "测试")
        SetEdit(f, "edtCarNum", n.ToString())
        ' The customer is a Label and is set directly rather than through the account picker.
        Ctl(Of Label)(f, "lbCustomer").Text = Customer
        SetEdit(f, "edtGROUP_NAME", Carrier)
        SetEdit(f, "edtTruck", Truck)
        SetEdit(f, "edtDriver", Driver)
    End Sub

    ''' <summary>快捷派单 → 快捷发运 → 创建指令; plan fills quick dispatch, sheet works in the dispatch sheet the
    ''' program then opens on the new trip. The trip's TRANS_ID.</summary>
    Private Shared Function Dispatch(ByVal plan As Action(Of Script, Form), ByVal sheet As Action(Of Script, frmTransEdit)) As String
        ' The sheet step sets this, and it is checked to be non-empty after the script is done.
        Dim id As String = ""
        Using s As New Script()
            ' The forms come in this order: frmSelectNewPlan opens frmEasyPlan, whose btnSend
            ' opens the sheet. When the sheet closes, frmEasyPlan is on top again and its second
            ' step closes it.
            s.On("frmSelectNewPlan", Sub(f) Click(f, "CButton1"))
            s.On("frmEasyPlan", Sub(f)
                                    plan(s, f)
                                    Click(f, "btnSend")
                                End Sub)
            s.On("frmEasyPlan", Sub(f) Click(f, "CButton2")) ' 关闭, once the sheet it showed is closed
            s.On("frmTransEdit", Sub(f)
                                     ' The id is read before the sheet's own work, so it is kept
                                     ' even if that work fails.
                                     id = CType(f, frmTransEdit).transID
                                     sheet(s, CType(f, frmTransEdit))
                                     Click(f, "CCloseButton1")
                                 End Sub)
            ' This call returns once every modal form in the chain is closed.
            TmsHelper.quickNewTrans()
            ' Done is checked inside the Using, while the script's errors and steps are still
            ' there.
            s.Done()
        End Using
        Assert.NotEqual("", id)
        Return id
    End Function

    Private Shared Function Dispatch(ByVal n As Integer, ByVal sheet As Action(Of Script, frmTransEdit)) As String
        Return Dispatch(Sub(s, f) FillPlan(f, n), sheet)
    End Function

    Private Shared Function Trip(ByVal id As String) As DataRow
        ' Trip returns Nothing when the trip row is gone, which the delete test relies on.
        Dim t As DataTable = UIProxy.GetDataSet("IFM_JOB_TRANS", " AND TRANS_ID = " & id).Tables(0)
        Return If(t.Rows.Count = 0, Nothing, t.Rows(0))
    End Function

    Private Shared Function Cars(ByVal where As String) As DataRow()
        ' Ordering by CAR_ID makes repeated reads come back in the same order.
        Return UIProxy.GetDataSet("IFM_PRE_LIST", " AND " & where & " ORDER BY CAR_ID").Tables(0).Rows.Cast(Of DataRow)().ToArray()
    End Function
#End Region

    <Fact>
    Public Sub QuickDispatchCreatesTheTripWithItsCars()
        Dim id As String = Dispatch(Sub(s, f)
                                        FillPlan(f, 3)
                                        ' The customer is cleared so it has to come from the
                                        ' account picker. The picker's step is registered before
                                        ' the link opens it.
                                        Ctl(Of Label)(f, "lbCustomer").Text = ""
                                        s.On("frmSelectAccounts", Sub(a)
                                                                       Pick(a, "gcAccounts", "ACCOUNTS_SNAME", Customer)
                                                                       Click(a, "btnConfirm")
                                                                   End Sub)
                                        Link(f, "lkCustomer")
                                        Assert.Equal(Customer, Ctl(Of Label)(f, "lbCustomer").Text)
                                    End Sub, Sub(s, f) Assert.Equal(3, View(f, "grdCar").RowCount))
        Dim t As DataRow = Trip(id)
        Assert.Equal("未发送", t("STATUS").ToString())
        Assert.Equal(Carrier, t("GROUP_NAME").ToString())
        Assert.Equal(Truck, t("TRUCK_NO").ToString())
        ' The saved trip date is expected to carry hour 12.
        Assert.Equal(12, CDate(t("TRANS_DATE")).Hour)
        Dim c() As DataRow = Cars("TRANS_ID = " & id)
        Assert.Equal(3, c.Length)
        ' Each car carries the route, brand and customer from quick dispatch.
        Assert.All(c, Sub(r) Assert.Equal({"上海", "北京", "测试", Customer}, {r("POL").ToString(), r("DEL").ToString(), r("BRAND").ToString(), r("CUSTOMER").ToString()}))
    End Sub

    <Fact>
    Public Sub QuickDispatchChoosesTheCarrierAndResets()
        Dim id As String = Dispatch(Sub(s, f)
                                        FillPlan(f, 1)
                                        ' 重置 must clear the editors and the customer label alike.
                                        Click(f, "CButton3") ' 重置
                                        Assert.Equal("", Ctl(Of BaseEdit)(f, "edtTruck").Text)
                                        Assert.Equal("", Ctl(Of Label)(f, "lbCustomer").Text)
                                        FillPlan(f, 2)
                                        ' Carrier, truck and driver are cleared so only the
                                        ' selection dialog can fill them.
                                        SetEdit(f, "edtGROUP_NAME", Nothing)
                                        SetEdit(f, "edtTruck", Nothing)
                                        SetEdit(f, "edtDriver", Nothing)
                                        s.On("frmSelectDriver", Sub(d)
                                                                     ' rdOther switches the dialog to the list in grd3,
                                                                     ' where the test truck is picked.
                                                                     Ctl(Of CheckEdit)(d, "rdOther").Checked = True
                                                                     Pick(d, "grd3", "TRUCK_NO", Truck)
                                                                     Click(d, "CButton2")
                                                                 End Sub)
                                        Click(f, "CButton1") ' 选择承运人
                                    End Sub, Sub(s, f)
                                             End Sub)
        Dim t As DataRow = Trip(id)
        ' All three values come from the single IFM_TRUCK_DRIVER row the constructor seeds.
        Assert.Equal({Carrier, Truck, Driver}, {t("GROUP_NAME").ToString(), t("TRUCK_NO").ToString(), t("DRIVER").ToString()})
    End Sub

    <Fact>
    Public Sub SaveGivesTheSheetItsNumberAndTheRoute()
        Dim no As String = ""
        Dim id As String = Dispatch(2, Sub(s, f)
                                           Click(f, "btnInit") ' 初始化轨迹: 上海 → 北京
                                           Click(f, "btnPol") ' 增加起始地空放
                                           Click(f, "CSaveButton1")
                                           ' The number is read after saving; it must be non-empty
                                           ' and match the trip's TRANS_NO.
                                           no = Ctl(Of BaseEdit)(f, "edtNo").Text
                                       End Sub)
        Assert.NotEqual("", no)
        Assert.Equal(no, Trip(id)("TRANS_NO").ToString())
        ' Each leg becomes POL|DEL|KZ|CAR_NUM, in LINE_SEQ order.
        Dim legs = UIProxy.GetDataSet("IFM_TRANS_LINE", " AND TRANS_ID = " & id & " ORDER BY LINE_SEQ").Tables(0).Rows.Cast(Of DataRow)().
            Select(Function(r) String.Join("|", r("POL"), r("DEL"), r("KZ"), r("CAR_NUM"))).ToArray()
        ' The empty leg before the start comes first: its POL still holds the 双击修改 prompt, with KZ
        ' 空 and no cars. Then comes the loaded leg 上海 → 北京 with both cars.
        Assert.Equal({"双击修改|上海|空|0", "上海|北京|重|2"}, legs)
    End Sub

    <Fact>
    Public Sub CarsAreAddedOneByCountAndFromThePool()
        ' The row is deleted first so the VIN is unique for the lookup at the end.
        UIProxy.ExeSql("DELETE FROM IFM_PRE_LIST WHERE VIN = '" & PoolVin & "'")
        ' This adds a pool car on the same route for the same customer, with no TRANS_ID.
        UIProxy.ExeSql("INSERT INTO IFM_PRE_LIST (CAR_ID, VIN, POL, DEL, CUSTOMER, PRE_ID, ORDER_DATE) SELECT SEQ_PKID.nextval, '" & PoolVin & "', '上海', '北京', '" & Customer & "', -9301, SYSDATE FROM dual")
        ' The count builds up as 1 car from quick dispatch, plus 1 from 创建1台, plus 2 from 批量新建,
        ' plus 1 from the pool, giving 5.
        Dim id As String = Dispatch(1, Sub(s, f)
                                           Link(f, "lblNewZi") ' 创建1台
                                           ' Each dialog's step is registered before the link that
                                           ' opens it.
                                           s.On("frmValue", Sub(v)
                                                                SetEdit(v, "edtValue", "2")
                                                                Click(v, "CConfirmButton1")
                                                            End Sub)
                                           Link(f, "LinkLabel3") ' 批量新建
                                           s.On("frmSelectCarForTrans", Sub(p)
                                                                            ' The picker is searched before the pool VIN is
                                                                            ' looked for in its list.
                                                                            Click(p, "CSearchButton1")
                                                                            Pick(p, "grdList", "VIN", PoolVin)
                                                                            Click(p, "btnSelContract")
                                                                        End Sub)
                                           Link(f, "LinkLabel5") ' 从待运池检索
                                           Click(f, "CSaveButton1")
                                       End Sub)
        Assert.Equal(5, Cars("TRANS_ID = " & id).Length)
        Assert.Equal(id, Cars("VIN = '" & PoolVin & "'")(0)("TRANS_ID").ToString())
    End Sub

    <Fact>
    Public Sub CarsAreMovedToThePoolAndDeleted()
        Dim moved As String = "", deleted As String = ""
        Dim id As String = Dispatch(3, Sub(s, f)
                                           Dim v As GridView = View(f, "grdCar")
                                           ' The first car is focused, and its CAR_ID noted,
                                           ' before it is moved to the pool.
                                           v.FocusedRowHandle = 0
                                           moved = v.GetDataRow(0)("CAR_ID").ToString()
                                           Link(f, "LinkLabel1") ' 移到待运池
                                           ' This focuses the first car whose TRANS_ID is still
                                           ' the sheet's trip; its CAR_ID is noted as the deleted
                                           ' one.
                                           Pick(f, "grdCar", "TRANS_ID", f.transID)
                                           deleted = CommonHelperRow(f)("CAR_ID").ToString()
                                           Link(f, "LinkLabel4") ' 删除所选明细
                                           Click(f, "CSaveButton1")
                                       End Sub)
        ' 3 cars minus 1 moved minus 1 deleted leaves 1.
        Assert.Single(Cars("TRANS_ID = " & id))
        ' The moved car still exists, but with an empty TRANS_ID.
        Assert.Equal("", Cars("CAR_ID = " & moved)(0)("TRANS_ID").ToString())
        Assert.Empty(Cars("CAR_ID = " & deleted))
    End Sub

    Private Shared Function CommonHelperRow(ByVal f As Control) As DataRow
        ' This returns the row the grid reports as selected, as read through CommonHelper.
        Return QUANEREL.Common.CommonHelper.GetSelectDataRow(Ctl(Of DevExpress.XtraGrid.GridControl)(f, "grdCar"))
    End Function

    <Fact>
    Public Sub WholeLoadIsTransferredOnANewTrip()
        Dim id As String = Dispatch(2, Sub(s, f)
                                           ' The sheet is saved before 整板转运, and the transfer
                                           ' dialog's step is registered before the link.
                                           Click(f, "CSaveButton1")
                                           s.On("frmChaiAll", Sub(z)
                                                                  SetEdit(z, "edtPod", "南京")
                                                                  SetEdit(z, "edtGroupName", Carrier)
                                                                  SetEdit(z, "edtTruck", Truck)
                                                                  SetEdit(z, "edtdriver1", Driver)
                                                                  Click(z, "CButton2") ' 生成派车单
                                                              End Sub)
                                           Link(f, "LinkLabel6") ' 整板转运
                                       End Sub)
        ' The onward trip points back to this one through PARENT_ID.
        Dim onward As DataTable = UIProxy.GetDataSet("IFM_JOB_TRANS", " AND PARENT_ID = " & id).Tables(0)
        Assert.Equal(1, onward.Rows.Count)
        Assert.Equal("转运", onward.Rows(0)("TRANS_TYPE").ToString())
        Dim legs() As DataRow = Cars("TRANS_ID = " & onward.Rows(0)("TRANS_ID").ToString())
        Assert.Equal(2, legs.Length)
        ' The onward cars run from the transfer point 南京 to the original destination.
        Assert.All(legs, Sub(r) Assert.Equal({"南京", "北京"}, {r("POL").ToString(), r("DEL").ToString()}))
        ' The original trip's cars get 南京 as their POD.
        Assert.All(Cars("TRANS_ID = " & id), Sub(r) Assert.Equal("南京", r("POD").ToString()))
    End Sub

    <Fact>
    Public Sub SavedSheetIsSentAndDeleted()
        Dim id As String = Dispatch(2, Sub(s, f)
                                           Click(f, "CSaveButton1")
                                           Click(f, "btnSend") ' 发送至小程序
                                       End Sub)
        Assert.Equal("已发送", Trip(id)("STATUS").ToString())
        ' 删除派车单 removes the trip and its cars without a pre-order.
        Dispatch(1, Sub(s, f)
                        ' The delete confirmation is a MessageBoxForm, answered Yes.
                        s.On("MessageBoxForm", Sub(m) m.DialogResult = DialogResult.Yes)
                        Click(f, "CSaveButton1")
                        ' id is reassigned to this second trip, which the checks below look up.
                        id = f.transID
                        Click(f, "btnDel")
                    End Sub)
        ' Trip gives Nothing once the trip row is deleted.
        Assert.Null(Trip(id))
        Assert.Empty(Cars("TRANS_ID = " & id))
    End Sub

    <Fact>
    Public Sub ASortedListStepsToAndDeletesTheListedSheet()
        ' These rows are deleted first so exactly the four trips below match TELIST.
        UIProxy.ExeSql("DELETE FROM IFM_PRE_LIST WHERE VIN LIKE 'TELIST%'")
        UIProxy.ExeSql("DELETE FROM IFM_JOB_TRANS WHERE TRANS_NO LIKE 'TELIST%'")
        For i As Integer = 1 To 4
            ' This builds four unsent trips, TELIST1 to TELIST4, each with one car whose VIN is
            ' its TRANS_NO.
            UIProxy.ExeSql("INSERT INTO IFM_JOB_TRANS (TRANS_ID, TRANS_NO, TRANS_DATE, TRUCK_NO, DRIVER, GROUP_NAME, STATUS) SELECT SEQ_PKID.nextval, @p0, SYSDATE, @p1, @p2, @p3, '未发送' FROM dual", "TELIST" & i, Truck, Driver, Carrier)
            UIProxy.ExeSql("INSERT INTO IFM_PRE_LIST (CAR_ID, VIN, TRANS_ID) SELECT SEQ_PKID.nextval, TRANS_NO, TRANS_ID FROM IFM_JOB_TRANS WHERE TRANS_NO = @p0", "TELIST" & i)
        Next
        Using main = TestHost.NewMain()
            Dim uc As Control = TestHost.OpenMenu(main, "派车单台账")
            Click(uc, "btnRefresh")
            ' In descending order the list reads TELIST4, TELIST3, TELIST2, TELIST1.
            View(uc, "grdTrans").Columns("TRANS_NO").SortOrder = DevExpress.Data.ColumnSortOrder.Descending ' as two clicks on 派车单号
            ' The find filter keeps only the test trips in view.
            View(uc, "grdTrans").FindFilterText = "TELIST"
            Pick(uc, "grdTrans", "TRANS_NO", "TELIST3")
            Raise(Ctl(Of Control)(uc, "grdTrans"), "OnDoubleClick", EventArgs.Empty)
            ' Raise returned with the sheet still open, so the sheet is not modal and is found
            ' among the open forms.
            Dim f As frmTransEdit = Application.OpenForms.OfType(Of frmTransEdit)().Single(Function(x) x.Visible)
            ' 下一张 follows the list's order, so from TELIST3 in descending order it moves to
            ' TELIST2.
            Click(f, "btnNext") ' 下一张
            Assert.Equal("TELIST2", Ctl(Of BaseEdit)(f, "edtNo").Text)
            Click(f, "btnPre") ' 上一张
            ' Double-clicking the still-focused TELIST3 row brings the same open sheet back to
            ' TELIST3.
            Raise(Ctl(Of Control)(uc, "grdTrans"), "OnDoubleClick", EventArgs.Empty)
            Assert.Equal("TELIST3", Ctl(Of BaseEdit)(f, "edtNo").Text)
            ' The list is re-sorted while the sheet shows TELIST3; the deletion must still remove
            ' TELIST3, not the row now at its position.
            View(uc, "grdTrans").Columns("TRANS_NO").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending ' the list sorted again while the sheet is open
            TestHost.Answering(Sub(m) m.DialogResult = DialogResult.Yes, Sub() Click(f, "btnDel")) ' 删除派车单
            Click(uc, "CSaveButton1") ' the list's 保存
            Assert.Contains("已保存", TestHost.TakeAlerts())
            ' The sheet is disposed here because it was never closed through the UI.
            f.Dispose()
        End Using
        ' Only TELIST3, the sheet's trip, is gone.
        Assert.Equal({"TELIST1", "TELIST2", "TELIST4"}, TestHost.Db("SELECT TRANS_NO FROM IFM_JOB_TRANS WHERE TRANS_NO LIKE 'TELIST%' ORDER BY TRANS_NO").Select(Function(r) r(0).ToString()))
    End Sub
End Class
