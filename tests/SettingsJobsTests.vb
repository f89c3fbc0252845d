Imports DevExpress.XtraEditors
Imports TMS.GUI.Control
Imports TMS.GUI.LogixConnector
Imports Xunit

''' <summary>Settings jobs of the Common part from the menu: a custom claim's payment, the built-in search panels of
''' 查询设置, and 表格设置 → 高级's custom tables and fields with their comments.</summary>
Public Class SettingsJobsTests
    Implements IDisposable
    ''' <summary>
    ''' Name the custom-table tests record in GRID_NEW_TABLE; the database table they create, and
    ''' Dispose drops, is ZD_ followed by it, so ZD_SJTC.
    ''' </summary>
    Private Const Table As String = "SJTC"

    ''' <summary>添加明细 of a derived claim copies each of the 952 rows chosen once; 付款 (frmExpPay) on an approved claim
    ''' writes its ACC_TRADE row and the claim's TRADE_ID; 取消付款 undoes both.</summary>
    <Fact>
    Public Sub ACustomClaimIsPaidAndUnpaid()
        ' NewModule runs first because NewExpense's details are ZD_TCOM rows, and NewModule
        ' creates that table and its three rows.
        NewModule()
        NewExpense()
        ' Turns the expense NewExpense inserted (-9601) into the 派生 detail model, with its PAI_
        ' columns naming ZD_TCOM's ID, QTY and VIN.
        Assert.True(UIProxy.ExeSql("UPDATE GRID_EXPENSE SET DETAIL_MODEL = '派生', PAI_PK_ID = 'ID', PAI_KEY_ID = 'QTY', PAI_COPY = 'VIN' WHERE EXPENSE_ID = -9601"))
        ' The 添加明细 picker reads its query from the GRID_BIZ_TYPE row named after the expense plus
        ' -添加明细. That query lists only ZD_TCOM rows that no claim holds yet, and Dispose deletes
        ' the row by INTER_ID -9603.
        Assert.True(UIProxy.ExeSql("INSERT INTO GRID_BIZ_TYPE (INTER_ID, BIZ_TYPE, BIZ_SQL) VALUES (-9603, '" & ExpenseName & "-添加明细', 'SELECT ZD_TCOM.* FROM ZD_TCOM WHERE EXP_ID IS NULL')"))
        ' The always-false condition returns an empty table with ZD_TCOM's columns, ready for rows
        ' that UpdateDataSet then inserts.
        Dim src = UIProxy.GetDataSet("ZD_TCOM", " AND 1=0")
        ' This adds IDs -990001 to -990949 and VINs SJVIN1 to SJVIN949, with only the first two
        ' columns set, so EXP_ID stays null. Together with NewModule's three rows that makes 3 +
        ' 949 = 952 free rows.
        For i = 1 To 949 : src.Tables(0).Rows.Add(-990000 - i, "SJVIN" & i) : Next
        Assert.True(UIProxy.UpdateDataSet(src))
        ' These are set inside the dialog callbacks and read only after the main window is
        ' disposed.
        Dim id As String = "", paid As DataRow() = Nothing
        Using main = NewMain()
            Dim uc = OpenMenu(main, ExpenseName)
            ' The act, clicking CAddButton1, is the last argument; the claim form it opens is
            ' handed to this callback. The nested Answering calls answer the dialogs that form
            ' opens in turn.
            Answering(Sub(f)
                          id = DirectCast(f, QUANEREL.Common.frmMyExpense).expID
                          Answering(Sub(a)
                                        ' In the detail picker this searches, then clicks CButton1
                                        ' and confirms; the count right after shows the outcome.
                                        Click(a, "CSearchButton1") : Click(a, "CButton1") : Click(a, "CConfirmButton1")
                                    End Sub, Sub() Click(f, "btnAdd"))
                          ' Every free row must now carry this claim's EXP_ID once; a row skipped
                          ' or copied twice would move the count off 952.
                          Assert.Equal(952, CInt(Db("SELECT COUNT(*) FROM ZD_TCOM WHERE EXP_ID = @p0", id)(0)(0)))
                          Ctl(Of BaseEdit)(f, "edtEXP_FOR").EditValue = "差旅"
                          ' 80 is the amount the ACC_TRADE row is expected to carry after payment.
                          Ctl(Of BaseEdit)(f, "edtCHANGE_AMOUNT").EditValue = "80"
                          ' The claim is applied for and then approved, so payment is tried on an
                          ' approved claim.
                          Click(f, "btnApply")
                          Click(f, "btnApprove")
                          Answering(Sub(p)
                                        ' The pay number becomes the trade's TRADE_NO, which is
                                        ' checked after the window closes.
                                        Ctl(Of BaseEdit)(p, "edtPAY_NO").EditValue = "SJPAY1"
                                        Click(p, "CConfirmButton1")
                                    End Sub, Sub() Click(f, "btnPay"))
                          ' This is read between pay and unpay because unpay removes the trade
                          ' row. The join needs the claim's TRADE_ID and the trade's EXP_ID to
                          ' point at each other.
                          paid = Db("SELECT E.EXP_STATUS, T.AMOUNT, T.TRADE_NO, T.TRADE_TYPE FROM IFM_EXPENSE E, ACC_TRADE T WHERE E.TRADE_ID = T.TRADE_ID AND T.EXP_ID = E.EXP_ID AND E.EXP_ID = @p0", id)
                          ' Unpay asks for confirmation; setting DialogResult to Yes answers the
                          ' box and closes it.
                          Answering(Sub(m) m.DialogResult = DialogResult.Yes, Sub() Click(f, "btnUnpay"))
                          ' Closing the modal claim form lets the CAddButton1 click return.
                          f.Close()
                      End Sub, Sub() Click(uc, "CAddButton1"))
        End Using
        ' Single() fails unless exactly one joined row was read. The amount is formatted "0" so
        ' 80.00 compares as "80", and TRADE_TYPE carries the expense name, which is how Dispose
        ' finds the row.
        Assert.Equal({"已支付", "80", "SJPAY1", ExpenseName}, {paid.Single()(0).ToString, CDec(paid(0)(1)).ToString("0"), paid(0)(2).ToString, paid(0)(3).ToString})
        ' Once unpaid, the claim is back to 已审批 and its TRADE_ID is null, whose ToString is empty.
        Assert.Equal({"已审批", ""}, Db("SELECT EXP_STATUS, TRADE_ID FROM IFM_EXPENSE WHERE EXP_ID = @p0", id).Single().ItemArray.Select(Function(v) v.ToString))
        Assert.Empty(Db("SELECT * FROM ACC_TRADE WHERE EXP_ID = @p0", id))
    End Sub

    ''' <summary>查询设置 lists the built-in 单证回收; a field added to it there shows in 单证回收's search panel.</summary>
    <Fact>
    Public Sub ABuiltInSearchPanelGetsAFieldFromTheSearchSettings()
        ' The title is unique, and the Finally deletes its GRID_SEARCH row even when an assertion
        ' fails.
        Const title As String = "测试查询SJ"
        Try
            Using main = NewMain()
                Dim uc = OpenMenu(main, "查询设置")
                Dim type = Ctl(Of CComboBoxEdit)(uc, "edtType")
                Assert.Contains("单证回收", type.Properties.Items.Cast(Of Object).Select(Function(i) i.ToString))
                type.EditValue = "单证回收"
                Click(uc, "CAddButton1")
                ' Here the grid is bound to a DataView, so the new row is taken from its
                ' underlying table.
                Dim r = Last(DirectCast(Ctl(Of CGridControl)(uc, "grdData").DataSource, DataView).Table)
                r("SEARCH_TITLE") = title : r("SEARCH_TABLE") = "IFM_PRE_LIST" : r("SEARCH_FIELD") = "VIN"
                Click(uc, "CSaveButton1")
                ' The search panel is built when 单证回收 opens, which happens after the save.
                Dim panel = Ctl(Of FlowLayoutPanel)(OpenMenu(main, "单证回收"), "FlowLayoutPanel1")
                ' The search controls sit one level down, so the titles are looked for among the
                ' children of each panel child.
                Assert.Contains(title, panel.Controls.Cast(Of Control).SelectMany(Function(c) c.Controls.Cast(Of Control)).Select(Function(c) c.Text))
            End Using
        Finally
            UIProxy.ExeSql("DELETE FROM GRID_SEARCH WHERE SEARCH_TITLE = @p0", title)
        End Try
    End Sub

    ''' <summary>自定义表 新增 + 保存 records the table (GRID_NEW_TABLE) and creates ZD_ its name, its Chinese name as the table's comment.</summary>
    <Fact>
    Public Sub ACustomTableIsAdded()
        Using main = NewMain(), f = Advanced(main)
            Click(f, "CSearchButton5")
            Click(f, "CAddButton3")
            ' This grid is bound straight to a DataTable, unlike the DataView of 查询设置.
            Dim r = Last(DirectCast(Ctl(Of CGridControl)(f, "grdTable").DataSource, DataTable))
            r("TABLE_NAME") = Table : r("TABLE_CNAME") = "测试表SJ"
            Click(f, "CSaveButton4")
        End Using
        ' Saving gives the record a key, and an empty INTER_ID fails here.
        Assert.NotEqual("", Db("SELECT INTER_ID FROM GRID_NEW_TABLE WHERE TABLE_NAME = @p0", Table).Single()(0).ToString)
        ' The comment is read from information_schema in the current database, using the prefixed
        ' name.
        Assert.Equal("测试表SJ", Db("SELECT TABLE_COMMENT FROM information_schema.TABLES WHERE TABLE_SCHEMA = DATABASE() AND TABLE_NAME = @p0", "ZD_" & Table).Single()(0).ToString)
    End Sub

    ''' <summary>自定义字段 新增 + 确认 on a custom table adds the column with its name as the column's comment; a field code that is not a plain name is refused.</summary>
    <Fact>
    Public Sub ACustomFieldIsSavedWithItsComment()
        ' The table is created directly and then recorded in GRID_NEW_TABLE, so edtTableName
        ' offers it without going through 新增.
        Assert.True(UIProxy.ExeSql("CREATE TABLE ZD_" & Table & " (INTER_ID NUMBER(12) NOT NULL)"))
        Assert.True(UIProxy.ExeSql("INSERT INTO GRID_NEW_TABLE (TABLE_NAME, INTER_ID, TABLE_CNAME) VALUES (@p0, -3201, '测试表SJ')", Table))
        Using main = NewMain(), f = Advanced(main)
            Ctl(Of ImageComboBoxEdit)(f, "edtTableName").EditValue = "ZD_" & Table
            Click(f, "CAddButton2")
            Dim r = Last(DirectCast(Ctl(Of CGridControl)(f, "grdData4").DataSource, DataTable))
            ' This is a plain code with a length of 50, which is expected to come out as
            ' varchar(50).
            r("FIELD_CODE") = "SJ_NOTE" : r("FIELD_NAME") = "测试字段SJ" : r("FIELD_LENGTH") = 50
            Click(f, "btnNewConfirm")
            Click(f, "CAddButton2")
            r = Last(DirectCast(Ctl(Of CGridControl)(f, "grdData4").DataSource, DataTable))
            ' This code holds spaces and a comma, so it is not a plain name. The checks after the
            ' window closes show that no SJ_Y column appeared and that only the first field was
            ' recorded.
            r("FIELD_CODE") = "SJ_X VARCHAR(5), ADD SJ_Y" : r("FIELD_NAME") = "测试字段SJ" : r("FIELD_LENGTH") = 50
            ' The refusal shows a modal message, and closing it lets btnNewConfirm return.
            Answering(Sub(m) m.Close(), Sub() Click(f, "btnNewConfirm"))
        End Using
        Assert.Empty(Db("SELECT * FROM information_schema.COLUMNS WHERE TABLE_SCHEMA = DATABASE() AND TABLE_NAME = @p0 AND COLUMN_NAME = 'SJ_Y'", "ZD_" & Table))
        Assert.Single(Db("SELECT * FROM GRID_NEW_FIELD WHERE FIELD_TABLE = @p0", "ZD_" & Table))
        Dim c = Db("SELECT COLUMN_TYPE, COLUMN_COMMENT FROM information_schema.COLUMNS WHERE TABLE_SCHEMA = DATABASE() AND TABLE_NAME = @p0 AND COLUMN_NAME = 'SJ_NOTE'", "ZD_" & Table).Single()
        Assert.Equal({"varchar(50)", "测试字段SJ"}, {c(0).ToString, c(1).ToString})
    End Sub

    ''' <summary>The row a 新增 just added.</summary>
    Private Shared Function Last(t As DataTable) As DataRow
        ' The table needs at least one row; on an empty table the index is -1 and Rows throws.
        Return t.Rows(t.Rows.Count - 1)
    End Function

    ''' <summary>frmGridSetting as 表格设置's 高级 opens it.</summary>
    Private Shared Function Advanced(main As QUANEREL.MainForm) As QUANEREL.Common.frmGridSetting
        Dim uc = OpenMenu(main, "表格设置")
        ' The password field is filled before CButton1, whose click is expected to open
        ' frmGridSetting.
        Ctl(Of Control)(uc, "edtPwd").Text = "your-admin-password"
        Click(uc, "CButton1")
        ' Single fails when the click opened no frmGridSetting or when more than one is open.
        Return Application.OpenForms.OfType(Of QUANEREL.Common.frmGridSetting)().Single()
    End Function

    ''' <summary>
    ''' xUnit disposes each test's instance, so this runs after every test. The statements are not
    ''' asserted, so rows a test never made cause no failure, and CleanUp then removes the module
    ''' and expense rows.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' GRID_ORI is matched on REMARK 自定义- followed by the field name used in the custom-field
        ' test. ACC_TRADE rows are matched by TRADE_TYPE, which the payment test fills with the
        ' expense name.
        For Each q In {"DROP TABLE IF EXISTS ZD_" & Table, "DELETE FROM GRID_NEW_TABLE WHERE TABLE_NAME = '" & Table & "'", "DELETE FROM GRID_NEW_FIELD WHERE FIELD_TABLE = 'ZD_" & Table & "'",
                       "DELETE FROM GRID_ORI WHERE REMARK = '自定义-测试字段SJ'", "DELETE FROM ACC_TRADE WHERE TRADE_TYPE = '" & ExpenseName & "'", "DELETE FROM GRID_BIZ_TYPE WHERE INTER_ID = -9603"}
            UIProxy.ExeSql(q)
        Next
        CleanUp()
    End Sub
End Class
