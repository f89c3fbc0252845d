' Loads the history of car edits, newest first, into a grid, with each row paired with its
' vehicle's VIN.
Imports TMS.GUI.LogixConnector

Public Class frmEditCarHis

    Dim ds As DataSet
   
    Private Sub frmEditCarHis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The comma join on CAR_ID is an inner join, so edit records with no matching IFM_PRE_LIST
        ' row are left out.
        Dim sql As String = "SELECT IFM_PRE_LIST.VIN,HIS_EDIT_CAR.* FROM IFM_PRE_LIST,HIS_EDIT_CAR WHERE IFM_PRE_LIST.CAR_ID=HIS_EDIT_CAR.CAR_ID ORDER BY HIS_EDIT_CAR.EDIT_DATE DESC"
        ds = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", sql)
        Me.grdHis.DataSource = ds.Tables(0)
    End Sub

    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCloseButton1.Click
        ' When the form is shown with ShowDialog, setting DialogResult closes it and returns
        ' Cancel to the caller.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
