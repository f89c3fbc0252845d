''' <summary>
''' Modal colour picker. Each colour button stores its arVinColor in selColor and sets DialogResult
''' to OK, which closes a form opened with ShowDialog. Cancel sets DialogResult to Cancel and leaves
''' selColor unchanged, so callers should read selColor only after OK.
''' </summary>
Public Class frmColorSelect
    Public selColor As arVinColor
    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        DialogResult = DialogResult.Cancel
    End Sub


    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        selColor = arVinColor.blue
        DialogResult = DialogResult.OK
    End Sub

    Private Sub CButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton2.Click
        selColor = arVinColor.green
        DialogResult = DialogResult.OK
    End Sub


    ''' <summary>
    ''' Button numbers do not follow the colour order: CButton3 is red, CButton4 is purple and
    ''' CButton5 is orange.
    ''' </summary>
    Private Sub CButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton5.Click
        selColor = arVinColor.orange
        DialogResult = DialogResult.OK
    End Sub

    Private Sub CButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton3.Click
        selColor = arVinColor.red
        DialogResult = DialogResult.OK
    End Sub

    Private Sub CButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton4.Click
        selColor = arVinColor.purple
        DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' CButton6 is the only button that picks white.
    ''' </summary>
    Private Sub CButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton6.Click
        selColor = arVinColor.white
        DialogResult = DialogResult.OK
    End Sub
End Class
