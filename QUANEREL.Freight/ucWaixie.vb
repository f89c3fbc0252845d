' A grid control that lists rows loaded by BizHelper.GetWaixieList and offers add, edit and delete
' through frmWaixie and BizHelper. Each change path ends in RefreshData, which reloads the shared
' dt and rebinds the grid.
Imports QUANEREL.Common
Imports TMS.GUI.Control
Imports TMS.GUI
Imports TMS.Base
Imports TMS.Model
Imports TMS.GUI.LogixConnector


Public Class ucWaixie

    ''' <summary>
    ''' Handed to BizHelper.GetWaixieList on every refresh, then set as the grid's data source.
    ''' </summary>
    Public dt As DataTable

    Private Sub CSearchButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSearchButton1.Click
        Me.RefreshData()
    End Sub

    Public Sub RefreshData()
        BizHelper.GetWaixieList(dt)
        Me.grdData.DataSource = dt
    End Sub

    Private Sub CAddButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAddButton1.Click
        Using frmWaixie As New frmWaixie
            If frmWaixie.ShowDialog = Windows.Forms.DialogResult.OK Then
                RefreshData()
            End If
        End Using

    End Sub

    Private Sub CDeleteButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CDeleteButton1.Click
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(grdData)
        ' With no selected row, neither the prompt nor the delete happens.
        If dr Is Nothing Then Exit Sub

        If MessageBox.Show("要删除外协单位：" & dr("WAIXIE_NAME").ToString & "？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            ' The row is deleted by its ID column as text, so the grid reloads afterwards to drop
            ' it.
            BizHelper.DeleteWaixie(dr("ID").ToString)
            RefreshData()
        End If
    End Sub

    Private Sub CEditButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CEditButton1.Click
        EditRow()
    End Sub

    Private Sub grdData_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdData.DoubleClick
        EditRow()
    End Sub

    ''' <summary>
    ''' Double-click and the edit button share this method, which copies the selected row's columns
    ''' into the dialog fields.
    ''' </summary>
    Public Sub EditRow()
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(grdData)
        If dr Is Nothing Then Exit Sub

        Dim frm As New frmWaixie
        frm.edtID.Text = dr("ID").ToString
        frm.edtMan.Text = dr("WAIXIE_MAN").ToString
        frm.edtMobile.Text = dr("WAIXIE_MOBILE").ToString
        frm.edtWaixieName.Text = dr("WAIXIE_NAME").ToString
        frm.edtPwd.Text = dr("PWD").ToString
        frm.chkDisable.EditValue = dr("B_DISABLE").ToString
        frm.ShowDialog()
        frm.Dispose()
        ' Unlike add, this reloads whatever the dialog returned, even on cancel.
        RefreshData()
    End Sub

    ''' <summary>
    ''' Fills the grid once when the control first loads.
    ''' </summary>
    Private Sub ucWaixie_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        RefreshData()
    End Sub
End Class
