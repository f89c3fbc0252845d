''' <summary>
''' Dialog that collects a pasted list of entries and copies the raw text into list on confirm. The
''' confirm button accepts the text only when every trimmed line holds at least five characters;
''' otherwise the dialog shows a warning and stays open.
''' </summary>
Public Class frmCopyCar
    Public list As String = ""
    Public NorNo As String = ""
    Public dsp As DataSet
    Public peibanID As String

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        edtList.EditValue = ""
    End Sub

    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click
        list = edtList.Text

        Dim ok As Boolean = True
        ' Splits on carriage return only; the line feed of a CRLF pair stays at the start of the
        ' next item, and Trim removes it. Empty text yields one empty item, so it is rejected, as
        ' is a blank trailing line: "AB12345\r\nXY" fails on "XY" (length 2).
        For Each item As String In list.Split(ChrW(13))
            If item.Trim.Length < 5 Then
                ok = False
                MessageBox.Show("车架号至少5位")
                Exit For
            End If
        Next

        ' Leaving DialogResult unset on failure keeps the modal dialog open for correction.
        If ok Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If

    End Sub

    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmCopyCar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        edtList.EditValue = ""
    End Sub
End Class
