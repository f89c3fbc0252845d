Imports System.Reflection
Imports TMS.GUI.Control
Imports TMS.GUI.LogixConnector
Imports TMS.Model

''' <summary>The main window: the menu from S_PRIVILEGE, each screen in a page whose Text is its menu name.</summary>
Public Class MainForm
    Inherits Form

    Public ReadOnly MenuTree As New TreeView With {.Dock = DockStyle.Left, .Width = 220}
    Public ReadOnly Pages As New TabControl With {.Dock = DockStyle.Fill}
    ''' <summary>An ID here opens a record screen (contracts, price projects) on that record; empty opens it on a new one.</summary>
    Public ReadOnly RecordID As New ToolStripTextBox With {.ToolTipText = "记录ID（留空为新建）", .AutoSize = False, .Width = 120}
    ' The command name with which each record screen starts a new record.
    Private Shared ReadOnly NewCommand As New Dictionary(Of String, String) From {{"ucContractDetail", "add"}, {"ucContractDetailAp", "add"}, {"ucNewAPedit", "new"}}

    Public Sub New()
        Text = "QUANEREL - " & UserInfo.userName
        ' Maximized; where no window manager maximizes it (Xvfb), it takes the screen's working area itself.
        StartPosition = FormStartPosition.Manual
        Bounds = Screen.PrimaryScreen.WorkingArea
        WindowState = FormWindowState.Maximized
        Dim bar As New ToolStrip
        bar.Items.Add("快捷派单", Nothing, Sub() QUANEREL.Freight.TmsHelper.quickNewTrans())
        ' The settings screens add privileges after sign-in: re-read the staff's before building the menu.
        bar.Items.Add("刷新菜单", Nothing, Sub()
                                           SignIn.Login(UserInfo.userCode)
                                           BuildMenu()
                                       End Sub)
        bar.Items.Add(New ToolStripLabel("记录ID"))
        bar.Items.Add(RecordID)
        Controls.Add(Pages)
        Controls.Add(New Splitter With {.Dock = DockStyle.Left})
        Controls.Add(MenuTree)
        Controls.Add(bar)
        AddHandler MenuTree.NodeMouseDoubleClick, Sub(s, e) If e.Node.Tag IsNot Nothing Then OpenScreen(CType(e.Node.Tag, DataRow), RecordID.Text.Trim())
        BuildMenu()
    End Sub

    ''' <summary>The menu tree: the groups and screens (rows with a DLL_NAME) of S_PRIVILEGE that the user holds.</summary>
    Public Sub BuildMenu()
        MenuTree.Nodes.Clear()
        Dim rows = UIProxy.GetDataSet("S_PRIVILEGE", " and (B_DISABLE is null or B_DISABLE=0) order by PRIVILEGE_ID").Tables(0).Rows.Cast(Of DataRow)().
            Where(Function(r) UserInfo.HasPrivilege(r("PRIVILEGE_ID").ToString())).ToList()
        Dim nodes = rows.ToDictionary(Function(r) r("PRIVILEGE_ID").ToString(), Function(r) New TreeNode(r("PRIVILEGE_NAME").ToString()) With {.Tag = If(r("DLL_NAME").ToString() = "", Nothing, r)})
        For Each r In rows
            Dim parent As TreeNode = Nothing
            If nodes.TryGetValue(r("PARENT_PRIVILEGE_ID").ToString(), parent) Then parent.Nodes.Add(nodes(r("PRIVILEGE_ID").ToString())) Else MenuTree.Nodes.Add(nodes(r("PRIVILEGE_ID").ToString()))
        Next
        For Each n In nodes.Values.Where(Function(x) Not HoldsScreen(x)).ToList()
            n.Remove()
        Next
        MenuTree.ExpandAll()
    End Sub

    Private Shared Function HoldsScreen(ByVal n As TreeNode) As Boolean
        Return n.Tag IsNot Nothing OrElse n.Nodes.Cast(Of TreeNode)().Any(AddressOf HoldsScreen)
    End Function

    ''' <summary>Opens the screen of a menu row (DLL_NAME + CLASS_NAME) in a new page titled PRIVILEGE_NAME; a record screen starts on recordID, or on a new record.</summary>
    Public Function OpenScreen(ByVal row As DataRow, Optional ByVal recordID As String = "") As TabPage
        Dim className As String = row("CLASS_NAME").ToString()
        Dim screenType As Type = Assembly.Load(row("DLL_NAME").ToString()).GetTypes().First(Function(t) t.Name = className OrElse t.FullName = className)
        Dim screen = CType(Activator.CreateInstance(screenType), Control)
        Dim page As New TabPage(row("PRIVILEGE_NAME").ToString())
        screen.Dock = DockStyle.Fill
        Dim uc = TryCast(screen, CUserControl)
        If uc IsNot Nothing Then
            If NewCommand.ContainsKey(screenType.Name) Then uc.LoadByJump(New JumpToModel With {.CommandName = If(recordID = "", NewCommand(screenType.Name), "edit"), .ID = recordID})
            AddHandler uc.PageCloseRequested, Sub(s, refresh)
                                                  ' Focus leaves the page first: Mono's TabControl would hand it on to itself while its selected index is past the end.
                                                  Pages.Focus()
                                                  Pages.TabPages.Remove(page)
                                                  page.Dispose()
                                              End Sub
        End If
        Pages.TabPages.Add(page)
        Pages.SelectedTab = page
        page.Controls.Add(screen)
        Return page
    End Function
End Class
