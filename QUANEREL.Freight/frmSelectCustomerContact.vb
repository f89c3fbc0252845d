' Lists the current user's contacts for the account named in sname. A double-click returns the
' chosen contact's name and mobile through selMan and selTel, with an OK result.
Imports TMS.GUI.LogixConnector
Imports TMS.Model

Public Class frmSelectCustomerContact
    Dim ds As New DataSet
    ''' <summary>
    ''' The caller sets this before showing the form. It becomes the window title and the key for
    ''' the account lookup.
    ''' </summary>
    Public sname As String
    Public selMan As String
    Public selTel As String

    Private Sub frmTruckStaff_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = sname
        LoadData()
    End Sub


    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        LoadData()
    End Sub

    Private Sub LoadData()

        ' Apostrophes are doubled so names that contain them stay valid in the SQL. rownum = 1
        ' keeps one account when several share the short name.
        ds = UIProxy.GetDataSet("S_ACCOUNTS_CONTACT", " AND ACCOUNTS_ID = (SELECT ACCOUNTS_ID FROM S_ACCOUNTS WHERE ACCOUNTS_SNAME= '" & Replace(sname, "'", "''") & "' and rownum = 1)  and create_by = '" & Replace(UserInfo.userName, "'", "''") & "'")

        Me.gcData.DataSource = ds.Tables(0)
    End Sub

    Private Sub gcData_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcData.DoubleClick
        Dim dr As DataRow = Common.CommonHelper.GetSelectDataRow(gcData)
        If dr Is Nothing Then
            Exit Sub
        End If
        selMan = dr.Item("name").ToString
        selTel = dr.Item("mobile").ToString
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
