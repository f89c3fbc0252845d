Imports System.Reflection
Imports TMS.GUI.LogixConnector
Imports Xunit

''' <summary>Shared by the Common and framework tests: screens opened as the start's menu opens them, their
''' controls driven as the user does, and the settings rows of a custom module and a custom expense.</summary>
Friend Module TestHost
    ''' <summary>
    ''' The settings rows, privileges and cleanup statements are all keyed on these two names.
    ''' </summary>
    Friend Const ModuleName As String = "测试模块TC", ExpenseName As String = "测试报销TC"

    ''' <summary>A main window for the signed-in admin; the caller disposes it.</summary>
    Friend Function NewMain() As QUANEREL.MainForm
        ' Each window is built after a fresh admin sign-in, so what it lists does not depend on an
        ' earlier test's session.
        Assert.True(SignIn.Login("ADMIN"))
        Dim main As New QUANEREL.MainForm()
        ' The window is shown so it exists on screen and OpenScreen can host screens in it.
        main.Show()
        Return main
    End Function

    ''' <summary>Opens the menu row named name as a double click on it does; returns the screen.</summary>
    Friend Function OpenMenu(main As QUANEREL.MainForm, name As String) As Control
        ' Exactly one screen node must carry the name; a missing or repeated name fails here.
        Dim node = QUANEREL.Tests.StartTests.Flatten(main.MenuTree.Nodes).Single(Function(n) n.Tag IsNot Nothing AndAlso n.Text = name)
        Dim page = main.OpenScreen(CType(node.Tag, DataRow))
        ' This lets queued messages run so the screen finishes loading before its title is
        ' checked.
        Application.DoEvents()
        Assert.Equal(name, page.Text)
        ' It returns the hosted control rather than the page, so control names are looked up
        ' inside the screen.
        Return page.Controls(0)
    End Function

    ''' <summary>
    ''' The search covers all descendants. Single fails on a missing or repeated name, and
    ''' DirectCast fails on the wrong type.
    ''' </summary>
    Friend Function Ctl(Of T As Control)(parent As Control, name As String) As T
        Return DirectCast(parent.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>Clicks an enabled button as the user does.</summary>
    Friend Sub Click(parent As Control, name As String)
        Dim b = parent.Controls.Find(name, True).Single()
        ' A disabled button would not react to a user, so clicking one fails the test instead.
        Assert.True(b.Enabled, name & " is disabled")
        ' OnClick is protected on Control, so it is called through reflection. The call dispatches
        ' to the control's own override and works for any control, not only Button.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(b, New Object() {EventArgs.Empty})
        ' This runs the messages the click queued before the caller checks anything.
        Application.DoEvents()
    End Sub

    Friend Function Db(sql As String, ParamArray values() As Object) As DataRow()
        Return UIProxy.GetDataSetBySql(sql, values).Tables(0).Select()
    End Function

    ''' <summary>Runs act while a timer hands each modal dialog it opens, once, to answer; what answer throws
    ''' closes the dialog and fails the test.</summary>
    Friend Sub Answering(answer As Action(Of Form), act As Action)
        ' Forms that were already open before act are never answered.
        Dim seen = Application.OpenForms.Cast(Of Form)().ToList()
        Dim failed As Exception = Nothing
        ' A Windows Forms timer only ticks while messages are pumped, which the dialog's own modal
        ' loop does.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               ' This takes the first new visible modal form; adding it to seen
                               ' means each form is answered once.
                               Dim dlg = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) Not seen.Contains(x) AndAlso x.Visible AndAlso x.Modal)
                               If dlg Is Nothing Then Return
                               seen.Add(dlg)
                               ' An exception here would escape into the message loop, so it is
                               ' kept for later. The dialog is closed so that act can return.
                               Try
                                   answer(dlg)
                               Catch ex As Exception
                                   failed = ex
                                   dlg.Close()
                               End Try
                           End Sub
        t.Start()
        Try
            act()
        Finally
            ' Disposing in Finally stops the timer even when act throws.
            t.Dispose()
        End Try
        ' The exception is rethrown only after act returns, with the answer's exception kept as
        ' the inner one.
        If failed IsNot Nothing Then Throw New Exception("answering " & failed.Message, failed)
    End Sub

    ''' <summary>The texts of the alert toasts (ShowAlertMsg, ShowNormalMsg) now shown; closes them.</summary>
    Friend Function TakeAlerts() As List(Of String)
        ' Toasts are found by form name and their text by the lblMsg label. Closing them keeps a
        ' later call from reading them again.
        Dim toasts = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Name = "AlertToast").ToList()
        Dim texts = toasts.Select(Function(f) f.Controls.Find("lblMsg", True).Single().Text).ToList()
        toasts.ForEach(Sub(f) f.Close())
        Return texts
    End Function

    ''' <summary>A custom module as ucModualSetting records one (S_MODUAL_SET, its menu row 80T9 and review
    ''' privilege 80T901), its table ZD_TCOM with three rows, its grid settings and its search panel.
    ''' Rows: VIN1 (2 × 30, own), VIN2 (5 × 40, another user's, created ten days ago), VIN3 (locked).</summary>
    Friend Sub NewModule()
        ' This creates ZD_TCOM if it is missing, deletes what an earlier run left, then inserts
        ' the settings. GRID_CAR -9504 computes AMOUNT as [数量]*PRICE, and GRID_COLOR ties a 大于 100
        ' rule to it. With the rows below, VIN1 gives 2 × 30 = 60 and VIN2 gives 5 × 40 = 200.
        Dim ex = New String() {
            "CREATE TABLE IF NOT EXISTS ZD_TCOM (ID NUMBER(20) NOT NULL, VIN VARCHAR2(100), QTY NUMBER(10), PRICE NUMBER(10,2), AMOUNT NUMBER(12,2), CREATE_BY VARCHAR2(100), CREATE_DATE DATE, LOCK_BY VARCHAR2(100), LOCK_DATE DATE, EXP_ID VARCHAR2(100), CONSTRAINT ZD_TCOM_PK PRIMARY KEY (ID))",
            "DELETE FROM ZD_TCOM",
            "DELETE FROM S_MODUAL_SET WHERE MODUAL_ID = -9501",
            "DELETE FROM S_PRIVILEGE WHERE PRIVILEGE_ID IN ('80T9', '80T901')",
            "DELETE FROM S_STAFF_PRIVILEGE WHERE PRIVILEGE_ID IN ('80T9', '80T901')",
            "DELETE FROM GRID_BIZ_TYPE WHERE BIZ_TYPE = '" & ModuleName & "'",
            "DELETE FROM GRID_COLOR WHERE COL_ID IN (SELECT INTER_ID FROM GRID_CAR WHERE BIZ_TYPE = '" & ModuleName & "')",
            "DELETE FROM GRID_CAR WHERE BIZ_TYPE = '" & ModuleName & "'",
            "DELETE FROM GRID_SEARCH WHERE SEARCH_BIZ_CODE = '" & ModuleName & "'",
            "INSERT INTO S_MODUAL_SET (MODUAL_ID, MODUAL_NAME, PARENT_ID, PRIVILEGE_ID, TABLE_NAME, KEY_CODE, CREATE_BY_CODE, CREATE_DATE_CODE, EASY_CHECK, EASY_CHECK_DATE, CHECK_NAME, B_OWNER, B_AUTO_CAL, B_CHECK_SAVE) VALUES (-9501, '" & ModuleName & "', '08', 'T9', 'ZD_TCOM', 'ID', 'CREATE_BY', 'CREATE_DATE', 'LOCK_BY', 'LOCK_DATE', '锁定', 1, 1, 1)",
            "INSERT INTO S_PRIVILEGE VALUES ('80T9', '" & ModuleName & "', '08', 'QUANEREL.Common', 'ucMyModual', NULL, NULL)",
            "INSERT INTO S_PRIVILEGE VALUES ('80T901', '" & ModuleName & "-审核', '80T9', NULL, NULL, NULL, NULL)",
            "INSERT INTO GRID_BIZ_TYPE (INTER_ID, BIZ_TYPE, BIZ_SQL) VALUES (-9501, '" & ModuleName & "', 'SELECT ZD_TCOM.* FROM ZD_TCOM WHERE 1=1')",
            "INSERT INTO GRID_CAR (INTER_ID, BIZ_TYPE, COL_SEQ, COL_FIELD, COL_CAPTION, B_CHK_RPT) VALUES (-9501, '" & ModuleName & "', 1, 'VIN', '车架号', 1)",
            "INSERT INTO GRID_CAR (INTER_ID, BIZ_TYPE, COL_SEQ, COL_FIELD, COL_CAPTION) VALUES (-9502, '" & ModuleName & "', 2, 'QTY', '数量')",
            "INSERT INTO GRID_CAR (INTER_ID, BIZ_TYPE, COL_SEQ, COL_FIELD, COL_CAPTION) VALUES (-9503, '" & ModuleName & "', 3, 'PRICE', '单价')",
            "INSERT INTO GRID_CAR (INTER_ID, BIZ_TYPE, COL_SEQ, COL_FIELD, COL_CAPTION, CALC_MATH) VALUES (-9504, '" & ModuleName & "', 4, 'AMOUNT', '金额', '[数量]*PRICE')",
            "INSERT INTO GRID_CAR (INTER_ID, BIZ_TYPE, COL_SEQ, COL_FIELD, COL_CAPTION) VALUES (-9505, '" & ModuleName & "', 5, 'CREATE_BY', '创建人')",
            "INSERT INTO GRID_CAR (INTER_ID, BIZ_TYPE, COL_SEQ, COL_FIELD, COL_CAPTION) VALUES (-9506, '" & ModuleName & "', 6, 'LOCK_BY', '锁定人')",
            "INSERT INTO GRID_COLOR (INTER_ID, COL_ID, SEQ, STR1, VAL1, BK_COLOR) VALUES (-9501, -9504, 1, '大于', '100', '" & Color.Red.ToArgb() & "')",
            "INSERT INTO GRID_SEARCH (INTER_ID, SEARCH_BIZ_CODE, SEARCH_SEQ, SEARCH_TYPE, SEARCH_TITLE, SEARCH_TABLE, SEARCH_FIELD) VALUES (-9501, '" & ModuleName & "', 1, '文本', '车架号', 'ZD_TCOM', 'VIN')",
            "INSERT INTO GRID_SEARCH (INTER_ID, SEARCH_BIZ_CODE, SEARCH_SEQ, SEARCH_TYPE, SEARCH_TITLE, SEARCH_TABLE, SEARCH_FIELD) VALUES (-9502, '" & ModuleName & "', 2, '日期', '创建日期', 'ZD_TCOM', 'CREATE_DATE')"}
        ' Each statement is asserted with itself as the message, so a failing one is named in the
        ' failure.
        For Each q In ex
            Assert.True(UIProxy.ExeSql(q), q)
        Next
        ' This returns an empty table with ZD_TCOM's columns, ready to take the three rows.
        Dim t = UIProxy.GetDataSet("ZD_TCOM", " AND 1=0")
        ' The admin's STAFF_NAME, not the staff code, fills CREATE_BY and LOCK_BY, so the creator
        ' and locker are stored by name.
        Dim me0 = Db("SELECT STAFF_NAME FROM S_STAFF WHERE STAFF_CODE = 'ADMIN'")(0)(0)
        ' Values go by position: ID, VIN, QTY, PRICE, AMOUNT (left null), CREATE_BY, CREATE_DATE
        ' and, for the third row only, LOCK_BY.
        t.Tables(0).Rows.Add(-1, "TCVIN1", 2, 30, DBNull.Value, me0, Today)
        t.Tables(0).Rows.Add(-2, "TCVIN2", 5, 40, DBNull.Value, "其他人", Today.AddDays(-10))
        t.Tables(0).Rows.Add(-3, "TCVIN3", 1, 1, DBNull.Value, me0, Today, me0)
        Assert.True(UIProxy.UpdateDataSet(t))
    End Sub

    ''' <summary>A custom expense as ucExpenseSetting records one (GRID_EXPENSE, menu row 90T8 granted with its parent, privileges
    ''' 90T801 apply, 90T802 approve, 90T803 pay) whose details are ZD_TCOM rows (NewModule first).</summary>
    Friend Sub NewExpense()
        ' Leftovers of an earlier run are deleted first, including every 90T8 privilege and every
        ' claim of this expense type.
        For Each q In {
            "DELETE FROM GRID_EXPENSE WHERE EXPENSE_ID = -9601",
            "DELETE FROM IFM_EXPENSE WHERE EXP_TYPE = '" & ExpenseName & "'",
            "DELETE FROM S_PRIVILEGE WHERE PRIVILEGE_ID LIKE '90T8%'",
            "DELETE FROM S_STAFF_PRIVILEGE WHERE PRIVILEGE_ID LIKE '90T8%'",
            "DELETE FROM GRID_BIZ_TYPE WHERE BIZ_TYPE LIKE '" & ExpenseName & "%'",
            "INSERT INTO GRID_EXPENSE (EXPENSE_ID, EXPENSE_TYPE, PARENT_ID, PRIVILEGE_ID, PRE_NO, DETAIL_MODEL, ID_TABLE, ID_FIELD, KEY_ID) VALUES (-9601, '" & ExpenseName & "', '08', 'T8', 'TC', '关联', 'ZD_TCOM', 'EXP_ID', 'ID')",
            "INSERT INTO S_PRIVILEGE VALUES ('90T8', '" & ExpenseName & "', '08', 'QUANEREL.Common', 'ucMyExpense', NULL, NULL)",
            "INSERT INTO S_PRIVILEGE VALUES ('90T801', '" & ExpenseName & "-申请', '90T8', NULL, NULL, NULL, NULL)",
            "INSERT INTO S_PRIVILEGE VALUES ('90T802', '" & ExpenseName & "-审批', '90T8', NULL, NULL, NULL, NULL)",
            "INSERT INTO S_PRIVILEGE VALUES ('90T803', '" & ExpenseName & "-付款', '90T8', NULL, NULL, NULL, NULL)",
            "INSERT INTO GRID_BIZ_TYPE (INTER_ID, BIZ_TYPE, BIZ_SQL) VALUES (-9601, '" & ExpenseName & "', 'SELECT IFM_EXPENSE.* FROM IFM_EXPENSE WHERE 1=1')",
            "INSERT INTO GRID_BIZ_TYPE (INTER_ID, BIZ_TYPE, BIZ_SQL) VALUES (-9602, '" & ExpenseName & "-明细表', 'SELECT ZD_TCOM.* FROM ZD_TCOM WHERE 1=1')"}
            Assert.True(UIProxy.ExeSql(q), q)
        Next
    End Sub

    ''' <summary>Removes what NewModule, NewExpense and the tests inserted.</summary>
    Friend Sub CleanUp()
        ' The statements are not asserted, so rows already gone cause no failure. This also clears
        ' D_LOG rows logged against ZD_TCOM and any 90T7 privileges.
        For Each q In {"DROP TABLE IF EXISTS ZD_TCOM", "DELETE FROM S_MODUAL_SET WHERE MODUAL_ID = -9501", "DELETE FROM GRID_EXPENSE WHERE EXPENSE_ID = -9601",
                       "DELETE FROM IFM_EXPENSE WHERE EXP_TYPE = '" & ExpenseName & "'", "DELETE FROM D_LOG WHERE UPDATE_TABLE = 'ZD_TCOM'",
                       "DELETE FROM S_STAFF_PRIVILEGE WHERE PRIVILEGE_ID LIKE '80T9%' OR PRIVILEGE_ID LIKE '90T7%' OR PRIVILEGE_ID LIKE '90T8%'",
                       "DELETE FROM S_PRIVILEGE WHERE PRIVILEGE_ID LIKE '80T9%' OR PRIVILEGE_ID LIKE '90T7%' OR PRIVILEGE_ID LIKE '90T8%'",
                       "DELETE FROM GRID_COLOR WHERE INTER_ID = -9501", "DELETE FROM GRID_CAR WHERE BIZ_TYPE = '" & ModuleName & "'",
                       "DELETE FROM GRID_BIZ_TYPE WHERE INTER_ID IN (-9501, -9601, -9602)", "DELETE FROM GRID_SEARCH WHERE SEARCH_BIZ_CODE = '" & ModuleName & "'"}
            UIProxy.ExeSql(q)
        Next
    End Sub
End Module
