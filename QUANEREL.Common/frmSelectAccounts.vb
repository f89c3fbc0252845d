Imports TMS.GUI.LogixConnector

''' <summary>
''' Lets the user pick one account from S_ACCOUNTS and returns its code, full name and short name to
''' the caller through properties. When the form loads, the search runs once with Limit and fills
''' the grid. Confirming or double-clicking copies the focused row into the return values and closes
''' the form with DialogResult.Yes. The clear button also returns Yes but empties all three values,
''' so callers must check the values and not only the result. Cancel returns No and leaves any
''' earlier values as they were.
''' </summary>
Public Class frmSelectAccounts

    '查询条件
    Private m_limit As String = String.Empty
    ''' <summary>
    ''' Limit is appended directly after "WHERE 1=1", so it must be empty or begin with a space and
    ''' a condition such as " AND ...".
    ''' </summary>
    Property Limit() As String
        Get
            Return m_limit
        End Get
        Set(ByVal value As String)
            m_limit = value
        End Set
    End Property
    '======================返回值：代码==========================
    Private m_accountsCode As String = String.Empty
    Property AccountsCode() As String
        Get
            Return m_accountsCode
        End Get
        Set(ByVal value As String)
            m_accountsCode = value
        End Set
    End Property
    '======================返回值：全称==========================
    Private m_accountsCname As String = String.Empty
    Property AccountsCname() As String
        Get
            Return m_accountsCname
        End Get
        Set(ByVal value As String)
            m_accountsCname = value
        End Set
    End Property

    Dim _accountsSName As String = ""
    Public Property AccountsSName() As String
        Get
            Return _accountsSName
        End Get
        Set(ByVal value As String)
            _accountsSName = value
        End Set
    End Property

    Dim ds As New DataSet

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        ds = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", _
                             "SELECT ACCOUNTS_CODE,ACCOUNTS_ENAME,ACCOUNTS_CNAME,ACCOUNTS_SNAME FROM S_ACCOUNTS WHERE 1=1" & m_limit)
        ' Each search replaces the grid's data, and these rows supply the columns that GetAccounts
        ' reads.
        gcAccounts.DataSource = ds.Tables(0)
    End Sub

    Private Sub btnConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfirm.Click
        GetAccounts()
    End Sub

    Private Sub gcAccounts_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcAccounts.DoubleClick
        GetAccounts()
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub

    Private Sub GetAccounts()
        ' If no row is focused, nothing is copied and the form stays open.
        Dim dr As DataRow = Me.gvAccounts.GetDataRow(Me.gvAccounts.FocusedRowHandle)
        If (dr Is Nothing) = False Then
            m_accountsCode = dr("ACCOUNTS_CODE").ToString
            m_accountsCname = dr("ACCOUNTS_CNAME").ToString
            Me.AccountsSName = dr("ACCOUNTS_SNAME").ToString
            Me.DialogResult = Windows.Forms.DialogResult.Yes
        End If
    End Sub

    Private Sub frmSelectAccounts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Passing Nothing works because the handler ignores sender and e.
        btnSearch_Click(Nothing, Nothing)
    End Sub

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        '返回值设置为空,并关闭窗体
        m_accountsCode = ""
        m_accountsCname = ""
        Me.AccountsSName = ""
        Me.DialogResult = Windows.Forms.DialogResult.Yes
    End Sub

    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub
End Class
