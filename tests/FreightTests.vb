Imports System.Reflection
Imports TMS.GUI.LogixConnector
Imports Xunit

''' <summary>The Freight screens from the start's menu, BizHelper's guards through the screens that ask them, and the handlers joined in Freight.</summary>
Public Class FreightTests

    <Fact>
    Public Sub EveryFreightScreenOfTheMenuOpens()
        Assert.True(SignIn.Login("ADMIN"))
        ' A real `MainForm` is shown, so each screen opens in a tab page as it does from the menu.
        Using main As New QUANEREL.MainForm()
            main.Show()
            Dim failed As New List(Of String)
            ' Every menu row of `QUANEREL.Freight` is opened; failures are collected instead of
            ' stopping the loop, so one run reports every failing screen.
            For Each row As DataRow In UIProxy.GetDataSet("S_PRIVILEGE", " and DLL_NAME='QUANEREL.Freight'").Tables(0).Rows
                Try
                    ' A fresh `Ui` per screen ties errors and unexpected modal forms during
                    ' loading to that screen; `Done` throws inside the `Try`, so its failure is
                    ' collected too.
                    Using ui As New Ui
                        Dim page = main.OpenScreen(row)
                        Application.DoEvents()
                        ' The screen is expected as the page's first control, with the type name
                        ' given by the menu row's `CLASS_NAME`.
                        Assert.Equal(row("CLASS_NAME").ToString(), page.Controls(0).GetType().Name)
                        ui.Done()
                        ' Each page is removed and disposed before the next row, so tabs don't
                        ' pile up across the loop.
                        main.Pages.TabPages.Remove(page)
                        page.Dispose()
                    End Using
                Catch ex As Exception
                    failed.Add(row("CLASS_NAME").ToString() & ": " & ex.ToString())
                End Try
            Next
            Assert.True(failed.Count = 0, String.Join(vbLf, failed))
        End Using
    End Sub
    ''' <summary>订单导入-短驳's 删除行 asks BizHelper.canDeleteCar: a car on a trip or settled stays, a free one goes.</summary>
    <Fact>
    Public Sub ShortHaulCarsOnATripOrSettledAreNotDeleted()
        Assert.True(SignIn.Login("ADMIN"))
        Dim preId = UIProxy.GetPKID(), free = UIProxy.GetPKID(), settled = UIProxy.GetPKID(), onTrip = UIProxy.GetPKID()
        ' One batch by the signed-in user holds three cars: a free one, one with an `AP_ID`
        ' (settled) and one with a `TRANS_ID` (on a trip).
        UIProxy.ExeSql("INSERT INTO IFM_PRE_HEAD2 (PRE_ID, TEMP_ID, CREATE_BY, CREATE_DATE) VALUES (" & preId & ", 0, '" & TMS.Model.UserInfo.userName & "', SYSDATE)")
        UIProxy.ExeSql("INSERT INTO ACC_SHORT_ORDER (CAR_ID, PRE_ID, VIN) VALUES (" & free & ", " & preId & ", 'LSHF" & free & "')")
        UIProxy.ExeSql("INSERT INTO ACC_SHORT_ORDER (CAR_ID, PRE_ID, VIN, AP_ID) VALUES (" & settled & ", " & preId & ", 'LSHS" & settled & "', 1)")
        UIProxy.ExeSql("INSERT INTO ACC_SHORT_ORDER (CAR_ID, PRE_ID, VIN, TRANS_ID) VALUES (" & onTrip & ", " & preId & ", 'LSHT" & onTrip & "', 1)")
        Try
            Using main As New QUANEREL.MainForm()
                main.Show()
                Dim uc = main.OpenScreen(Ui.MenuRow("ucPreOrder2")).Controls(0)
                Application.DoEvents()
                Dim head = Ui.View(uc, "grdHead")
                ' Focusing the batch row makes `grdList` list its cars.
                head.FocusedRowHandle = Enumerable.Range(0, head.RowCount).First(Function(i) head.GetDataRow(i)("PRE_ID").ToString() = preId)
                Dim cars = Ui.View(uc, "grdList")
                For Each carId In {settled, onTrip, free}
                    Using ui As New Ui
                        cars.ClearSelection()
                        ' The selection is cleared before each car is selected, so `btnDelRow`
                        ' acts on that one car only.
                        cars.SelectRow(Enumerable.Range(0, cars.RowCount).First(Function(i) cars.GetDataRow(i)("CAR_ID").ToString() = carId))
                        Ui.Click(uc, "btnDelRow")
                        ui.Done()
                        ' Each car expects its own last message: the free one `已删除1行`, the settled
                        ' one its VIN with `已结算`, the one on a trip its VIN with `已派车`.
                        ' `LastOrDefault` gives `Nothing` when no message came, which fails the
                        ' check.
                        Assert.Equal(If(carId = free, "已删除1行", If(carId = settled, "车架号[LSHS" & settled & "]已结算，不能删除", "车架号[LSHT" & onTrip & "]已派车，不能删除")), ui.Messages.LastOrDefault())
                    End Using
                Next
                ' Afterwards the grid holds just the two refused cars; the VINs are sorted so grid
                ' order doesn't matter.
                Assert.Equal({"LSHS" & settled, "LSHT" & onTrip}, Enumerable.Range(0, cars.RowCount).Select(Function(i) cars.GetDataRow(i)("VIN").ToString()).OrderBy(Function(v) v))
            End Using
        Finally
            UIProxy.ExeSql("DELETE FROM ACC_SHORT_ORDER WHERE PRE_ID=" & preId)
            UIProxy.ExeSql("DELETE FROM IFM_PRE_HEAD2 WHERE PRE_ID=" & preId)
        End Try
    End Sub

    ''' <summary>散车订单管理 loads (LoadData) the signed-in user's loose cars by state into 散车 and the full loads into 整板.</summary>
    <Fact>
    Public Sub OrderScreenLoadsLooseCarsByStateAndFullLoads()
        Assert.True(SignIn.Login("ADMIN"))
        Dim open = UIProxy.GetPKID(), done = UIProxy.GetPKID(), full = UIProxy.GetPKID()
        ' Three cars by the signed-in user: an open loose car (`B_SAN` 1, `FJZT` empty), a loose
        ' car in state `完结`, and a full-load car (`B_SAN` 0).
        Dim cols = "INSERT INTO IFM_PRE_LIST (CAR_ID, VIN, B_SAN, FJZT, CUSTOMER, CREATE_BY, CREATE_DATE) VALUES ("
        UIProxy.ExeSql(cols & open & ", 'LOSO" & open & "', 1, NULL, '散客', '" & TMS.Model.UserInfo.userName & "', SYSDATE)")
        UIProxy.ExeSql(cols & done & ", 'LOSD" & done & "', 1, '完结', '散客', '" & TMS.Model.UserInfo.userName & "', SYSDATE)")
        UIProxy.ExeSql(cols & full & ", 'LOSF" & full & "', 0, NULL, '整板客', '" & TMS.Model.UserInfo.userName & "', SYSDATE)")
        Try
            Using main As New QUANEREL.MainForm(), ui As New Ui
                main.Show()
                Dim uc = main.OpenScreen(Ui.MenuRow("ucOrderSan")).Controls(0)
                Application.DoEvents()
                ' `listed` reads the `grdList` inside a tab page's first child and keeps only VINs
                ' starting with `LOS`, so other rows in `IFM_PRE_LIST` don't affect the checks.
                Dim listed = Function(tab As String)
                                 Dim v = Ui.View(Ui.Ctl(uc, tab).Controls(0), "grdList")
                                 Return Enumerable.Range(0, v.RowCount).Select(Function(i) v.GetDataRow(i)("VIN").ToString()).Where(Function(x) x.StartsWith("LOS")).ToArray()
                             End Function
                ' With no filter, the first tab is expected to list only the open loose car, not
                ' the finished one.
                Assert.Equal({"LOSO" & open}, listed("XtraTabPage1"))
                Dim heads = Ui.View(Ui.Ctl(uc, "XtraTabPage2").Controls(0), "grdHead")
                ' The full-load tab lists cars per head row; focusing the `整板客` head lists its one
                ' car.
                heads.FocusedRowHandle = Enumerable.Range(0, heads.RowCount).First(Function(i) heads.GetDataRow(i)("CUSTOMER").ToString() = "整板客")
                Assert.Equal({"LOSF" & full}, listed("XtraTabPage2"))
                ' Setting the state filter to `完结` and searching swaps the first tab to the
                ' finished car alone.
                DirectCast(Ui.Ctl(uc, "edtFJZT"), DevExpress.XtraEditors.BaseEdit).EditValue = "完结"
                Ui.Click(uc, "CSearchButton1")
                Assert.Equal({"LOSD" & done}, listed("XtraTabPage1"))
                ui.Done()
            End Using
        Finally
            UIProxy.ExeSql("DELETE FROM IFM_PRE_LIST WHERE CAR_ID IN (" & open & ", " & done & ", " & full & ")")
        End Try
    End Sub
    ''' <summary>单证回收's 修改商品车信息 (frmCarEdit) saves the car and records the edit in HIS_EDIT_CAR, listed by 修改记录.</summary>
    <Fact>
    Public Sub EditingACarIsSavedAndListedInTheEditRecord()
        Assert.True(SignIn.Login("ADMIN"))
        Dim carId = UIProxy.GetPKID()
        ' The brand `BRHIS` plus the ID is unique, so searching by it finds only this car; the
        ' model starts as `旧车型`.
        UIProxy.ExeSql("INSERT INTO IFM_PRE_LIST (CAR_ID, VIN, BRAND, CAR_MODEL) VALUES (" & carId & ", 'LHIS" & carId & "', 'BRHIS" & carId & "', '旧车型')")
        Try
            Using main As New QUANEREL.MainForm()
                main.Show()
                Dim uc = main.OpenScreen(Ui.MenuRow("ucCarManager")).Controls(0)
                Application.DoEvents()
                ' The brand filter is found as the child of `FlowLayoutPanel1` holding a `Label`
                ' with text `品牌`; its `edtValue` takes the brand.
                Dim brand = Ui.Ctl(uc, "FlowLayoutPanel1").Controls.Cast(Of Control)().First(Function(c) c.Controls.OfType(Of Label)().Any(Function(l) l.Text = "品牌"))
                Ui.Ctl(brand, "edtValue").Text = "BRHIS" & carId
                Ui.Click(uc, "btnRefresh")
                ' The unique brand leaves one car, so row 0 is the car to edit.
                Ui.View(uc, "grdTrans").FocusedRowHandle = 0
                Dim listed As DataTable = Nothing
                Using ui As New Ui
                    ' The steps are listed in the order the menu items open their forms:
                    ' `MenuItem1` opens `frmCarEdit`, `MenuItem2` opens `frmEditCarHis`.
                    ui.On("frmCarEdit", Sub(f)
                                            DirectCast(Ui.Ctl(f, "CTextEdit2"), DevExpress.XtraEditors.BaseEdit).EditValue = "新车型"
                                            Ui.Click(f, "CSaveButton1")
                                        End Sub)
                    ui.On("frmEditCarHis", Sub(f)
                                               ' The history grid's data is kept for checks after
                                               ' the `Using` block; the form is closed so
                                               ' `ClickItem` returns.
                                               listed = DirectCast(DirectCast(Ui.Ctl(f, "grdHis"), DevExpress.XtraGrid.GridControl).DataSource, DataTable)
                                               f.Close()
                                           End Sub)
                    Ui.ClickItem(uc, "MenuItem1")
                    Ui.ClickItem(uc, "MenuItem2")
                    ui.Done()
                    Assert.Equal("修改成功", ui.Messages.Last())
                End Using
                Assert.Equal("新车型", UIProxy.GetSingleValBySQL("SELECT CAR_MODEL FROM IFM_PRE_LIST WHERE CAR_ID=" & carId))
                Dim his = listed.Select("CAR_ID=" & carId).Single()
                Assert.Equal("LHIS" & carId, his("VIN"))
                Assert.Equal(TMS.Model.UserInfo.userName, his("EDIT_BY"))
                ' The record names the column and its old and new value, joined by `：` and `→`.
                Assert.Equal("CAR_MODEL：旧车型→新车型", his("EDIT_CONTENT"))
            End Using
        Finally
            UIProxy.ExeSql("DELETE FROM HIS_EDIT_CAR WHERE CAR_ID=" & carId)
            UIProxy.ExeSql("DELETE FROM IFM_PRE_LIST WHERE CAR_ID=" & carId)
        End Try
    End Sub

