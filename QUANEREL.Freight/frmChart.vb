''' <summary>
''' Shows a two-series chart set up by the caller, who must assign the public fields before the form
''' loads. On load, each series gets its argument column, value column, name and visibility from
''' those fields; then the DataTable is bound and the first title's text is set.
''' </summary>
Public Class frmChart
    Public s0arg As String = ""
    Public s1arg As String = ""
    Public s0val As String = ""
    Public s1val As String = ""
    Public s0name As String = ""
    Public s1name As String = ""

    Public dt As DataTable
    Public title As String = ""
    Public b_s1 As Boolean = True
    Public b_s0 As Boolean = True
    Private Sub frmChart_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' Needs the designer chart to have at least two series and one title, and the column names
        ' must exist in dt.
        ChartControl1.Series(0).ArgumentDataMember = s0arg
        ChartControl1.Series(1).ArgumentDataMember = s1arg
        ChartControl1.Series(0).ValueDataMembers.AddRange(New String() {s0val})
        ChartControl1.Series(1).ValueDataMembers.AddRange(New String() {s1val})
        ChartControl1.Series(0).Name = s0name
        ChartControl1.Series(1).Name = s1name
        ChartControl1.Series(0).Visible = b_s0
        ChartControl1.Series(1).Visible = b_s1
        ChartControl1.DataSource = dt
        ChartControl1.Titles(0).Text = title
    End Sub

End Class
