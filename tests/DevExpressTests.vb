Imports Xunit

''' <summary>Rules of the DevExpress stand-in that decide what a screen shows, through the screens that rely on them.</summary>
Public Class DevExpressTests

    ''' <summary>司机结算单's five summary grids (HorzScrollVisibility and VertScrollVisibility Never) show their one row under the
    ''' caption and header with no scroll bar, though their columns are wider than the grid; the detail list keeps its scroll bars.</summary>
    <Fact>
    Public Sub DriverSheetSummaryGridsShowTheirRowWithoutScrollBars()
        Using main = TestHost.NewMain()
            Dim uc = TestHost.OpenMenu(main, "司机结算圈")
            TestHost.Answering(Sub(f)
                                   Application.DoEvents()
                                   For Each name In {"grd1", "grdBX", "grd3", "grd4", "grd5"}
                                       Dim rows = TestHost.Ctl(Of Control)(f, name).Controls.OfType(Of DataGridView)().Single()
                                       Assert.Equal(ScrollBars.None, rows.ScrollBars)
                                       Assert.True(rows.Columns.Cast(Of DataGridViewColumn)().Sum(Function(c) c.Width) > rows.Width, name)
                                       Assert.True(rows.GetRowDisplayRectangle(0, True).Height >= rows.Font.Height, name & " row hidden")
                                   Next
                                   Assert.Equal(ScrollBars.Both, TestHost.Ctl(Of Control)(f, "grdList").Controls.OfType(Of DataGridView)().Single().ScrollBars)
                                   f.Close()
                               End Sub, Sub() TestHost.Click(uc, "CButton1"))
        End Using
    End Sub
End Class
