' Shows a modal date prompt with a caller-supplied caption, label and preset date; confirming
' stores the editor's value in the public result field, or DBNull when cleared, while cancelling
' leaves result unset.
Imports DevExpress.XtraEditors

Public Class frmGetDate
    Public result As Object
    Public Sub New(ByVal title As String, ByVal lblText As String, ByVal defaultDate As Date)

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        Me.Text = title
        Me.lblText.Text = lblText
        edtDate.EditValue = defaultDate
    End Sub

    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click
        If edtDate.EditValue Is Nothing Then
            result = DBNull.Value
        Else
            result = edtDate.EditValue
        End If
        ' Setting DialogResult closes the form when shown modally, so callers read result only
        ' after OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
