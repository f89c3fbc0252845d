Imports TMS.GUI.Control
Imports TMS.GUI.LogixConnector
Imports Xunit

''' <summary>The main window: 刷新菜单 after the settings screens write menu rows, the groups they write under,
''' approval steps saved again (frmApproveConfig from 司机报销's 设置), closing the last page.</summary>
Public Class MainWindowTests
    Implements IDisposable
    ''' <summary>
    ''' The MW suffix keeps these names apart from other tests' rows, so CleanUp can delete by exact
    ''' name and MenuNode's Single finds only one node.
    ''' </summary>
    Private Const ModName As String = "测试模块MW", RepName As String = "测试报表MW", ExpName As String = "测试报销MW"

    <Fact>
    Public Sub RefreshMenuShowsARowASettingsScreenJustWrote()
        ' Clearing first removes rows that an earlier failed run left behind. Otherwise the menu
        ' would hold two nodes with the same text and MenuNode's Single would throw.
        CleanUp()
        Using main = NewMain()
            Dim uc = OpenMenu(main, "自定义报表")
            Click(uc, "CAddButton1")
            ' The add button appends an empty row, which is found as the row that has no REP_NAME
            ' yet rather than by its position.
            Dim r = DirectCast(uc, QUANEREL.Common.ucReportSetting).ds.Tables(0).Select("REP_NAME IS NULL")(0)
            r("PRIVILEGE_ID") = "MW2"
            r("REP_NAME") = RepName
            Click(uc, "CSaveButton1")
            ' The tree is checked only after 刷新菜单, so the assertions cover the refresh picking up
            ' the saved row, not the tree as it stood when the window opened.
            RefreshMenu(main)
            Assert.Equal("报表", MenuNode(main, RepName).Parent.Text)
            Assert.Equal("ucMyReport", OpenMenu(main, RepName).GetType.Name)
        End Using
    End Sub

    <Fact>
    Public Sub ModulesAndExpenseTypesReachTheMenuUnderTheirGroup()
        CleanUp()
        Using main = NewMain()
            Dim uc = OpenMenu(main, "自定义模块")
            Click(uc, "CAddButton1")
            Dim r = DirectCast(uc, QUANEREL.Common.ucModualSetting).ds.Tables(0).Select("MODUAL_NAME IS NULL")(0)
            r("MODUAL_NAME") = ModName
            ' The assertions at the end tie PARENT_ID "08" to the group 系统设置 and the expense row's
            ' "05" to 财务管理.
            r("PARENT_ID") = "08"
            r("PRIVILEGE_ID") = "MW1"
            Click(uc, "CSaveButton1")
            uc = OpenMenu(main, "自定义报销")
            Click(uc, "CAddButton1")
            r = DirectCast(uc, QUANEREL.Common.ucExpenseSetting).ds.Tables(0).Select("EXPENSE_TYPE IS NULL")(0)
            r("EXPENSE_TYPE") = ExpName
            r("PARENT_ID") = "05"
            r("PRIVILEGE_ID") = "MW3"
            Click(uc, "CSaveButton1")
            RefreshMenu(main)
            Assert.Equal("系统设置", MenuNode(main, ModName).Parent.Text)
            Assert.Equal("财务管理", MenuNode(main, ExpName).Parent.Text)
            Assert.Equal("ucMyModual", OpenMenu(main, ModName).GetType.Name)
        End Using
    End Sub

    <Fact>
    Public Sub AnApprovalStepSavedAgainGetsItsPrivilegeAgain()
        CleanUp()
        ' Holds one count per round, read right after the step is saved.
        Dim held As New List(Of Integer)
        Using main = NewMain()
            Dim uc = OpenMenu(main, "司机报销")
            ' The first handler drives the dialog that the click on btnConfig opens, and every
            ' step up to f.Close runs inside it.
            Answering(Sub(f)
                          ' Each save raises a message box, which is answered OK so the click can
                          ' return.
                          Dim save = Sub() Answering(Sub(msg) msg.DialogResult = DialogResult.OK, Sub() Click(f, "CSaveButton1"))
                          Dim t = DirectCast(Ctl(Of CGridControl)(f, "grdData").DataSource, DataTable)
                          ' Each of the two rounds adds, saves, counts, deletes and saves. The
                          ' second round saves the same step again after its deletion, and that
                          ' save must grant the privilege once more.
                          For i = 1 To 2
                              Click(f, "CAddButton1")
                              ' 新增 appends, so the new step is the table's last row.
                              Dim r = t.Rows(t.Rows.Count - 1)
                              r("STATUS_NAME") = "测试步骤MW"
                              r("PRIVILEGE_ID") = "MW4"
                              save()
                              held.Add(Db("SELECT * FROM S_PRIVILEGE P JOIN S_STAFF_PRIVILEGE S ON S.PRIVILEGE_ID = P.PRIVILEGE_ID WHERE P.PRIVILEGE_ID = '0320MW4' AND S.STAFF_CODE = @p0", TMS.Model.UserInfo.userCode).Length)
                              ' Delete acts on the focused row, so the step just added is focused
                              ' first, with its table index used as the row handle.
                              DirectCast(Ctl(Of CGridControl)(f, "grdData").MainView, DevExpress.XtraGrid.Views.Grid.GridView).FocusedRowHandle = t.Rows.IndexOf(r)
                              Click(f, "CDeleteButton1")
                              save()
                          Next
                          ' Closing the dialog ends the handler, so Answering can return.
                          f.Close()
                      End Sub, Sub() Click(uc, "btnConfig"))
        End Using
        ' {1, 1} means that in each round the current user holds exactly one matching privilege
        ' row: it is neither lost after the deletion nor doubled.
        Assert.Equal({1, 1}, held)
    End Sub

    <Fact>
    Public Sub ClosingTheLastPageLeavesAnEmptyWindow()
        Using main = NewMain()
            Dim screen = OpenMenu(main, "客户合同")
            ' A click on 关闭 gives it the focus.
            screen.Controls.Find("CCloseButton1", True).Single().Focus()
            Click(screen, "CCloseButton1")
            ' The screen's own close button must remove its tab, and with the only page gone no
            ' tabs are left.
            Assert.Equal(0, main.Pages.TabCount)
        End Using
    End Sub

    Private Shared Sub RefreshMenu(main As QUANEREL.MainForm)
        ' Single throws unless the window has exactly one tool strip with exactly one item titled
        ' 刷新菜单.
        main.Controls.OfType(Of ToolStrip)().Single().Items.Cast(Of ToolStripItem)().Single(Function(i) i.Text = "刷新菜单").PerformClick()
    End Sub

    Private Shared Function MenuNode(main As QUANEREL.MainForm, name As String) As TreeNode
        ' Flatten walks nested nodes, so a row is found at any depth. Single throws on a missing
        ' or a duplicated name.
        Return StartTests.Flatten(main.MenuTree.Nodes).Single(Function(n) n.Text = name)
    End Function

    Private Shared Sub CleanUp()
        ' Every statement receives all three names as @p0..@p2, even those that use fewer. The
        ' privilege ids are fixed literals, one list for the staff links and the same list for the
        ' privileges.
        For Each q In {"DELETE FROM S_STATIC_SET WHERE REP_NAME = @p0", "DELETE FROM S_MODUAL_SET WHERE MODUAL_NAME = @p1", "DELETE FROM GRID_EXPENSE WHERE EXPENSE_TYPE = @p2",
                       "DELETE FROM GRID_BIZ_TYPE WHERE BIZ_TYPE IN (@p1, @p2, CONCAT(@p2, '-明细表'), CONCAT(@p2, '-添加明细'))", "DELETE FROM S_REPORT_SOURCE WHERE SOURCE_NAME = CONCAT('自定义报销-', @p2)",
                       "DELETE FROM S_APPROVE_CONFIG WHERE PRIVILEGE_ID = 'MW4'", "DELETE FROM S_STAFF_PRIVILEGE WHERE PRIVILEGE_ID IN ('90MW2', '80MW1', '80MW101', '90MW3', '90MW301', '90MW302', '90MW303', '0320MW4')",
                       "DELETE FROM S_PRIVILEGE WHERE PRIVILEGE_ID IN ('90MW2', '80MW1', '80MW101', '90MW3', '90MW301', '90MW302', '90MW303', '0320MW4')"}
            UIProxy.ExeSql(q, RepName, ModName, ExpName)
        Next
    End Sub

    ''' <summary>
    ''' xUnit makes a new instance for each test and disposes it afterwards, so these rows are
    ''' removed even when a test stops midway.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CleanUp()
    End Sub
End Class
