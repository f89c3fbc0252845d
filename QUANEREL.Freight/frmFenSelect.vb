' A dialog for choosing a segment for one car. The user either picks an existing segment from the
' grid, which the load and refresh handlers fill by the car's id, or ticks a checkbox, which fills
' the POL and DEL fields from the caller's row. The caller must set row and carid before showing
' the form. When the user clicks a grid row, its CAR_ID is kept in selID.
Imports TMS.GUI.LogixConnector
Imports TMS.GUI.Control
Imports QUANEREL.Common
Public Class frmFenSelect
    Public row As DataRow
    Public carid As String
    Dim ds As DataSet
    Public selID As String 'CAR_ID
    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCloseButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click

        ' Confirm is allowed only when a grid row has been picked or at least one checkbox is
        ' ticked.
        If selID = "" AndAlso chk1.Checked = False AndAlso chk2.Checked = False AndAlso chk3.Checked = False AndAlso chkAll.Checked = False Then
            MessageBox.Show("没选择分段")
            Return

        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' All four checkboxes share this handler. The checks run in order, so later ones win: with
    ''' chk1 and chk3 both ticked, POL ends up empty and DEL comes from row.
    ''' </summary>
    Private Sub chkAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAll.CheckedChanged, chk3.CheckedChanged, chk2.CheckedChanged, chk1.CheckedChanged
        lbl.Text = ""
        If chkAll.Checked Then
            edtPol.Text = row.Item("POL").ToString
            edtDel.Text = row.Item("DEL").ToString
        End If

        If chk1.Checked Then
            edtPol.Text = row.Item("POL").ToString
            edtDel.Text = ""
        End If

        If chk2.Checked Then
            edtPol.Text = row.Item("POL").ToString
            edtDel.Text = row.Item("DEL").ToString
        End If

        If chk3.Checked Then
            edtPol.Text = ""
            edtDel.Text = row.Item("DEL").ToString
        End If



    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        edtSpRemark.Text = "代收运费" & row.Item("UNIT_RATE").ToString
    End Sub

    Private Sub frmFenSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RefreshList()


    End Sub

    Private Sub CRefreshButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CRefreshButton1.Click

        RefreshList()
    End Sub

    Private Sub RefreshList()
        ' Single quotes in carid are doubled before it goes into the filter text, and a carid of
        ' Nothing is treated as an empty string.
        ds = UIProxy.GetDataSet("IFM_PRE_LIST", " AND PARENT_ID IS NOT NULL AND VIN_ID = '" & If(carid, "").Replace("'", "''") & "' ")
        grdList.DataSource = ds.Tables(0)
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged

    End Sub

    Private Sub grdList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdList.Click
        ' This local row hides the form's row field inside this method.
        Dim row As DataRow
        row = CommonHelper.GetSelectDataRow(grdList)
        If row Is Nothing Then Return
        ' Each uncheck fires chkAll_CheckedChanged, which clears lbl, so the label must be set
        ' after these lines.
        chk1.Checked = False
        chk2.Checked = False
        chk3.Checked = False
        chkAll.Checked = False
        selID = row.Item("CAR_ID").ToString
        lbl.Text = "已选择分段 " & row.Item("POL").ToString & " - " & row.Item("DEL").ToString
    End Sub
End Class
