' Dialog for choosing a user name that the caller presets and reads through SelectedUser; the
' buttons set DialogResult, which the caller checks first.
Imports QUANEREL.Common

Public Class frmSelectUser

    Private Sub frmSelectUser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CommonHelper.InitComboBoxEdit(Me)
    End Sub

    ''' <summary>
    ''' Backed only by edtUser's text, so a value set before showing appears in the box.
    ''' </summary>
    Public Property SelectedUser() As String
        Get
            Return edtUser.Text
        End Get
        Set(ByVal value As String)
            edtUser.Text = value
        End Set
    End Property

    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click
        ' Setting DialogResult closes a modally shown form.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
