''' <summary>
''' Presents text in an editor that the caller makes read-only or editable through TextReadonly,
''' filling it through ideaText before display and reading ideaText after. When the text is
''' editable, the confirm button sets DialogResult to OK; otherwise it simply closes the form.
''' </summary>
Public Class frmIdea2

    Public Property TextReadonly() As Boolean
        Get
            Return Me.edtText.Properties.ReadOnly
        End Get
        Set(ByVal value As Boolean)
            Me.edtText.Properties.ReadOnly = value
        End Set
    End Property

    Public Property ideaText() As String
        Get
            ' Reading trims leading and trailing whitespace, so text that is only blanks reads
            ' back as an empty string.
            Return Me.edtText.Text.Trim()
        End Get
        Set(ByVal value As String)
            Me.edtText.EditValue = value
        End Set
    End Property

    Private Sub CCloseButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CCloseButton1.Click
        Me.Close()
    End Sub

    Private Sub CConfirmButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click
        If Me.TextReadonly = False Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Else
            Me.Close()
        End If

    End Sub

    Private Sub frmIdea_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
