Imports System.Reflection
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports Newtonsoft.Json.Linq
Imports QUANEREL.Common
Imports QUANEREL.Freight
Imports TMS.GUI.LogixConnector
Imports Xunit

''' <summary>
''' The jobs that rest on the vendor's web API, against its replacement (stubs/VendorApi, which ./run.sh test starts with
''' --test), through the screens' own code. Each test is a company of its own on the server (GM_CONFIG CREATE_GROUP_ID).
''' </summary>
Public Class VendorApiTests
    Implements IDisposable
    ''' <summary>
    ''' The group is "T" followed by the current tick count, so each test instance (xUnit builds one
    ''' per test) gets a fresh company. oldGroup holds the server's previous CREATE_GROUP_ID for
    ''' Dispose.
    ''' </summary>
    Private ReadOnly group As String = "T" & Date.Now.Ticks, oldGroup As String

    Public Sub New()
        ' The login is asserted before anything else; the current CREATE_GROUP_ID is then read and
        ' kept so that it can be restored, and only after that is it replaced with this test's
        ' group.
        Assert.True(SignIn.Login("ADMIN"))
        oldGroup = UIProxy.GetSingleValBySQL("SELECT CONFIG_VALUE FROM GM_CONFIG WHERE CONFIG_TYPE='CREATE_GROUP_ID'")
        UIProxy.ExeSql("UPDATE GM_CONFIG SET CONFIG_VALUE='" & group & "' WHERE CONFIG_TYPE='CREATE_GROUP_ID'")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' A Nothing string also compares equal to "" in VB, so a missing old value is written back
        ' as SQL NULL and Replace is never reached on Nothing. Otherwise single quotes are doubled
        ' so the old text survives inside the literal.
        UIProxy.ExeSql("UPDATE GM_CONFIG SET CONFIG_VALUE=" & If(oldGroup = "", "NULL", "'" & oldGroup.Replace("'", "''") & "'") & " WHERE CONFIG_TYPE='CREATE_GROUP_ID'")
    End Sub

    <Fact>
    Public Sub AGridPlanUploadedIsListedAndDownloadedAgain()
        Using host = Open(New ucGridSetting)
            Dim uc = DirectCast(host.Controls(0), ucGridSetting)
            ' The setting of this type is searched first and its columns are recorded. Next it is
            ' saved as a plan named "plan" plus the group, and that same plan is imported again.
            ' The columns must then come out unchanged.
            Edit(uc, "edtType").EditValue = "单证回收"
            Click(uc, "CSearchButton1")
            Dim cols = Fields(uc.ds)
            Assert.NotEmpty(cols)
            Answer("frmValue", Sub(f)
                                   Edit(f, "edtValue").EditValue = "plan" & group
                                   f.DialogResult = DialogResult.OK
                               End Sub, Sub() Click(uc, "btnExp"))
            Answer("frmPlan", Sub(f)
                                  Dim grid = DirectCast(Ctl(f, "grdData"), GridControl)
                                  Dim plans = DirectCast(grid.DataSource, JArray).ToList()
                                  ' Focuses the row at the list index of this run's plan before
                                  ' confirming with OK.
                                  DirectCast(grid.MainView, GridView).FocusedRowHandle = plans.FindIndex(Function(p) p("MY_NAME").ToString = "plan" & group)
                                  f.DialogResult = DialogResult.OK
                              End Sub, Sub() Click(uc, "btnImport"))
            Assert.Equal(cols, Fields(uc.ds))
            ' After the import every GRID_CAR row must be either Added or Deleted, with none
            ' Unchanged or Modified: the plan's rows replace the old ones rather than editing them
            ' in place.
            Assert.True(uc.ds.Tables("GRID_CAR").Rows.Cast(Of DataRow).All(Function(r) r.RowState = DataRowState.Added OrElse r.RowState = DataRowState.Deleted))
        End Using
    End Sub

    <Fact>
    Public Sub AnInspectionItemIsSavedAndDeletedBehindItsSwitch()
        Using host = Open(New ucCheckCarSet)
            ' Without the switch for this fresh group, the screen shows lblNotice.
            Assert.True(Ctl(host, "lblNotice").Visible)
        End Using
        ' Turns the inspection switch on for this group through the stub's setPrivilege call,
        ' which must answer "ok".
        Assert.Equal("ok", New Net.WebClient().DownloadString(CommonHelper.VendorUrl("https://tms.example/tms/server/client/checkcar.php?fun=setPrivilege&groupId=" & group & "&value=1")))
        ' A new screen is opened so that it reads the switch again; this time Panel1 is shown.
        Using host = Open(New ucCheckCarSet)
            Dim uc = DirectCast(host.Controls(0), ucCheckCarSet)
            Assert.True(Ctl(uc, "Panel1").Visible)
            Answer("frmCheckCarSet", Sub(f)
                                         Edit(f, "edtCheckItem").EditValue = "外观"
                                         Edit(f, "edtBCarTruck").EditValue = "商品车"
                                         Edit(f, "edtSeqNo").EditValue = "1"
                                         Click(f, "btnAdd")
                                         ' btnAdd adds a subitem row, which is filled in directly
                                         ' in the grid's DataTable before saving.
                                         Dim sb = DirectCast(DirectCast(Ctl(f, "grdList"), GridControl).DataSource, DataTable).Rows(0)
                                         sb("SEQ_NO") = "1" : sb("CHECK_SUBITEM") = "前保险杠" : sb("CHECK_TYPE") = "仅图片"
                                         Click(f, "CSaveButton1")
                                     End Sub, Sub() Click(uc, "CAddButton1"))
            ' Single() also asserts that exactly one item is listed.
            Assert.Equal("外观", uc.dt.Rows.Cast(Of DataRow).Single()("CHECK_ITEM"))
            Answer("frmCheckCarSet", Sub(f)
                                         Assert.Equal("前保险杠", DirectCast(DirectCast(Ctl(f, "grdList"), GridControl).DataSource, DataTable).Rows(0)("CHECK_SUBITEM"))
                                         f.DialogResult = DialogResult.Cancel
                                     End Sub, Sub() Raise(Ctl(uc, "grdList"), "OnDoubleClick"))
            ' Deleting asks for confirmation through MessageBoxForm, answered with OK.
            Answer("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.OK, Sub() Click(uc, "CDeleteButton1"))
            Assert.Empty(uc.dt.Rows)
        End Using
    End Sub

    ''' <summary>A trip's inspection (frmCheckCar, ucCheckCar's double-click): each car's photos sit clear of the next
    ''' car's heading; a photo that cannot be fetched is reported.</summary>
    <Fact>
    Public Sub ATripsInspectionShowsEachCarsPhotosAndReportsAMissingOne()
        ' The trip id is "99" plus the group. store is the stub's data folder, var/vendorapi,
        ' three levels above the test output directory.
        Dim trans = "99" & group, store = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "var", "vendorapi")
        ' Posts body to a checkcar.php function. q is appended as it stands, so callers add extra
        ' parameters after "&".
        Dim api = Function(q As String, body As String) New Net.WebClient().UploadString(CommonHelper.VendorUrl("https://tms.example/tms/server/client/checkcar.php?fun=" & q), body)
        Assert.Equal("ok", api("saveItem&type=new", "{""ITEM"":[{""GROUP_ID"":""" & group & """,""CHECK_ITEM"":""外观"",""SEQ_NO"":""1""}],""SUBITEM"":[{""CHECK_SUBITEM"":""前保险杠"",""SEQ_NO"":""1""}]}"))
        ' Creates one item with one subitem under the group, then reads their IDs back from the
        ' first entries of getItem and getItemDetail.
        Dim itemId = JObject.Parse(api("getItem&groupId=" & group, ""))("list")(0)("ID").ToString
        Dim subId = JObject.Parse(api("getItemDetail&itemId=" & itemId, ""))("subitem")(0)("ID").ToString
        Dim photo = IO.Path.Combine(store, "files", trans & ".png")
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(photo))
        ' A 4x4 PNG is written under the stub's files folder, named by the trip id, matching the
        ' FILE_URL file name below.
        Using b As New Bitmap(4, 4) : b.Save(photo, Drawing.Imaging.ImageFormat.Png) : End Using
        Try
            Trip(store, "checkcar_car", trans, {"沪A1", "沪B2"}.Select(Function(c) New JObject From {{"GROUP_ID", group}, {"TRANS_ID", trans}, {"CAR_NO", c}, {"B_CAR_TRUCK", "商品车"}, {"CHECK_CAR_STATUS", "0"}}))
            ' Two cars each get one image result for the subitem, so two photos are expected.
            Trip(store, "checkcar_result", trans, {"沪A1", "沪B2"}.Select(Function(c) New JObject From {{"TRANS_ID", trans}, {"CAR_NO", c}, {"CHECK_SUBITEM_ID", subId}, {"B_TYPE", "image"}, {"FILE_URL", "https://cdn.example/files/" & trans & ".png"}}))
            Using f As New frmCheckCar With {.groupId = group, .transId = trans}
                f.Show()
                Dim shown = Ctl(f, "Panel1").Controls.Cast(Of Control)()
                Assert.Equal(2, shown.OfType(Of PictureEdit).Count)
                ' No label's bounds may overlap any photo's bounds.
                Assert.DoesNotContain(shown.OfType(Of Label), Function(l) shown.OfType(Of PictureEdit).Any(Function(p) p.Bounds.IntersectsWith(l.Bounds)))
            End Using
            IO.File.Delete(photo)
            Using f As New frmCheckCar With {.groupId = group, .transId = trans}
                ' With the photo gone, showing the form must raise a message box; Answer fails the
                ' test if none opens.
                Answer("MessageBoxForm", Sub(m) m.DialogResult = DialogResult.OK, Sub() f.Show())
            End Using
        Finally
            ' Empty row sets remove this trip's rows from both collections. File.Delete does not
            ' throw on a missing file, so cleanup also works after the earlier delete.
            Trip(store, "checkcar_car", trans, New JObject() {}) : Trip(store, "checkcar_result", trans, New JObject() {})
            IO.File.Delete(photo)
            api("delItem&itemId=" & itemId, "")
        End Try
    End Sub

    <Fact>
    Public Sub AnOutsourcedFleetIsAddedEditedAndDeleted()
        Using host = Open(New ucWaixie)
            Dim uc = DirectCast(host.Controls(0), ucWaixie)
            Answer("frmWaixie", Sub(f)
                                    Edit(f, "edtWaixieName").EditValue = "外协甲" : Edit(f, "edtMan").EditValue = "张三"
                                    Edit(f, "edtMobile").EditValue = "13800000000" : Edit(f, "edtPwd").EditValue = "1234"
                                    Click(f, "CSaveButton1")
                                    ' Saving must fill edtID.
                                    Assert.NotEqual("", Edit(f, "edtID").Text)
                                    Click(f, "CCloseButton1")
                                End Sub, Sub() Click(uc, "CAddButton1"))
            Assert.Equal("13800000000", uc.dt.Rows.Cast(Of DataRow).Single()("WAIXIE_MOBILE"))
            Answer("frmWaixie", Sub(f)
                                    Assert.Equal("外协甲", Edit(f, "edtWaixieName").Text)
                                    Edit(f, "edtMobile").EditValue = "13900000000"
                                    Click(f, "CSaveButton1")
                                    f.Close()
                                End Sub, Sub() uc.EditRow())
            Assert.Equal("13900000000", uc.dt.Rows.Cast(Of DataRow).Single()("WAIXIE_MOBILE"))
            ' This screen's delete confirmation is answered with Yes.
            Answer("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes, Sub() Click(uc, "CDeleteButton1"))
            Assert.Empty(uc.dt.Rows)
        End Using
    End Sub

    <Fact>
    Public Sub ATripIsPushedToTheAppAndWithdrawn()
        Dim transId = UIProxy.GetPKID(), cars = {UIProxy.GetPKID(), UIProxy.GetPKID()}
        Assert.True(UIProxy.ExeSql("INSERT INTO IFM_JOB_TRANS (TRANS_ID, TRANS_NO, STATUS) VALUES (" & transId & ", 'VA" & transId & "', '未发送')"))
        For i = 0 To 1
            ' Two cars are added to the trip with SEQ_NO 0 and 1, in the same order as cars.
            Assert.True(UIProxy.ExeSql("INSERT INTO IFM_PRE_LIST (CAR_ID, VIN, TRANS_ID, SEQ_NO) VALUES (" & cars(i) & ", 'LVA" & cars(i) & "', " & transId & ", " & i & ")"))
        Next
        ' Reads the car list the app holds for the trip under this group.
        Dim appVins = Function() New frmPayOil().GetAppVin(transId, group)
        Assert.Equal(transId, BizHelper.SendWeiXinOne(transId))
        Assert.Equal("未接单", BizHelper.GetWaixieTransStatus(transId))
        ' Sending returns the trip id, marks it 未接单 and gives the app both car ids in order.
        Assert.Equal(cars, appVins().Select(Function(v) v("TMS_CAR_ID").ToString))
        UIProxy.ExeSql("UPDATE IFM_PRE_LIST SET TRANS_ID = NULL WHERE CAR_ID = " & cars(1))
        Assert.Equal(transId, BizHelper.SendWeiXinOne(transId))
        ' After the second car is detached from the trip, a resend leaves the app with only the
        ' first car.
        Assert.Equal({cars(0)}, appVins().Select(Function(v) v("TMS_CAR_ID").ToString))
        BizHelper.DeleteWeixinJson(transId)
        Assert.Null(appVins())
        ' Withdrawing the trip leaves GetAppVin returning Nothing and the status empty.
        Assert.Equal("", BizHelper.GetWaixieTransStatus(transId))
    End Sub

#Region "driving the screens"
    ''' <summary>The columns of a grid setting, in order.</summary>
    Private Shared Function Fields(ds As DataSet) As List(Of String)
        ' Select("", "COL_SEQ") sorts all rows by COL_SEQ. Each field is joined to its caption
        ' with "|", so a changed caption also fails the comparison.
        Return ds.Tables("GRID_CAR").Select("", "COL_SEQ").Select(Function(r) r("COL_FIELD").ToString & "|" & r("COL_CAPTION").ToString).ToList()
    End Function

    ''' <summary>A screen on a shown form, as the main window hosts it.</summary>
    Private Shared Function Open(uc As Control) As Form
        Dim f As New Form
        uc.Dock = DockStyle.Fill
        f.Controls.Add(uc)
        f.Show()
        ' DoEvents lets the screen's load and paint handlers run before the test touches it.
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Puts rows as the app's trip of that id in a collection of the vendor's store, in place of the trip's rows there.</summary>
    Private Shared Sub Trip(store As String, name As String, trans As String, rows As IEnumerable(Of JObject))
        Dim file = IO.Path.Combine(store, name & ".json")
        ' A missing file counts as an empty array. Rows of other trips are kept, this trip's rows
        ' are dropped and the new rows are appended, so an empty set simply removes the trip.
        Dim all = If(IO.File.Exists(file), JArray.Parse(IO.File.ReadAllText(file)), New JArray).Where(Function(r) r("TRANS_ID").ToString <> trans).Concat(rows)
        IO.File.WriteAllText(file, New JArray(all).ToString())
    End Sub

    Private Shared Function Ctl(f As Control, name As String) As Control
        ' Find searches all descendants, and Single throws on zero or several matches, so names
        ' must be unique within the form.
        Return f.Controls.Find(name, True).Single()
    End Function

    Private Shared Function Edit(f As Control, name As String) As BaseEdit
        Return DirectCast(Ctl(f, name), BaseEdit)
    End Function

    Private Shared Sub Raise(c As Control, handler As String)
        ' Invokes the protected On* method of Control by reflection, passing EventArgs.Empty, as
        ' if the event had happened; DoEvents then lets queued work run.
        GetType(Control).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    Private Shared Sub Click(f As Control, name As String)
        ' Checks Enabled first, since a real click on a disabled control would do nothing.
        Assert.True(Ctl(f, name).Enabled, name & " is disabled")
        Raise(Ctl(f, name), "OnClick")
    End Sub

    ''' <summary>Runs act; the modal form of the given type it opens is handed to answer (on a timer inside its loop);
    ''' what answer throws fails the test, as does a form that never came.</summary>
    Private Shared Sub Answer(typeName As String, answer As Action(Of Form), act As Action)
        Dim failed As Exception = Nothing, seen As Boolean
        ' The timer's Tick runs on the UI thread, including inside the modal loop that act starts,
        ' and it polls every 100 ms.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               ' The first visible open form whose type name matches stops the
                               ' polling and is answered once.
                               Dim f = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.GetType().Name = typeName AndAlso x.Visible)
                               If f Is Nothing Then Return
                               t.Stop() : seen = True
                               Try
                                   answer(f)
                               Catch ex As Exception
                                   ' On an exception the form is closed so that act's modal call
                                   ' returns; the error is rethrown after act with the type name
                                   ' prefixed.
                                   failed = ex : f.Close()
                               End Try
                           End Sub
        t.Start()
        act()
        t.Stop()
        If failed IsNot Nothing Then Throw New Exception(typeName & ": " & failed.Message, failed)
        ' If act returned and no matching form ever appeared, the test fails.
        Assert.True(seen, typeName & " did not open")
    End Sub
#End Region
End Class
