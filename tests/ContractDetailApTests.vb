Imports System.IO
Imports System.Reflection
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports TMS.GUI.LogixConnector
Imports TMS.Model
Imports Xunit

''' <summary>The carrier contract (ucContractDetailAp, 承运商合同), opened by the main window as it opens a record screen:
''' LoadByJump "add" for a new contract, the contract's ID for an existing one.</summary>
Public Class ContractDetailApTests

    <Fact>
    Public Sub ANewContractIsSavedAsACarrierContract()
        ' Ticks make the supplier unique, so the Single query below finds only this run's
        ' contract.
        Dim supplier = "承运商" & Date.Now.Ticks
        Using main = NewMain()
            Dim uc = Open(main)
            Ctl(Of BaseEdit)(uc, "edtCustomer").EditValue = supplier
            Ctl(Of BaseEdit)(uc, "edtName").EditValue = "干线运输合同"
            Click(uc, "CSaveButton1")
            ' TakeAlerts returns the alerts raised since it was last called.
            Assert.Contains("保存成功", TakeAlerts())
            Click(uc, "CCloseButton1")
            ' Closing the screen must also remove its tab.
            Assert.Equal(0, main.Pages.TabPages.Count)
        End Using
        Dim c = Db("SELECT * FROM S_CONTRACT WHERE SUPPLIER=@p0", supplier).Single()
        ' AR_AP 1 is the value NewContract also writes for a carrier contract.
        Assert.Equal(1, CInt(c("AR_AP")))
        Assert.Equal("干线运输合同", c("CONTRACT_NAME").ToString)
        Assert.Equal("未审核", c("STATUS").ToString)
        Assert.Equal(UserInfo.userName, c("CREATE_BY").ToString)
        ' Number = date, "0", ID: an ID of 57 gives the eight date digits followed by 057.
        Assert.Equal(Today.ToString("yyyyMMdd") & "0" & c("CONTRACT_ID").ToString, c("CONTRACT_NO").ToString)
    End Sub

    <Fact>
    Public Sub RulesAddedOnBothTabsAreSavedWithTheContractsBrands()
        Dim id = NewContract()
        Using main = NewMain()
            Dim uc = Open(main, id)
            ' edtNew adds a rule on the first tab and CButton3 adds one on the other; each new row
            ' becomes Last in Rules.
            Click(uc, "edtNew")
            Rules(uc).Last()("BRAND") = "宝马"
            Click(uc, "CButton3")
            Rules(uc).Last()("BRAND") = "奔驰"
            ' Only the second rule gets a rate, so the DESC order below depends on 2.5 being the
            ' higher rate.
            Rules(uc).Last()("METERS_RATE") = 2.5
            Click(uc, "CSaveButton1")
        End Using
        Assert.Equal({"奔驰", "宝马"}, Db("SELECT BRAND FROM S_CONTRACT_RULE WHERE CONTRACT_ID=@p0 ORDER BY METERS_RATE DESC", id).Select(Function(r) r(0).ToString))
        ' The contract's BRAND joins the rule brands with "/" in no fixed order, so both sides are
        ' sorted before comparing.
        Assert.Equal({"奔驰", "宝马"}.OrderBy(Function(b) b), Db("SELECT BRAND FROM S_CONTRACT WHERE CONTRACT_ID=@p0", id)(0)(0).ToString.Split("/"c).OrderBy(Function(b) b))
    End Sub

    <Fact>
    Public Sub AnImportReplacesTheRulesAndSelectedRowsAreDeleted()
        ' The contract starts with a rule 旧品牌, which the import is expected to replace.
        Dim id = NewContract("旧品牌")
        Dim xlsx = Sheet({"出发地", "目的地", "品牌", "供应商运费"}, {"武汉", "广州", "东风", 1200}, {"武汉", "长沙", "本田", 800})
        Using main = NewMain()
            Dim uc = Open(main, id)
            Using ui As New Ui
                ui.On("DialogForm", Sub(f) Ui.PickFile(f, xlsx))
                ' Yes to the import's question; the result, with 旧品牌 gone, shows that Yes replaces
                ' the rules (compare No below).
                ui.On("MessageBoxForm", Sub(m) m.DialogResult = DialogResult.Yes)
                Click(uc, "edtImport")
                ui.Done()
            End Using
            Assert.Equal({"东风", "本田"}, Rules(uc).Select(Function(r) r("BRAND").ToString))
            ' Only the 本田 rule is selected before the multi-delete, so one rule is left to save.
            SelectRule(uc, "grdRule", "本田")
            Using ui As New Ui
                ui.On("MessageBoxForm", Sub(m) m.DialogResult = DialogResult.Yes)
                Click(uc, "edtMultiDelete")
                ui.Done()
            End Using
            Click(uc, "CSaveButton1")
        End Using
        Dim rule = Db("SELECT POL, DEL, BRAND, AP_AMOUNT FROM S_CONTRACT_RULE WHERE CONTRACT_ID=@p0", id).Single()
        Assert.Equal("武汉-广州-东风", rule("POL").ToString & "-" & rule("DEL").ToString & "-" & rule("BRAND").ToString)
        ' The 供应商运费 column is saved as AP_AMOUNT.
        Assert.Equal(1200.0, CDbl(rule("AP_AMOUNT")))
    End Sub

    <Fact>
    Public Sub TheNewPriceTabImportsByTheContractsCarTypeNamesAndDeletes()
        Dim id = NewContract("旧品牌")
        ' NAME1 gives the caption of column CAR1, and the import matches the sheet's 轿车 header to
        ' that column.
        UIProxy.ExeSql("UPDATE S_CONTRACT SET NAME1='轿车' WHERE CONTRACT_ID=" & id)
        Dim xlsx = Sheet({"出发地", "目的地", "单价", "轿车"}, {"襄阳", "成都", 3.5, 900}, {"襄阳", "重庆", 3.2, 850})
        Using main = NewMain()
            Dim uc = Open(main, id)
            Assert.Equal("轿车", DirectCast(DirectCast(Ctl(Of Control)(uc, "grdNew"), DevExpress.XtraGrid.GridControl).MainView, GridView).Columns.Cast(Of DevExpress.XtraGrid.Columns.GridColumn).Single(Function(c) c.FieldName = "CAR1").Caption)
            Using ui As New Ui
                ui.On("DialogForm", Sub(f) Ui.PickFile(f, xlsx))
                ' No keeps the existing rule: 1 old plus 2 imported gives the 3 checked below.
                ui.On("MessageBoxForm", Sub(m) m.DialogResult = DialogResult.No)
                Click(uc, "CButton2")
                ui.Done()
            End Using
            Assert.Equal(3, Rules(uc).Count)
            ' Selects the old rule in the new-price grid, for CButton1 to delete.
            SelectRule(uc, "grdNew", "旧品牌")
            Using ui As New Ui
                ui.On("MessageBoxForm", Sub(m) m.DialogResult = DialogResult.Yes)
                Click(uc, "CButton1")
                ui.Done()
            End Using
            Click(uc, "CSaveButton1")
        End Using
        ' Ordered by CAR1: 850 (重庆) comes before 900 (成都), so saved(1) is 成都 with 单价 3.5 in
        ' METERS_RATE.
        Dim saved = Db("SELECT DEL, METERS_RATE, CAR1 FROM S_CONTRACT_RULE WHERE CONTRACT_ID=@p0 ORDER BY CAR1", id)
        Assert.Equal({"重庆", "成都"}, saved.Select(Function(r) r("DEL").ToString))
        Assert.Equal({850, 900}, saved.Select(Function(r) CInt(r("CAR1"))))
        Assert.Equal(3.5, CDbl(saved(1)("METERS_RATE")))
    End Sub

    <Fact>
    Public Sub MatchLevelsAreSetOnTheTickedRules()
        ' Unique place names, so the address cache rows added below are the only ones that match.
        Dim pol = "测试起运地" & Date.Now.Ticks, del = "测试目的地" & Date.Now.Ticks
        Dim id = NewContract("甲", "乙", "丙")
        ' The old province and city are preset to show which match actions keep them and which
        ' clear them.
        UIProxy.ExeSql("UPDATE S_CONTRACT_RULE SET POL='" & pol & "', DEL='" & del & "', POL_PROVINCE='旧省', DEL_CITY='旧市' WHERE CONTRACT_ID=" & id)
        ' An empty table of the cache's shape; rows are added by position: ID, place, district,
        ' city, province.
        Dim cache = UIProxy.GetDataSet("S_API_ADDRESS", " AND 1=0")
        cache.Tables(0).Rows.Add(UIProxy.GetPKID(), pol, "江夏区", "武汉市", "湖北省")
        ' The destination has no district, so matching it by location gives the level 市 instead of
        ' 区县.
        cache.Tables(0).Rows.Add(UIProxy.GetPKID(), del, Nothing, "广州市", "广东省")
        Assert.True(UIProxy.UpdateDataSet(cache))
        Using main = NewMain()
            Dim uc = Open(main, id)
            ' Ticks a brand's rule by setting B_SEL to 1.
            Dim tick = Sub(brand As String) Rules(uc).Single(Function(r) r("BRAND").ToString = brand)("B_SEL") = 1
            Link(uc, "LinkLabel1")                          ' 全选
            Click(uc, "edt1")                               ' 出发地 完全匹配
            Click(uc, "CButton12")                          ' 目的地 手工匹配
            Link(uc, "LinkLabel3") : tick("乙")             ' 全不选, 乙
            Click(uc, "edt2")                               ' 出发地 根据地理位置
            Click(uc, "edt6")                               ' 目的地 根据地理位置
            Link(uc, "LinkLabel2")                          ' 反选: 甲, 丙
            Click(uc, "edt3")                               ' 出发地 手工匹配
            Click(uc, "edt5")                               ' 目的地 完全匹配
            Link(uc, "LinkLabel3") : tick("丙")
            Click(uc, "edt4")                               ' 出发地 重新设置
            Click(uc, "edt7")                               ' 目的地 重新设置
            Click(uc, "CSaveButton1")
        End Using
        Dim got = Db("SELECT BRAND, POL_LEVEL, POL_PROVINCE, POL_CITY, POL_DISTRICT, DEL_LEVEL, DEL_PROVINCE, DEL_CITY, DEL_DISTRICT FROM S_CONTRACT_RULE WHERE CONTRACT_ID=@p0 ORDER BY RULE_ID", id).
            Select(Function(r) String.Join("|", r.ItemArray.Select(Function(v) v.ToString)))
        ' 甲 ends with the manual and exact matches, which keep 旧省 and 旧市; 乙 gets the cached place
        ' parts; 丙 is reset, leaving every field empty.
        Assert.Equal({"甲|手工匹配|旧省|||完全匹配||旧市|", "乙|区县|湖北省|武汉市|江夏区|市|广东省|广州市|", "丙||||||||"}, got)
    End Sub

    <Fact>
    Public Sub ApprovingLocksTheContractAndCancellingUnlocksIt()
        Dim id = NewContract()
        Using main = NewMain()
            Dim uc = Open(main, id)
            Ctl(Of BaseEdit)(uc, "edtName").EditValue = "未保存的名称"
            ' Approval is refused while the screen has unsaved changes.
            Click(uc, "CApproveButton1")
            Assert.Contains("数据有改动，请先保存", TakeAlerts())
            Assert.Equal("未审核", Status(id))
            Click(uc, "CSaveButton1")
            Click(uc, "CApproveButton1")
            Assert.Equal("已审核", Status(id))
            ' After approval the fields are read-only and the rule buttons disabled, but edtAuto
            ' stays editable.
            Assert.True(Ctl(Of BaseEdit)(uc, "edtName").Properties.ReadOnly)
            Assert.False(Ctl(Of BaseEdit)(uc, "edtAuto").Properties.ReadOnly)
            Assert.All({"edt1", "edt3", "edt7", "CButton12", "edtNew", "edtImport", "edtUpload"}, Sub(n) Assert.False(Ctl(Of Control)(uc, n).Enabled, n))
            ' CButton9 cancels the approval and unlocks the screen, except edtStatus.
            Click(uc, "CButton9")
            Assert.Equal("未审核", Status(id))
            Assert.False(Ctl(Of BaseEdit)(uc, "edtName").Properties.ReadOnly)
            Assert.True(Ctl(Of BaseEdit)(uc, "edtStatus").Properties.ReadOnly)
            Assert.All({"edt1", "edt3", "edt7", "CButton12", "edtNew", "edtImport", "edtUpload"}, Sub(n) Assert.True(Ctl(Of Control)(uc, n).Enabled, n))
        End Using
        ' The name saved before approval stays in the table.
        Assert.Equal("未保存的名称", Db("SELECT CONTRACT_NAME FROM S_CONTRACT WHERE CONTRACT_ID=@p0", id)(0)(0).ToString)
    End Sub

    <Fact>
    Public Sub AttachmentsAreUploadedReplacedAndDeleted()
        Dim id = NewContract()
        ' A temp folder for each contract keeps the two files of parallel runs apart.
        Dim dir = Path.Combine(Path.GetTempPath(), "cda" & id)
        Directory.CreateDirectory(dir)
        ' The scan's name has two dots; the test expects NAME to keep everything before the last
        ' one and POSTFIX to hold only the extension.
        Dim scan = Path.Combine(dir, "合同.扫描件.txt"), pdf = Path.Combine(dir, "合同.pdf")
        File.WriteAllText(scan, "第一版")
        File.WriteAllText(pdf, "第二版")
        Using main = NewMain()
            Dim uc = Open(main, id)
            Using ui As New Ui
                ui.On("DialogForm", Sub(f) Ui.PickFile(f, scan))
                Click(uc, "edtUpload")
                ui.Done()
                Assert.Contains("上传完成", ui.Messages)
            End Using
            Dim att = Db("SELECT ATTACHMENT_ID, NAME, POSTFIX FROM IFM_TRUCK_DRIVER_ATTACHMENT WHERE ITEM_ID=@p0", id).Single()
            Assert.Equal("合同.扫描件|txt", att("NAME").ToString & "|" & att("POSTFIX").ToString)
            Dim attId = att("ATTACHMENT_ID").ToString
            ' The stored file is named by attachment ID plus extension.
            Assert.Equal("第一版", Fetch(attId & ".txt"))
            Assert.Equal(1, DirectCast(DirectCast(Ctl(Of Control)(uc, "CGridControl1"), DevExpress.XtraGrid.GridControl).DataSource, DataTable).Rows.Count)
            Using ui As New Ui
                ui.On("DialogForm", Sub(f) Ui.PickFile(f, pdf))
                ' The replacement keeps the ATTACHMENT_ID; only POSTFIX and the stored file's
                ' extension change.
                Click(uc, "edtExchange")
                ui.Done()
                Assert.Contains("替换完成", ui.Messages)
            End Using
            Assert.Equal("pdf", Db("SELECT POSTFIX FROM IFM_TRUCK_DRIVER_ATTACHMENT WHERE ATTACHMENT_ID=@p0", attId)(0)(0).ToString)
            Assert.Equal("第二版", Fetch(attId & ".pdf"))
            Using ui As New Ui
                ui.On("MessageBoxForm", Sub(m) m.DialogResult = DialogResult.Yes)
                Click(uc, "edtDelete")
                ui.Done()
            End Using
            Assert.Empty(Db("SELECT * FROM IFM_TRUCK_DRIVER_ATTACHMENT WHERE ITEM_ID=@p0", id))
            ' Fetch gives Nothing once the store has no such file.
            Assert.Null(Fetch(attId & ".pdf"))
        End Using
    End Sub

    ''' <summary>Opens the screen as the main window opens it from its menu row, on a contract or (no ID) on a new one.</summary>
    Private Shared Function Open(main As QUANEREL.MainForm, Optional id As String = "") As Control
        ' The screen's menu row; when there is none, a row is built in memory with the DLL and
        ' class names OpenScreen needs and is never saved.
        Dim menu = UIProxy.GetDataSetBySql("SELECT * FROM S_PRIVILEGE WHERE CLASS_NAME=@p0", "ucContractDetailAp").Tables(0)
        Dim row As DataRow
        If menu.Rows.Count > 0 Then
            row = menu.Rows(0)
        Else
            row = menu.Rows.Add()
            row("PRIVILEGE_NAME") = "承运商合同" : row("DLL_NAME") = "QUANEREL.Freight" : row("CLASS_NAME") = "ucContractDetailAp"
        End If
        ' An empty id opens the screen on a new contract.
        Dim page = main.OpenScreen(row, id)
        Application.DoEvents()
        ' Drops the alerts raised during loading, so later TakeAlerts calls return only those of
        ' the test's actions.
        TakeAlerts()
        Assert.Equal("QUANEREL.Freight.ucContractDetailAp", page.Controls(0).GetType().FullName)
        Return page.Controls(0)
    End Function

    ''' <summary>A carrier contract of the signed-in user, with a rule for each brand given.</summary>
    Private Shared Function NewContract(ParamArray brands() As String) As String
        Assert.True(SignIn.Login("ADMIN"))
        Dim id = UIProxy.GetPKID()
        Dim ds = UIProxy.GetDataSet("S_CONTRACT", " AND 1=0")
        ds.Tables(0).Rows.Add(ds.Tables(0).NewRow())
        Dim c = ds.Tables(0).Rows(0)
        c("CONTRACT_ID") = id : c("CONTRACT_NO") = "CDA" & id : c("AR_AP") = 1 : c("STATUS") = "未审核" : c("SUPPLIER") = "测试承运商" : c("CREATE_BY") = UserInfo.userName
        Dim rules = UIProxy.GetDataSet("S_CONTRACT_RULE", " AND 1=0")
        For Each b In brands
            Dim r = rules.Tables(0).NewRow()
            r("RULE_ID") = UIProxy.GetPKID() : r("CONTRACT_ID") = id : r("BRAND") = b : r("POL") = "武汉" : r("DEL") = "南京"
            rules.Tables(0).Rows.Add(r)
        Next
        ' AndAlso: the rules are saved only when the contract row was saved.
        Assert.True(UIProxy.UpdateDataSet(ds) AndAlso UIProxy.UpdateDataSet(rules))
        Return id
    End Function

    ''' <summary>The screen's rules not deleted, in grid order.</summary>
    Private Shared Function Rules(uc As Control) As List(Of DataRow)
        ' Reads the screen's private "ds" field by reflection, the data its grids are bound to.
        Dim ds = DirectCast(uc.GetType().GetField("ds", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(uc), DataSet)
        ' Deleted rows stay in the table until changes are accepted, and reading their fields
        ' throws, so they are skipped.
        Return ds.Tables("S_CONTRACT_RULE").Rows.Cast(Of DataRow)().Where(Function(r) r.RowState <> DataRowState.Deleted).ToList()
    End Function

    ''' <summary>Selects (only) the rule of that brand in a grid, as a click on its row does.</summary>
    Private Shared Sub SelectRule(uc As Control, grid As String, brand As String)
        Dim view = DirectCast(DirectCast(Ctl(Of Control)(uc, grid), DevExpress.XtraGrid.GridControl).MainView, GridView)
        ' Single requires exactly one visible rule of that brand.
        Dim handle = Enumerable.Range(0, view.RowCount).Single(Function(h) view.GetDataRow(h)("BRAND").ToString = brand)
        ' Cleared first, so the delete sees only this row as selected.
        view.ClearSelection()
        view.FocusedRowHandle = handle
        view.SelectRow(handle)
    End Sub

    Private Shared Sub Link(uc As Control, name As String)
        Dim l = Ctl(Of LinkLabel)(uc, name)
        ' Calls the protected OnLinkClicked with the first link, which raises LinkClicked as a
        ' user's click does.
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(l, New Object() {New LinkLabelLinkClickedEventArgs(l.Links(0))})
    End Sub

    Private Shared Function Status(id As String) As String
        Return Db("SELECT STATUS FROM S_CONTRACT WHERE CONTRACT_ID=@p0", id)(0)(0).ToString
    End Function

    ''' <summary>A one-sheet workbook with these headers and rows.</summary>
    Private Shared Function Sheet(headers() As String, ParamArray rows()() As Object) As String
        Dim book As New NPOI.XSSF.UserModel.XSSFWorkbook()
        Dim sh = book.CreateSheet("运价")
        Dim head = sh.CreateRow(0)
        For i = 0 To headers.Length - 1
            head.CreateCell(i).SetCellValue(headers(i))
        Next
        For r = 0 To rows.Length - 1
            Dim row = sh.CreateRow(r + 1)
            For i = 0 To rows(r).Length - 1
                ' Strings become text cells; every other value becomes a numeric cell through
                ' CDbl, so 1200 is stored as 1200.0.
                If TypeOf rows(r)(i) Is String Then row.CreateCell(i).SetCellValue(CStr(rows(r)(i))) Else row.CreateCell(i).SetCellValue(CDbl(rows(r)(i)))
            Next
        Next
        ' Ticks keep the workbooks of separate calls from overwriting each other.
        Dim file = Path.Combine(Path.GetTempPath(), "cda_rules_" & Date.Now.Ticks & ".xlsx")
        Using fs As New FileStream(file, FileMode.Create)
            book.Write(fs)
        End Using
        Return file
    End Function

    ''' <summary>The stored attachment's text, Nothing when the file store has no such file.</summary>
    Private Shared Function Fetch(name As String) As String
        Dim local = Path.Combine(Path.GetTempPath(), "cda_fetch_" & name)
        ' A stale local copy is removed, so a failed download cannot return an earlier file's
        ' text.
        If File.Exists(local) Then File.Delete(local)
        ' The download's True or False decides between the file's text and Nothing.
        Return If(UIProxy.DownloadFile("\Attachment\" & name, local), File.ReadAllText(local), Nothing)
    End Function
End Class
