Imports TMS.GUI.LogixConnector
Public Class frmVinLog
    Dim ds As DataSet
    ''' <summary>
    ''' Set before the form loads: the text goes straight inside the CAR_ID in (...) filter, so it
    ''' must be a comma-separated id list.
    ''' </summary>
    Public carids As String = ""
    Private Sub CRefreshButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CRefreshButton1.Click
        ' Reruns the same query as form load, giving fresh rows ordered by update_date.
        ds = UIProxy.GetDataSet("D_LOG_VIN", " and CAR_ID in (" + carids + ") order by update_date")
        grdData.DataSource = ds.Tables(0)
    End Sub

    Private Sub frmChaoqi_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ds = UIProxy.GetDataSet("D_LOG_VIN", " and CAR_ID in (" + carids + ") order by update_date")
        grdData.DataSource = ds.Tables(0)
    End Sub

    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCloseButton1.Click
        Me.Close()
    End Sub

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        ' Marks every row currently loaded in ds as read.
        For Each r As DataRow In ds.Tables(0).Rows
            r("B_READ") = 1
        Next
        ' Success commits the row states locally; failure reverts the B_READ flags to their loaded
        ' values.
        If UIProxy.UpdateDataSet(ds) Then
            ds.AcceptChanges()
        Else
            ds.RejectChanges()
        End If
    End Sub
End Class
