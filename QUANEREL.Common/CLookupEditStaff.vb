Imports TMS.GUI.LogixConnector
Imports TMS.GUI.Control
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports System.Windows.Forms


''' <summary>
''' Staff lookup filled once from S_STAFF, with the code as the value and the name as the display
''' text by default.
''' </summary>
Public Class CLookupEditStaff
    Inherits CLookupEdit

#Region "2. 该控件特殊处理的地方"

    ''' <summary>
    ''' Raw SQL appended after "WHERE 1=1 ", so it must start with a connective such as "AND ...".
    ''' Empty or Nothing returns all staff.
    ''' </summary>
    Private _LimitStr As String

    <System.ComponentModel.Browsable(True)> _
    Public Property LimitStr() As String
        Get

            Return _LimitStr
        End Get
        Set(ByVal value As String)
            _LimitStr = value
        End Set
    End Property

#End Region

    '----------------------------------------------------------------------
    ' 控件加载时的初始设置
    ' 这个函数只需要在特定情况下被重载： Friend Overrides Sub OnCreateControl()
    '----------------------------------------------------------------------
    Protected Overrides Sub OnCreateControl()     ' 加载时载入初始设置
        MyBase.OnCreateControl()
        ' Everything after this check, including the popup settings, runs only at run time.
        If Me.IsDesignMode Then
            Exit Sub
        End If
        '载入数据集
        Dim ds As DataSet = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", "SELECT STAFF_CODE AS 员工代码,STAFF_NAME AS 员工姓名 FROM S_STAFF WHERE 1=1 " & LimitStr)
        ' Creates one popup column per result column, with the caption taken from the field alias.
        For Each col As DataColumn In ds.Tables(0).Columns
            Dim col_lookup As New LookUpColumnInfo(col.ColumnName, col.ColumnName)
            Me.Properties.Columns.Add(col_lookup)
        Next

        Me.Properties.DataSource = ds.Tables(0)
        MyBase.EnterMoveNextControl = True       '回车放弃下拉之后，直接移到下一个控件

        MyBase.Properties.NullText = ""
        MyBase.Properties.ImmediatePopup = True
        MyBase.Properties.SearchMode = SearchMode.OnlyInPopup
        MyBase.Properties.TextEditStyle = TextEditStyles.Standard
        MyBase.Properties.DropDownRows = 20
        ' The code column is used as the value only when no ValueMember was set before creation.
        If MyBase.Properties.ValueMember = "" Then
            MyBase.Properties.ValueMember = "员工代码"
        Else
            MyBase.Properties.ValueMember = MyBase.Properties.ValueMember
        End If
        If MyBase.Properties.DisplayMember = "" Then
            ' The name column is shown by default unless a DisplayMember was already set.
            MyBase.Properties.DisplayMember = "员工姓名"

        Else
            MyBase.Properties.DisplayMember = MyBase.Properties.DisplayMember
        End If
        ' Typing searches the first column, the staff code.
        MyBase.Properties.AutoSearchColumnIndex = 0


    End Sub

End Class
