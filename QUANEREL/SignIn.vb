' Plain sign-in stand-in: a staff code (S_STAFF.STAFF_CODE), no password.
Imports TMS.GUI.LogixConnector
Imports TMS.Model

Public Module SignIn
    ''' <summary>Asks for a staff code in a small dialog; "" when cancelled.</summary>
    Public Function Ask() As String
        Using f As New Form With {.Text = "登录", .FormBorderStyle = FormBorderStyle.FixedDialog, .StartPosition = FormStartPosition.CenterScreen, .ClientSize = New Size(260, 70)}
            Dim edt As New TextBox With {.Left = 10, .Top = 10, .Width = 240}
            Dim ok As New Button With {.Text = "登录", .Left = 170, .Top = 38, .DialogResult = DialogResult.OK}
            f.Controls.AddRange({edt, ok})
            f.AcceptButton = ok
            Return If(f.ShowDialog() = DialogResult.OK, edt.Text.Trim(), "")
        End Using
    End Function

    ''' <summary>Fills UserInfo from S_STAFF and the privileges the staff holds (S_STAFF_PRIVILEGE); False when there is no such staff.</summary>
    Public Function Login(ByVal staffCode As String) As Boolean
        Dim staff As DataTable = UIProxy.GetDataSetBySql("SELECT * FROM S_STAFF WHERE STAFF_CODE=@p0", staffCode).Tables(0)
        If staff.Rows.Count = 0 Then Return False
        UserInfo.userCode = staffCode
        UserInfo.userName = staff.Rows(0)("STAFF_NAME").ToString()
        UserInfo.isAdminDataUser = staff.Rows(0)("TITLE").ToString() = "全部"
        UserInfo.Privileges.Clear()
        For Each r As DataRow In UIProxy.GetDataSetBySql("SELECT PRIVILEGE_ID FROM S_STAFF_PRIVILEGE WHERE STAFF_CODE=@p0", staffCode).Tables(0).Rows
            UserInfo.Privileges.Add(r("PRIVILEGE_ID").ToString())
        Next
        Return True
    End Function
End Module
