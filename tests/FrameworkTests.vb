Imports DevExpress.XtraEditors
Imports TMS.GUI.Control
Imports TMS.Model
Imports Xunit

''' <summary>The framework's rules the screens rest on: BindFields (an expense form, frmMyExpense, opened by
''' 新增 of its ucMyExpense), the search panel's sLimit (a custom module's panel) and HasPrivilege.</summary>
Public Class FrameworkTests
    Implements IDisposable

    <Fact>
    Public Sub AnExpenseSavesWhatItsEditorsHoldAndShowsWhatTheSaveComputed()
        ' `id` and `shown` are filled inside the form handler and read only after the main form is
        ' disposed, so they are declared outside the `Using` block.
        Dim id As String = "", shown As Object = Nothing
        NewModule()
        NewExpense()
        Using main = NewMain()
            Dim uc = OpenMenu(main, ExpenseName)
            ' `Answering` gets the handler for the form first and the action that opens it second;
            ' here the handler runs on the expense form that clicking `CAddButton1` opens.
            Answering(Sub(f)
                          Ctl(Of BaseEdit)(f, "edtEXP_FOR").EditValue = "差旅"
                          Ctl(Of BaseEdit)(f, "edtCHANGE_AMOUNT").EditValue = "50"
                          ' `CTextEdit11` is read only after the save, so the assertion on `shown`
                          ' checks what the save wrote back: 50 typed into `edtCHANGE_AMOUNT` must
                          ' show as 50.
                          Click(f, "CSaveButton1")
                          shown = Ctl(Of BaseEdit)(f, "CTextEdit11").EditValue
                          ' The new record's ID is taken from the form before `Close`, since the
                          ' database check after the `Using` block finds the row by it.
                          id = DirectCast(f, QUANEREL.Common.frmMyExpense).expID
                          f.Close()
                      End Sub, Sub() Click(uc, "CAddButton1"))
        End Using
        Dim exp = Db("SELECT EXP_FOR, EXP_AMOUNT, APPLY_BY FROM IFM_EXPENSE WHERE EXP_ID = @p0", id)(0)
        Assert.Equal("差旅", exp("EXP_FOR").ToString)
        Assert.Equal(50.0, CDbl(exp("EXP_AMOUNT")))
        ' `APPLY_BY` was never typed in the form, so this checks that saving fills it with the
        ' signed-in user.
        Assert.Equal(UserInfo.userName, exp("APPLY_BY").ToString)
        Assert.Equal(50.0, CDbl(shown))
    End Sub

    <Fact>
    Public Sub AnExpenseOffersWhatTheUsersPrivilegesAllow()
        ' Both flags start `True`, opposite to the expected values, so the test fails if the
        ' handler never ran.
        Dim applyEnabled As Boolean = True, changeReadOnly As Boolean = True
        NewModule()
        NewExpense()
        Using main = NewMain()
            Dim uc = OpenMenu(main, ExpenseName)
            ' The privilege is removed after the screen opens but before the form does, so only
            ' the form's own privilege check sees the change.
            UserInfo.Privileges.Remove("90T801")
            Answering(Sub(f)
                          applyEnabled = Ctl(Of Control)(f, "btnApply").Enabled
                          changeReadOnly = Ctl(Of BaseEdit)(f, "edtCHANGE_AMOUNT").Properties.ReadOnly
                          f.Close()
                      End Sub, Sub() Click(uc, "CAddButton1"))
        End Using
        Assert.False(applyEnabled)
        Assert.False(changeReadOnly)
    End Sub

    <Fact>
    Public Sub TheSearchPanelNarrowsAModulesRowsAndResetsToAll()
        NewModule()
        Using main = NewMain()
            Dim uc = OpenMenu(main, ModuleName)
            ' Each call clicks search again and sorts the VINs, so it reflects the criteria set
            ' just before and doesn't depend on row order.
            Dim vins = Function()
                           Click(uc, "CSearchButton1")
                           Return DirectCast(Ctl(Of CGridControl)(uc, "grdList").DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) r("VIN").ToString).OrderBy(Function(v) v).ToArray()
                       End Function
            Ctl(Of BaseEdit)(uc, "edtValue").EditValue = "VIN2"
            Assert.Equal({"TCVIN2"}, vins())
            Ctl(Of BaseEdit)(uc, "edtValue").EditValue = "TCVIN"
            ' With `TCVIN` as the value and yesterday as the start date, `TCVIN2` is expected to
            ' fall out, leaving `TCVIN1` and `TCVIN3`.
            Ctl(Of BaseEdit)(uc, "edtFrom").EditValue = Today.AddDays(-1)
            Assert.Equal({"TCVIN1", "TCVIN3"}, vins())
            Click(uc, "CResetButton1")
            Assert.Equal({"TCVIN1", "TCVIN2", "TCVIN3"}, vins())
        End Using
    End Sub

    ''' <summary>
    ''' xUnit makes a new instance of the class for each test and disposes it, so `CleanUp` runs
    ''' after every test, passed or failed.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CleanUp()
    End Sub
End Class
