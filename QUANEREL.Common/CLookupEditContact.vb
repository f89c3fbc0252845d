Imports TMS.GUI.LogixConnector
Imports TMS.GUI.Control
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports System.Windows.Forms

''' <summary>
''' Contact lookup whose list is reloaded whenever the account selected in another LookUpEdit
''' changes.
''' </summary>
Public Class CLookupEditContact
    Inherits CLookupEdit

#Region "2. 该控件特殊处理的地方"
    ''' <summary>
    ''' Must name a LookUpEdit among the parent's direct children. The cast in OnCreateControl
    ''' throws if the named control is another type.
    ''' </summary>
    Private _MapControlName As String

    <System.ComponentModel.Browsable(True)> _
    Public Property MapControlName() As String
        Get

            Return _MapControlName
        End Get
        Set(ByVal value As String)
            _MapControlName = value
        End Set
    End Property

#End Region

#Region "3. 零用系统设置的初始控件属性， 在这夹实现， 请勿更动！"

#End Region

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        ' Runs the parameterless constructor first, so InitializeComponent executes before the
        ' container registers this component.
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        If (container IsNot Nothing) Then
            container.Add(Me)
        End If

    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'This call is required by the Designer.
        InitializeComponent()

    End Sub

    '----------------------------------------------------------------------
    ' 控件加载时的初始设置
    ' 这个函数只需要在特定情况下被重载： Friend Overrides Sub OnCreateControl()
    '----------------------------------------------------------------------
    Protected Overrides Sub OnCreateControl()     ' 加载时载入初始设置
        MyBase.OnCreateControl()
        ' The popup width is set even in the designer. The handler wiring below is skipped there.
        Me.Properties.PopupWidth = 500
        If Me.IsDesignMode Then
            Exit Sub
        End If
        '映射控件绑定值改变事件
        For Each c As Control In Me.Parent.Controls
            ' Only the first direct child with the matching name is wired. If none matches, the
            ' list is never loaded and stays empty.
            If c.Name = MapControlName Then
                AddHandler CType(c, LookUpEdit).EditValueChanged, AddressOf MapControlEditValueChanged
                Exit For
            End If
        Next

    End Sub

    ''' <summary>
    ''' Rebuilds the columns and data source from scratch for the account now held by the sender.
    ''' </summary>
    Private Sub MapControlEditValueChanged(sender As System.Object, e As System.EventArgs)
        ' Clearing is needed because columns are added again below. Without it, each account
        ' change would append a duplicate set of five columns.
        Me.Properties.Columns.Clear()
        '载入数据集
        Dim ds As DataSet = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", "SELECT NAME AS 联系人,TEL AS 固定电话,MOBILE AS 移动电话,EMAIL AS 电子邮件,ADDRESS AS 地址 FROM S_ACCOUNTS_CONTACT WHERE ACCOUNTS_ID=(SELECT ACCOUNTS_ID FROM S_ACCOUNTS WHERE ACCOUNTS_CODE='" & System.Convert.ToString(CType(sender, LookUpEdit).EditValue).Replace("'", "''") & "')")
        For Each col As DataColumn In ds.Tables(0).Columns
            Dim col_lookup As New LookUpColumnInfo(col.ColumnName, col.ColumnName)
            Me.Properties.Columns.Add(col_lookup)
        Next
        Me.Properties.DataSource = ds.Tables(0)
        MyBase.EnterMoveNextControl = True       '回车放弃下拉之后，直接移到下一个控件

        ' These display settings are reapplied on every reload. They have the same values each
        ' time, so repeating them changes nothing.
        MyBase.Properties.NullText = ""
        MyBase.Properties.ImmediatePopup = True
        MyBase.Properties.SearchMode = SearchMode.OnlyInPopup
        MyBase.Properties.TextEditStyle = TextEditStyles.Standard
        MyBase.Properties.DropDownRows = 20
        ' By default the contact name itself is the edit value, not an id. Two contacts with the
        ' same name are therefore indistinguishable.
        If MyBase.Properties.ValueMember = "" Then
            MyBase.Properties.ValueMember = "联系人"
        Else
            MyBase.Properties.ValueMember = MyBase.Properties.ValueMember
        End If
        If MyBase.Properties.DisplayMember = "" Then
            MyBase.Properties.DisplayMember = "联系人"

        Else
            MyBase.Properties.DisplayMember = MyBase.Properties.DisplayMember
        End If
        ' Incremental search matches against the contact name column.
        MyBase.Properties.AutoSearchColumnIndex = 0

    End Sub

End Class
