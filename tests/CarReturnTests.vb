Imports DevExpress.XtraGrid.Views.Grid
Imports Newtonsoft.Json.Linq
Imports QUANEREL.Freight
Imports TMS.GUI.LogixConnector
Imports Xunit

''' <summary>单证回收 (ucCarManager) through the start: the return and its undoing pushed to the vendor, the damage claim's
''' opener, and the attachments of 自动上传 and 手动上传, on cars of their own (brand BRCR + the first car's id).</summary>
Public Class CarReturnTests

    ''' <summary>Two cars of a trip of an outsourced fleet, the first with a damage claim; returns their ids.</summary>
    Private Shared Function NewCars() As String()
        Dim trip = UIProxy.GetPKID(), cars = {UIProxy.GetPKID(), UIProxy.GetPKID()}
        UIProxy.ExeSql("INSERT INTO IFM_JOB_TRANS (TRANS_ID, TRUCK_NO, B_WAIXIE, APP_WAIXIE_ID) VALUES (@p0, '沪CR0001', 1, @p1)", trip, "W" & trip)
        For Each car In cars
            UIProxy.ExeSql("INSERT INTO IFM_PRE_LIST (CAR_ID, VIN, BRAND, TRANS_ID, ACT_TRANS_DATE, ACT_ARRIVE_DATE, B_DMG) VALUES (@p0, @p1, @p2, @p3, SYSDATE, SYSDATE, @p4)",
                           car, "LCR" & car, "BRCR" & cars(0), trip, If(car = cars(0), 1, 0))
        Next
        UIProxy.ExeSql("INSERT INTO IFM_DAMAGE (DAMAGE_ID, CAR_ID, CAR_VIN) VALUES (@p0, @p0, @p1)", cars(0), "LCR" & cars(0))
        Return cars
    End Function

    Private Shared Sub DropCars(cars As String())
        For Each car In cars
            For Each f In UIProxy.GetDataSetBySql("SELECT ATTACHMENT_ID, POSTFIX FROM IFM_CAR_ATTACHMENT WHERE ITEM_ID = @p0", car).Tables(0).Rows.Cast(Of DataRow)()
                UIProxy.DeleteServerFile("\Attachment\" & f(0).ToString() & "." & f(1).ToString())
            Next
            UIProxy.ExeSql("DELETE FROM IFM_CAR_ATTACHMENT WHERE ITEM_ID = @p0", car)
            UIProxy.ExeSql("DELETE FROM IFM_DAMAGE WHERE CAR_ID = @p0", car)
            UIProxy.ExeSql("DELETE FROM IFM_JOB_TRANS WHERE TRANS_ID IN (SELECT TRANS_ID FROM IFM_PRE_LIST WHERE CAR_ID = @p0)", car)
            UIProxy.ExeSql("DELETE FROM IFM_PRE_LIST WHERE CAR_ID = @p0", car)
        Next
    End Sub

    ''' <summary>单证回收 opened from the menu and listing the cars; the rows of the cars given are selected.</summary>
    Private Shared Function OpenReturns(main As QUANEREL.MainForm, cars As String(), ParamArray selected As String()) As Control
        Dim uc = main.OpenScreen(Ui.MenuRow("ucCarManager")).Controls(0)
        Application.DoEvents()
        Dim brand = Ui.Ctl(uc, "FlowLayoutPanel1").Controls.Cast(Of Control)().First(Function(c) c.Controls.OfType(Of Label)().Any(Function(l) l.Text = "品牌"))
        Ui.Ctl(brand, "edtValue").Text = "BRCR" & cars(0)
        Ui.Click(uc, "btnRefresh")
        SelectCars(uc, selected)
        Return uc
    End Function

    Private Shared Sub SelectCars(uc As Control, cars As String())
        Dim v = Ui.View(uc, "grdTrans")
        Dim rows = cars.Select(Function(car) Enumerable.Range(0, v.RowCount).First(Function(r) v.GetDataRow(r)("CAR_ID").ToString() = car)).ToList()
        v.FocusedRowHandle = rows(0)
        rows.ForEach(AddressOf v.SelectRow)
    End Sub

    ''' <summary>The finish status the vendor's replacement holds for a car (vendorapi/finishstatus.json), or Nothing.</summary>
    Private Shared Function Pushed(car As String) As JObject
        Dim file = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "var", "vendorapi", "finishstatus.json")
        Return JArray.Parse(IO.File.ReadAllText(file)).Cast(Of JObject)().LastOrDefault(Function(r) r("CAR_ID").ToString() = car)
    End Function

    ''' <summary>With 回单上传 on, 单证回收 marks the car returned and pushes the status with the trip's outsourced fleet to the
    ''' vendor; 取消回收 clears the return in both; 查看质损 opens the car's claim in frmDamageEdit.</summary>
    <Fact>
    Public Sub ReturnIsPushedCancelledAndTheClaimOpens()
        Assert.True(SignIn.Login("ADMIN"))
        Dim cars = NewCars()
        UIProxy.ExeSql("UPDATE GM_CONFIG SET CONFIG_VALUE = 'ON' WHERE CONFIG_TYPE = 'b_uploadHuidan'")
        Try
            Using main = TestHost.NewMain(), ui As New Ui
                Dim uc = OpenReturns(main, cars, cars(0))
                ui.On("frmHuiDan", Sub(f) Ui.Click(f, "CConfirmButton1"))
                Ui.Click(uc, "btnComplete")
                Assert.Equal("1", UIProxy.GetSingleValBySQL("SELECT B_FINISH FROM IFM_PRE_LIST WHERE CAR_ID = " & cars(0)))
                Dim p = Pushed(cars(0))
                Assert.Equal({"syncWaixieFinishStatus", "W" & UIProxy.GetSingleValBySQL("SELECT TRANS_ID FROM IFM_PRE_LIST WHERE CAR_ID = " & cars(0)), "1"},
                             {p("KIND").ToString(), p("GROUP_ID").ToString(), p("B_FINISH").ToString()})
                ui.On("MessageBoxForm", Sub(m) m.DialogResult = DialogResult.Yes)
                Ui.Click(uc, "btnCancel")
                Assert.Equal("0", UIProxy.GetSingleValBySQL("SELECT B_FINISH FROM IFM_PRE_LIST WHERE CAR_ID = " & cars(0)))
                Assert.Equal("0", Pushed(cars(0))("B_FINISH").ToString())
                Dim claim As Object = Nothing
                ui.On("frmDamageEdit", Sub(f)
                                           claim = DirectCast(f, frmDamageEdit).ds.Tables("IFM_DAMAGE").Rows(0)("DAMAGE_ID")
                                           f.Close()
                                       End Sub)
                Ui.Click(uc, "CButton1")
                ui.Done()
                Assert.Equal(cars(0), claim.ToString())
            End Using
        Finally
            UIProxy.ExeSql("UPDATE GM_CONFIG SET CONFIG_VALUE = 'OFF' WHERE CONFIG_TYPE = 'b_uploadHuidan'")
            DropCars(cars)
        End Try
    End Sub

    ''' <summary>自动上传 (frmCarAttachment) on each of two cars uploads the file put in the attachment folder for that car, moves
    ''' it to the folder beside it (…_备份) and counts the car's one attachment in the grid.</summary>
    <Fact>
    Public Sub AutoUploadStoresOneAttachmentPerCar()
        Assert.True(SignIn.Login("ADMIN"))
        Dim cars = NewCars()
        Dim folder = New IO.DirectoryInfo(TMS.Model.SystemSetting.carAttachmentPath)
        Try
            Using main = TestHost.NewMain(), ui As New Ui
                Dim uc = OpenReturns(main, cars, cars(0))
                For Each car In cars
                    SelectCars(uc, {car})
                    folder.Create()
                    IO.File.WriteAllText(IO.Path.Combine(folder.FullName, "scan" & car & ".txt"), car)
                    ui.On("frmCarAttachment", Sub(f)
                                                  Dim grid = DirectCast(Ui.Ctl(f, "gcAttachment"), DevExpress.XtraGrid.GridControl)
                                                  Dim until = Date.Now.AddSeconds(20)
                                                  While DirectCast(grid.DataSource, DataTable).Rows.Count = 0 AndAlso Date.Now < until
                                                      Application.DoEvents()
                                                  End While
                                                  f.Close()
                                              End Sub)
                    Ui.ClickItem(uc, "miAuto")
                    Assert.Equal("1", Ui.View(uc, "grdTrans").GetFocusedDataRow()("ATT_NUM").ToString())
                    Assert.True(IO.File.Exists(IO.Path.Combine(folder.Parent.FullName, folder.Name & "_备份", "scan" & car & ".txt")))
                Next
                ui.Done()
            End Using
            For Each car In cars
                Assert.Equal("scan" & car, TestHost.Db("SELECT NAME FROM IFM_CAR_ATTACHMENT WHERE ITEM_ID = @p0", car).Single()(0))
            Next
        Finally
            For Each car In cars
                IO.File.Delete(IO.Path.Combine(folder.FullName, "scan" & car & ".txt"))
                IO.File.Delete(IO.Path.Combine(folder.Parent.FullName, folder.Name & "_备份", "scan" & car & ".txt"))
            Next
            DropCars(cars)
        End Try
    End Sub

    ''' <summary>手动上传 of one file for two selected cars stores an attachment of its own for each car.</summary>
    <Fact>
    Public Sub ManualUploadForTwoCarsStoresOneAttachmentEach()
        Assert.True(SignIn.Login("ADMIN"))
        Dim cars = NewCars()
        ' the dialog opens in the attachment folder the setting names, as it does on a user's machine
        Dim file = IO.Path.Combine(IO.Directory.CreateDirectory(TMS.Model.SystemSetting.carAttachmentPath).FullName, "manual" & cars(0) & ".txt")
        IO.File.WriteAllText(file, "x")
        Try
            Using main = TestHost.NewMain(), ui As New Ui
                Dim uc = OpenReturns(main, cars, cars)
                ui.On("DialogForm", Sub(f) Ui.PickFile(f, file))
                Ui.ClickItem(uc, "miMenul")
                ui.Done()
                Assert.Equal("上传成功1个附件", ui.Messages.Last())
            End Using
            Dim rows = TestHost.Db("SELECT ATTACHMENT_ID, ITEM_ID, NAME FROM IFM_CAR_ATTACHMENT WHERE ITEM_ID IN (@p0, @p1) ORDER BY ITEM_ID", cars(0), cars(1))
            Assert.Equal(cars, rows.Select(Function(r) r("ITEM_ID").ToString()).ToArray())
            Assert.All(rows, Sub(r) Assert.Equal("manual" & cars(0), r("NAME")))
            Assert.NotEqual(rows(0)("ATTACHMENT_ID"), rows(1)("ATTACHMENT_ID"))
        Finally
            IO.File.Delete(file)
            DropCars(cars)
        End Try
    End Sub
End Class
