''' <summary>
''' Edits one record in a form: a link fills the key box with a random 6-character key, and saving
''' checks for a name, an 11-character mobile entry and a key before calling BizHelper. An empty ID
''' box means add, and the returned ID is written back, so a later save updates that record instead
''' of adding again.
''' </summary>
Public Class frmWaixie
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim rnd As New System.Security.Cryptography.RNGCryptoServiceProvider
        Dim chars As String = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz"
        Dim bytes(0) As Byte
        Dim key As New System.Text.StringBuilder
        ' Gives a 6-character key of letters and digits, which fits edtPwd's 6-character limit.
        ' Bytes of 248 or more are skipped so that each character is equally likely.
        Do While key.Length < 6
            rnd.GetBytes(bytes)
            ' 248 is 4 × 62, so each of the 62 characters comes from exactly four byte values; for
            ' example, byte 70 gives 70 Mod 62 = 8, the character "8".
            If bytes(0) < 248 Then key.Append(chars(bytes(0) Mod 62))
        Loop
        Me.edtPwd.Text = key.ToString()
    End Sub

    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        If Me.edtWaixieName.Text.Trim = "" Then
            MessageBox.Show("外协名称必填！")
            Exit Sub
        End If

        If Me.edtMobile.Text.Trim.Length <> 11 Then
            MessageBox.Show("联系人手机号必须填写11位有效手机号码！（用于平台发送短信通知）")
            Exit Sub
        End If

        If Me.edtPwd.Text.Trim = "" Then
            MessageBox.Show("密钥必填！")
            Exit Sub
        End If

        Dim sDisable As String = ""
        If Me.chkDisable.Checked = True Then
            sDisable = "1"
        Else
            sDisable = "0"
        End If

        If Me.edtID.Text = "" Then
            Me.edtID.Text = BizHelper.AddWaixie(Me.edtWaixieName.Text, Me.edtMobile.Text, Me.edtPwd.Text, Me.edtMan.Text, sDisable)
        Else
            BizHelper.UpdateWaixie(Me.edtID.Text, Me.edtWaixieName.Text, Me.edtMobile.Text, Me.edtPwd.Text, Me.edtMan.Text, sDisable)
        End If
    End Sub

    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCloseButton1.Click
        ' Closing only sets DialogResult to OK, whether or not anything was saved.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub frmWaixie_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
