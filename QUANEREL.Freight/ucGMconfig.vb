' Edits two configuration tables through UIProxy: grdData shows GM_CONFIG rows where b_hide is
' null, and grdPreList shows GM_CONFIG_DDCOL rows. Both load together on Load and reload on their
' own refresh buttons. Rows are added or deleted in memory, and each save button writes its
' DataSet back, accepting changes only when the update succeeds.
Imports QUANEREL.Common
Imports TMS.GUI.LogixConnector

Public Class ucGMconfig
    ''' <summary>
    ''' Each reload replaces these DataSets and rebinds the grid, so unsaved edits are dropped.
    ''' </summary>
    Dim ds, ds2 As DataSet
    Private Sub CRefreshButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CRefreshButton1.Click
        LoadData1()
    End Sub

    Private Sub CButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton4.Click
        LoadData2()
    End Sub

    Private Sub LoadData1()
        ds = UIProxy.GetDataSet("GM_CONFIG", " and b_hide is null ")
        Me.grdData.DataSource = ds.Tables(0)
    End Sub

    Private Sub LoadData2()
        ds2 = UIProxy.GetDataSet("GM_CONFIG_DDCOL", "  ")
        Me.grdPreList.DataSource = ds2.Tables(0)
    End Sub

    Private Sub ucGMconfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call LoadData1()
        Call LoadData2()
    End Sub

    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        If UIProxy.UpdateDataSet(ds) Then
            ' Accepting only after a successful update keeps failed edits pending for another
            ' save.
            ds.AcceptChanges()
            ShowNormalMsg("保存成功")
        End If
    End Sub

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        Dim dr As DataRow = ds2.Tables(0).NewRow
        dr("INTER_ID") = UIProxy.GetPKID
        ds2.Tables(0).Rows.Add(dr)
    End Sub

    Private Sub CButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton2.Click
        Dim dr As DataRow = GetSelectDataRow(Me.grdPreList)
        If dr Is Nothing Then
            Return
        End If

        ' Delete only marks the row; the database row goes when CButton3 saves ds2.
        dr.Delete()
    End Sub

    Private Sub CButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton3.Click
        If UIProxy.UpdateDataSet(ds2) Then
            ds2.AcceptChanges()
            ShowNormalMsg("保存成功")
        End If
    End Sub

    Private Sub CButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim ff As New frmHuiConfig
        ff.ShowDialog()

    End Sub
End Class
