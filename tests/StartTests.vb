Imports TMS.GUI.LogixConnector
Imports TMS.Model
Imports Xunit

Public Class StartTests
    <Fact>
    Public Sub MainWindowListsTheHeldScreensAndHostsOneUnderItsMenuName()
        ' A wrong staff code must fail to sign in, and signing in as ADMIN again leaves the
        ' admin's session in place afterwards.
        Assert.True(SignIn.Login("ADMIN"))
        Assert.False(SignIn.Login("nobody-here"))
        Assert.True(SignIn.Login("ADMIN"))
        Using main As New QUANEREL.MainForm()
            main.Show()
            ' Rows with a DLL_NAME are the screens; rows without one, such as the -审核 privileges,
            ' have no screen.
            Dim screens = UIProxy.GetDataSet("S_PRIVILEGE", " and DLL_NAME is not null").Tables(0).Rows.Cast(Of DataRow)().ToList()
            ' Only nodes whose Tag holds an S_PRIVILEGE row count here; nodes without a Tag are
            ' left out.
            Dim listed = Flatten(main.MenuTree.Nodes).Where(Function(n) n.Tag IsNot Nothing).Select(Function(n) CType(n.Tag, DataRow)("PRIVILEGE_ID").ToString()).ToList()
            ' Both sides are sorted, so every screen must be listed exactly once and nothing else
            ' may appear.
            Assert.Equal(screens.Select(Function(r) r("PRIVILEGE_ID").ToString()).OrderBy(Function(x) x), listed.OrderBy(Function(x) x))
            Dim row = screens.First(Function(r) r("CLASS_NAME").ToString() = "ucGMconfig")
            ' OpenScreen hosts the screen's control as the page's first child and titles the page
            ' with PRIVILEGE_NAME.
            Dim page = main.OpenScreen(row)
            Application.DoEvents()
            Assert.Equal(row("PRIVILEGE_NAME").ToString(), page.Text)
            Assert.Equal("ucGMconfig", page.Controls(0).GetType().Name)
        End Using
    End Sub

    <Fact>
    Public Sub AStaffWithoutAPrivilegeDoesNotSeeItsScreen()
        ' Deleting first means a run after a failed one starts with no t_limited rows.
        UIProxy.ExeSql("delete from S_STAFF_PRIVILEGE where STAFF_CODE='t_limited'")
        UIProxy.ExeSql("delete from S_STAFF where STAFF_CODE='t_limited'")
        UIProxy.ExeSql("insert into S_STAFF (STAFF_ID, STAFF_CODE, STAFF_NAME, TITLE) values (-9, 't_limited', '受限', '个人')")
        ' This grants the ucGMconfig privilege and its parent's, and nothing else.
        UIProxy.ExeSql("insert into S_STAFF_PRIVILEGE (STAFF_CODE, PRIVILEGE_ID) select 't_limited', PRIVILEGE_ID from S_PRIVILEGE where CLASS_NAME='ucGMconfig' or PRIVILEGE_ID in (select PARENT_PRIVILEGE_ID from S_PRIVILEGE where CLASS_NAME='ucGMconfig')")
        Assert.True(SignIn.Login("t_limited"))
        Assert.False(UserInfo.isAdminDataUser)
        Using main As New QUANEREL.MainForm()
            Dim listed = Flatten(main.MenuTree.Nodes).Where(Function(n) n.Tag IsNot Nothing).Select(Function(n) CType(n.Tag, DataRow)("CLASS_NAME").ToString()).ToList()
            Assert.Equal({"ucGMconfig"}, listed)
        End Using
    End Sub

    ''' <summary>
    ''' This is a preorder walk: each node comes first, then all nodes below it. TestHost.OpenMenu
    ''' uses it too.
    ''' </summary>
    Friend Shared Function Flatten(ByVal nodes As TreeNodeCollection) As IEnumerable(Of TreeNode)
        Return nodes.Cast(Of TreeNode)().SelectMany(Function(n) {n}.Concat(Flatten(n.Nodes)))
    End Function
End Class
