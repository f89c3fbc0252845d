''' <summary>
''' Lets a caller show text in an editor, either read-only or open for entry, by setting
''' TextReadonly and ideaText before showing it and reading ideaText back afterwards. Confirming
''' editable text returns DialogResult OK, while confirming read-only text only closes the form.
''' </summary>
Public Class frmIdea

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
            ' Surrounding whitespace is trimmed on read, so text set with padding comes back
            ' shorter.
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
