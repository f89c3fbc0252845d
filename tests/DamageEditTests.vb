Imports System.Reflection
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports TMS.GUI.LogixConnector
Imports TMS.Model
Imports Xunit

''' <summary>The damage claim (frmDamageEdit), opened the way 单证回收's 查看质损 (ucCarManager) opens it.</summary>
Public Class DamageEditTests

    <Fact>
    Public Sub SavingAClaimStoresItsFieldsTotalsAndProgress()
        ' NewClaim signs in as ADMIN and saves a new car with its own claim in state 接到报案, so no
        ' two tests share a claim.
        Dim id = NewClaim()
        Using f = Open(id)
            ' The remark goes in through the editor and not through the DataRow, so only the
            ' form's binding can carry it into ds before the save.
            Edit(f, "edtRemark").EditValue = "前保险杠划伤"
            ' Row 0 exists only because this click added a remittance row; Rows skips deleted
            ' rows, so index 0 is the first live one.
            Click(f, "CButton1")
            Rows(f, "IFM_DAMAGE_PAY")(0)("AMOUNT") = 120
            Click(f, "CButton8")
            Rows(f, "IFM_DAMAGE_PAY2")(0)("AMOUNT") = 30
            ' CLJD is written straight into the claim row; after the save the car's IFM_PRE_LIST
            ' row is expected to carry it as DMG_DO.
            f.ds.Tables("IFM_DAMAGE").Rows(0)("CLJD") = "上报保险"
            Click(f, "btnSave")
            ' No pending changes after btnSave means every table in ds was written and its changes
            ' accepted.
            Assert.False(f.ds.HasChanges)
        End Using
        ' AMOUNT 120 and ZA_ALL 30 equal the one row each of IFM_DAMAGE_PAY and IFM_DAMAGE_PAY2,
        ' so the save must total each child table into the claim row.
        Dim dmg = Db("SELECT REMARK, AMOUNT, ZA_ALL FROM IFM_DAMAGE WHERE DAMAGE_ID=@p0", id)(0)
        Assert.Equal("前保险杠划伤", dmg("REMARK").ToString)
        Assert.Equal(120.0, CDbl(dmg("AMOUNT")))
        Assert.Equal(30.0, CDbl(dmg("ZA_ALL")))
        Assert.Equal("上报保险", Db("SELECT DMG_DO FROM IFM_PRE_LIST WHERE CAR_ID=(SELECT CAR_ID FROM IFM_DAMAGE WHERE DAMAGE_ID=@p0)", id)(0)(0).ToString)
    End Sub

    <Fact>
    Public Sub SignOffsLockTheClaimStepByStep()
        Dim id = NewClaim()
        Using f = Open(id)
            ' K2 is read from the database without a save, so the sign-off is written at once;
            ' StartsWith allows more text after the user name.
            Click(f, "btnK2")
            Assert.StartsWith(UserInfo.userName, Db("SELECT K2 FROM IFM_DAMAGE WHERE DAMAGE_ID=@p0", id)(0)(0).ToString)
            ' After K2, CTextEdit5 is locked while CButton1 (remittances) stays usable.
            Assert.True(Edit(f, "CTextEdit5").Properties.ReadOnly)
            Assert.True(Ctl(f, "CButton1").Enabled)
            ' A 500 write-off and a matching BAOXIAN_AMOUNT are saved before K5; the end state
            ' expects HUI_AMOUNT 500.
            Click(f, "btnAddHX")
            Rows(f, "IFM_DAMAGE_HX")(0)("HX_AMOUNT") = 500
            f.ds.Tables("IFM_DAMAGE").Rows(0)("BAOXIAN_AMOUNT") = 500
            Click(f, "btnSave")
            Click(f, "btnK5")
            ' Each sign-off narrows the form further: K5 stops new remittances but still allows
            ' write-offs, and K6 stops write-offs too.
            Assert.False(Ctl(f, "CButton1").Enabled)
            Assert.True(Ctl(f, "btnAddHX").Enabled)
            Click(f, "btnK6")
            Assert.False(Ctl(f, "btnAddHX").Enabled)
        End Using
        ' CLJD is never written by this test, so 完结 can only come from the sign-offs.
        Dim dmg = Db("SELECT K5, K6, CLJD, HUI_AMOUNT FROM IFM_DAMAGE WHERE DAMAGE_ID=@p0", id)(0)
        Assert.StartsWith(UserInfo.userName, dmg("K5").ToString)
        Assert.StartsWith(UserInfo.userName, dmg("K6").ToString)
        Assert.Equal("完结", dmg("CLJD").ToString)
        Assert.Equal(500.0, CDbl(dmg("HUI_AMOUNT")))
    End Sub

    <Fact>
    Public Sub RoutingSendsTheClaimAndLogsIt()
        Dim id = NewClaim()
        Using f = Open(id)
            Edit(f, "edtNextUser").EditValue = "管理员"
            Click(f, "CButton4")
        End Using
        ' Sending is saved without btnSave: CURR_USER takes the chosen user and one log row reads
        ' 发送给 plus that name.
        Assert.Equal("管理员", Db("SELECT CURR_USER FROM IFM_DAMAGE WHERE DAMAGE_ID=@p0", id)(0)(0).ToString)
        Assert.Equal("发送给管理员", Db("SELECT LOG_DESC FROM IFM_DAMAGE_LOG WHERE DAMAGE_ID=@p0", id)(0)(0).ToString)
    End Sub

    <Fact>
    Public Sub RemittanceRowsAreDeletedOnlyByTheirOwnerAndWhileUnconfirmed()
        OwnerRule("IFM_DAMAGE_PAY", "grdHuikuan", "CButton1", "CButton3")
    End Sub

    <Fact>
    Public Sub WriteOffRowsAreDeletedOnlyByTheirOwner()
        OwnerRule("IFM_DAMAGE_HX", "grdJZ", "btnAddHX", "btnDelHX")
    End Sub

    <Fact>
    Public Sub AttachmentsAreListedAndShownAsPictures()
        Dim id = NewClaim()
        Dim png = IO.Path.Combine(IO.Path.GetTempPath(), "dmg_test.png")
        Using b As New Bitmap(8, 8)
            b.Save(png, Imaging.ImageFormat.Png)
        End Using
        ' The filter 1=0 matches no rows, so the result is an empty table with the schema, ready
        ' for a new row.
        Dim att = UIProxy.GetDataSet("IFM_CAR_ATTACHMENT", " AND 1=0")
        Dim attId = UIProxy.GetPKID()
        Dim a = att.Tables(0).NewRow
        ' ITEM_ID ties the attachment to the claim; its file sits at \Attachment\ with the
        ' attachment id and POSTFIX as name.
        a("ATTACHMENT_ID") = attId : a("ITEM_ID") = id : a("NAME") = "现场照片" : a("POSTFIX") = "png"
        att.Tables(0).Rows.Add(a)
        Assert.True(UIProxy.UploadFile(png, "\Attachment\" & attId & ".png"))
        IO.File.Delete(png) ' no picture is left where a test's file dialog may open
        Assert.True(UIProxy.UpdateDataSet(att))
        Using f = Open(id)
            Dim pic1 = DirectCast(Ctl(f, "pic1"), PictureEdit)
            ' The picture loads in the background: the loop pumps messages until pic1.Tag is set,
            ' for at most 20 seconds.
            Dim until = Date.Now.AddSeconds(20)
            While pic1.Tag Is Nothing AndAlso Date.Now < until
                Application.DoEvents()
            End While
            Assert.NotNull(pic1.Image)
            ' -1 keeps the assertion failing if the attachment dialog never appeared.
            Dim listed As Integer = -1
            WhenDialog(Sub(dlg)
                           listed = DirectCast(DirectCast(Ctl(dlg, "gcAttachment"), DevExpress.XtraGrid.GridControl).DataSource, DataTable).Rows.Count
                           dlg.Close()
                       End Sub,
                       Sub() DirectCast(f.GetType().GetProperty("miLook", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), MenuItem).PerformClick())
            Assert.Equal(1, listed)
        End Using
    End Sub

    <Fact>
    Public Sub OpenedReadOnlyTheClaimCanOnlyBeViewed()
        Dim id = NewClaim()
        ' canEdit False opens the claim for viewing only: editors and actions locked, closing and
        ' attachments still allowed.
        Using f = Open(id, False)
            Assert.True(Edit(f, "CTextEdit5").Properties.ReadOnly)
            Assert.True(Edit(f, "edtRemark").Properties.ReadOnly)
            Assert.False(Ctl(f, "btnSave").Enabled)
            Assert.False(Ctl(f, "btnK2").Enabled)
            Assert.True(Ctl(f, "btnClose").Enabled)
            Assert.True(Ctl(f, "btnAttachment").Enabled)
        End Using
    End Sub

    ''' <summary>Own rows are added and deleted; another user's row is refused without privilege 040302.</summary>
    Private Sub OwnerRule(table As String, grid As String, addButton As String, deleteButton As String)
        Dim id = NewClaim()
        ' The other user's row is saved before the form opens, so the form loads it as someone
        ' else's.
        Dim other = UIProxy.GetDataSet(table, " AND 1=0")
        Dim r = other.Tables(0).NewRow
        r("INTER_ID") = UIProxy.GetPKID() : r("DAMAGE_ID") = id : r("CREATE_BY") = "其他人"
        other.Tables(0).Rows.Add(r)
        Assert.True(UIProxy.UpdateDataSet(other))
        ' Without privilege 040302 the signed-in user is held to deleting only their own rows.
        UserInfo.Privileges.Remove("040302")
        Using f = Open(id)
            Click(f, addButton)
            Click(f, "btnSave")
            ' Two rows: the other user's plus the one just added and saved.
            Assert.Equal(2, CInt(Db("SELECT COUNT(*) FROM " & table & " WHERE DAMAGE_ID=@p0", id)(0)(0)))
            Dim view = DirectCast(DirectCast(Ctl(f, grid), DevExpress.XtraGrid.GridControl).MainView, GridView)
            ' The row handle is taken as the row's index among live rows, which assumes the grid
            ' lists rows in table order.
            view.FocusedRowHandle = Rows(f, table).IndexOf(Rows(f, table).First(Function(x) x("CREATE_BY").ToString = "其他人"))
            ' Deleting the other user's row must bring up a refusal, which is closed unanswered.
            Assert.Equal("该记录只能本人删除", WhenDialog(Sub(dlg) dlg.Close(), Sub() Click(f, deleteButton)))
            view.FocusedRowHandle = Rows(f, table).IndexOf(Rows(f, table).First(Function(x) x("CREATE_BY").ToString = UserInfo.userName))
            Click(f, deleteButton)
            Click(f, "btnSave")
        End Using
        ' Single also proves exactly one row is left, the other user's.
        Assert.Equal("其他人", Db("SELECT CREATE_BY FROM " & table & " WHERE DAMAGE_ID=@p0", id).Single()(0).ToString)
    End Sub

    ''' <summary>A claim of a new car, created by the signed-in user.</summary>
    Private Shared Function NewClaim() As String
        Assert.True(SignIn.Login("ADMIN"))
        ' Both keys come from GetPKID, so the car and the claim are new on every call.
        Dim carId = UIProxy.GetPKID(), id = UIProxy.GetPKID()
        Dim pre = UIProxy.GetDataSet("IFM_PRE_LIST", " AND 1=0")
        Dim car = pre.Tables(0).NewRow
        ' The VIN is built from carId, so each test car has its own.
        car("CAR_ID") = carId : car("VIN") = "LDMG" & carId : car("B_DMG") = 1 : car("CREATE_DATE") = Now
        pre.Tables(0).Rows.Add(car)
        Dim dmg = UIProxy.GetDataSet("IFM_DAMAGE", " AND 1=0")
        Dim d = dmg.Tables(0).NewRow
        d("DAMAGE_ID") = id : d("CAR_ID") = carId : d("CAR_VIN") = car("VIN") : d("CREATE_BY") = UserInfo.userName : d("CLJD") = "接到报案"
        dmg.Tables(0).Rows.Add(d)
        ' AndAlso skips the claim if the car fails to save.
        Assert.True(UIProxy.UpdateDataSet(pre) AndAlso UIProxy.UpdateDataSet(dmg))
        Return id
    End Function

    ''' <summary>As ucCarManager's CButton1_Click (查看质损): the claim with its write-offs merged in.</summary>
    Private Shared Function Open(id As String, Optional canEdit As Boolean = True) As QUANEREL.Freight.frmDamageEdit
        ' The ids come from GetPKID, so they go into the filter as they are.
        Dim ds As DataSet = UIProxy.GetDataSet("IFM_DAMAGE", " AND DAMAGE_ID=" & id)
        ' Write-offs are merged into the same DataSet, where the form finds them as table
        ' IFM_DAMAGE_HX.
        ds.Merge(UIProxy.GetDataSet("IFM_DAMAGE_HX", " AND DAMAGE_ID=" & id))
        Dim f As New QUANEREL.Freight.frmDamageEdit
        ' ds and CanEdit are set before Show, so they are in place when the form loads.
        f.ds = ds
        f.CanEdit = canEdit
        f.Show()
        ' Pending load messages run before the test touches any control.
        Application.DoEvents()
        Return f
    End Function

    Private Shared Function Db(sql As String, ParamArray values() As Object) As DataRow()
        Return UIProxy.GetDataSetBySql(sql, values).Tables(0).Select()
    End Function

    Private Shared Function Rows(f As QUANEREL.Freight.frmDamageEdit, table As String) As List(Of DataRow)
        ' Deleted rows are left out because their fields can't be read and they no longer show in
        ' the grids.
        Return f.ds.Tables(table).Rows.Cast(Of DataRow)().Where(Function(x) x.RowState <> DataRowState.Deleted).ToList()
    End Function

    Private Shared Function Ctl(f As Control, name As String) As Control
        ' The recursive Find reaches controls inside tabs and panels; Single fails on a missing or
        ' repeated name.
        Return f.Controls.Find(name, True).Single()
    End Function

    Private Shared Function Edit(f As Control, name As String) As BaseEdit
        Return DirectCast(Ctl(f, name), BaseEdit)
    End Function

    ''' <summary>Clicks a button as the user does, on whatever tab it is.</summary>
    Private Shared Sub Click(f As Control, name As String)
        Dim b = Ctl(f, name)
        ' A disabled button fails the test, as a user could not click it.
        Assert.True(b.Enabled, name & " is disabled")
        ' Calling the protected OnClick raises Click even for a button on a hidden tab, where
        ' PerformClick would not.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(b, New Object() {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>Runs act; the dialog it opens is handed to answer; returns the dialog's message.</summary>
    Private Shared Function WhenDialog(answer As Action(Of Form), act As Action) As String
        ' Forms open before act are remembered, so the dialog act opens is the first visible new
        ' one.
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        Dim seen As String = Nothing
        ' A WinForms timer ticks on the UI thread, also while act is blocked in a modal dialog's
        ' message loop.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim dlg = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) Not before.Contains(x) AndAlso x.Visible)
                               If dlg Is Nothing Then Return
                               ' The timer stops before answering, so a later tick can't handle
                               ' the same dialog again.
                               t.Stop()
                               ' Falls back to the dialog caption when Ui.MessageText finds no
                               ' message text.
                               seen = If(Ui.MessageText(dlg), dlg.Text)
                               answer(dlg)
                           End Sub
        t.Start()
        act()
        ' If no dialog appeared, the timer stops here and Nothing is returned.
        t.Stop()
        Return seen
    End Function
End Class