End Class

''' <summary>Drives the forms as a user: answers the modal forms the code opens (by type name, in order) on a timer inside their
''' loops; a modal form nobody expects, an error toast or an exception on the UI thread fails the test at Done.</summary>
Friend NotInheritable Class Ui
    Implements IDisposable
    ''' <summary>
    ''' Each step pairs a form's type name with the action that answers it; a step is removed once
    ''' used, so it answers one form only.
    ''' </summary>
    Private ReadOnly steps As New List(Of KeyValuePair(Of String, Action(Of Form)))
    Private ReadOnly errors As New List(Of String)
    ''' <summary>
    ''' The forms open at construction are taken as already seen, and each toast is added on first
    ''' sight, so a toast is recorded once.
    ''' </summary>
    Private ReadOnly before As List(Of Form) = Application.OpenForms.Cast(Of Form)().ToList()
    ''' <summary>
    ''' A Windows Forms `Timer` ticks on the UI thread, also inside a `ShowDialog` loop, so it can
    ''' answer a modal form while the code that opened it waits; it ticks every 50 ms.
    ''' </summary>
    Private WithEvents timer As New Timer With {.Interval = 50}
    ''' <summary>The messages of the message boxes and toasts seen, in order.</summary>
    Public ReadOnly Messages As New List(Of String)

    Public Sub New()
        ' Exceptions raised through `Application.ThreadException` are recorded and reported by
        ' `Done`, instead of stopping the modal loop the test runs in.
        AddHandler Application.ThreadException, AddressOf OnThreadException
        timer.Start()
    End Sub

    ''' <summary>
    ''' Steps are matched by the first registered one with the type's name, so two steps for the
    ''' same form type are used in the order they were added.
    ''' </summary>
    Public Sub [On](ByVal formType As String, ByVal act As Action(Of Form))
        steps.Add(New KeyValuePair(Of String, Action(Of Form))(formType, act))
    End Sub

    Private Sub OnThreadException(ByVal sender As Object, ByVal e As Threading.ThreadExceptionEventArgs)
        errors.Add(e.Exception.ToString())
    End Sub

    Private Sub timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer.Tick
        ' A toast is a new form named `AlertToast`; its `lblMsg` text goes to `Messages`, and a
        ' toast titled `错误` is also recorded as an error.
        For Each toast In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Name = "AlertToast" AndAlso Not before.Contains(f)).ToList()
            before.Add(toast)
            Messages.Add(toast.Controls("lblMsg").Text)
            If toast.Text = "错误" Then errors.Add("error toast: " & toast.Controls("lblMsg").Text)
        Next
        ' The last visible modal form in `OpenForms` is taken as the innermost dialog, the one
        ' whose loop is now running.
        Dim top As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso f.Modal)
        If top Is Nothing Then Return
        Dim msg = MessageText(top)
        Dim i As Integer = steps.FindIndex(Function(s) s.Key = top.GetType().Name)
        ' A message box's text is recorded whether or not a step expected it.
        If msg IsNot Nothing Then Messages.Add(msg)
        ' With no step for the form, a message box is closed silently and any other form is
        ' recorded as unexpected; either way `DialogResult` OK and `Hide` end its dialog loop.
        If i < 0 Then
            If msg Is Nothing Then errors.Add("unexpected " & top.GetType().Name & " " & top.Text)
            top.DialogResult = DialogResult.OK
            top.Hide()
            Return
        End If
        Dim st = steps(i)
        ' The step is removed before it runs, so a tick from a nested modal loop inside the action
        ' can't run it a second time.
        steps.RemoveAt(i)
        Try
            st.Value.Invoke(top)
        Catch ex As Exception
            ' The inner exception is kept when there is one; the form is hidden so its dialog loop
            ' ends and the test reaches `Done`.
            errors.Add(top.GetType().Name & ": " & If(ex.InnerException, ex).ToString())
            top.Hide()
        End Try
    End Sub

    ''' <summary>Fails on any error, or on a step no form asked for.</summary>
    Public Sub Done(Optional ByVal what As String = "")
        ' `Done` pumps messages and ticks once more by hand, catching a form or toast shown after
        ' the last timer tick, before stopping the timer.
        Application.DoEvents()
        timer_Tick(Nothing, EventArgs.Empty)
        timer.Stop()
        Assert.True(errors.Count = 0, what & " " & String.Join(vbLf, errors))
        ' A step left over means its form never opened.
        Assert.True(steps.Count = 0, what & " not opened: " & String.Join(", ", steps.Select(Function(s) s.Key)))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
        ' The handler is removed because `Application.ThreadException` is shared: left attached,
        ' it would keep this instance and record errors into a finished test.
        RemoveHandler Application.ThreadException, AddressOf OnThreadException
    End Sub

    ''' <summary>Answers an open or save file dialog (Mono's DialogForm) with a path. A message box the dialog opens on the
    ''' click (a folder that is gone, a file to overwrite) is closed as TestHost.Answering hands it on, since the Ui timer waits
    ''' for this step, and fails the step with its text.</summary>
    Public Shared Sub PickFile(ByVal dialogForm As Form, ByVal path As String)
        ' The dialog form's private field `owner` holds the `FileDialog`; its private fields
        ' `fileNameComboBox` and `openSaveButton` are the path box and the Open/Save button.
        Dim dlg = dialogForm.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialogForm)
        Dim field = Function(name As String) DirectCast(GetType(FileDialog).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dlg), Control)
        Dim boxes As New List(Of String)
        field("fileNameComboBox").Text = path
        ' Each message box the click raises is recorded and cancelled; they are thrown together
        ' afterwards, so a `Ui` step calling this fails with the dialog's text.
        TestHost.Answering(Sub(box)
                               boxes.Add(If(MessageText(box), box.Text))
                               box.DialogResult = DialogResult.Cancel
                               box.Hide()
                           End Sub, Sub() DirectCast(field("openSaveButton"), Button).PerformClick())
        If boxes.Count > 0 Then Throw New InvalidOperationException("the file dialog said: " & String.Join(" / ", boxes))
    End Sub

    ''' <summary>A message box's text (Mono's MessageBoxForm), or Nothing for any other form.</summary>
    Public Shared Function MessageText(ByVal f As Form) As String
        Dim field = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        ' Only a message box has the field `msgbox_text`, so `Nothing` means another form; an
        ' empty text there becomes "" so it still counts as a message box.
        Return If(field Is Nothing, Nothing, If(CStr(field.GetValue(f)), ""))
    End Function

    Public Shared Function MenuRow(ByVal className As String) As DataRow
        ' The first menu row with the class name is used; `Rows(0)` throws when the class has no
        ' menu row.
        Return UIProxy.GetDataSetBySql("SELECT * FROM S_PRIVILEGE WHERE CLASS_NAME=@p0", className).Tables(0).Rows(0)
    End Function

    Public Shared Function Ctl(ByVal f As Control, ByVal name As String) As Control
        ' The search covers nested controls, and `Single` fails when the name is missing or used
        ' by more than one control.
        Return f.Controls.Find(name, True).Single()
    End Function

    Public Shared Function View(ByVal f As Control, ByVal grid As String) As DevExpress.XtraGrid.Views.Grid.GridView
        Return DirectCast(DirectCast(Ctl(f, grid), DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView)
    End Function

    ''' <summary>Calls a control's protected On… event raiser, as a user's click or double-click does.</summary>
    Public Shared Sub Raise(ByVal c As Control, ByVal method As String)
        ' The protected raiser runs the control's handlers with `EventArgs.Empty`; `DoEvents` then
        ' handles what they posted.
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks a button as the user does, on whatever tab it is.</summary>
    Public Shared Sub Click(ByVal f As Control, ByVal name As String)
        Dim b = Ctl(f, name)
        ' Only `Enabled` is checked, so a button on a hidden tab can still be clicked.
        Assert.True(b.Enabled, name & " is disabled")
        Raise(b, "OnClick")
    End Sub

    ''' <summary>Clicks a bar or menu item (a field of the screen) as the user does.</summary>
    Public Shared Sub ClickItem(ByVal screen As Control, ByVal field As String)
        ' The item is read from the private field named with a leading underscore, where a Visual
        ' Basic `WithEvents` field keeps its value.
        Dim item = screen.GetType().GetField("_" & field, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(screen)
        ' An item that is neither a `MenuItem` nor a `BarItem` makes the cast throw.
        If TypeOf item Is MenuItem Then DirectCast(item, MenuItem).PerformClick() Else DirectCast(item, DevExpress.XtraBars.BarItem).PerformClick()
        Application.DoEvents()
    End Sub
End Class
