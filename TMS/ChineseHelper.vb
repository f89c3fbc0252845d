Namespace TMS.GUI.LogixConnector

    Public NotInheritable Class ChineseHelper
        ' First GB2312 code of each pinyin initial among the level-1 hanzi (B0A1-D7F9, sorted by pinyin).
        Private Shared ReadOnly Starts As Integer() = {&HB0A1, &HB0C5, &HB2C1, &HB4EE, &HB6EA, &HB7A2, &HB8C1, &HB9FE, &HBBF7, &HBFA6, &HC0AC, &HC2E8, &HC4C3, &HC5B6, &HC5BE, &HC6DA, &HC8BB, &HC8F6, &HCBFA, &HCDDA, &HCEF4, &HD1B9, &HD4D1}
        Private Const Letters As String = "ABCDEFGHJKLMNOPQRSTWXYZ"

        Private Sub New()
        End Sub

        ''' <summary>Pinyin initials of a Chinese string, upper case ("沪宁" → "HN"). ASCII letters and digits
        ''' are kept (letters upper-cased); other characters are dropped.</summary>
        Public Shared Function GetChineseSpell(ByVal s As String) As String
            If String.IsNullOrEmpty(s) Then Return ""
            Dim gb As Text.Encoding = Text.Encoding.GetEncoding(936)
            Dim sb As New Text.StringBuilder
            For Each ch As Char In s
                If AscW(ch) < 128 Then
                    If Char.IsLetterOrDigit(ch) Then sb.Append(Char.ToUpperInvariant(ch))
                    Continue For
                End If
                Dim b As Byte() = gb.GetBytes(New Char() {ch})
                If b.Length <> 2 Then Continue For
                Dim code As Integer = CInt(b(0)) * 256 + b(1)
                If code < Starts(0) OrElse code > &HD7F9 Then Continue For
                For i As Integer = Starts.Length - 1 To 0 Step -1
                    If code >= Starts(i) Then sb.Append(Letters(i)) : Exit For
                Next
            Next
            Return sb.ToString
        End Function
    End Class

End Namespace
