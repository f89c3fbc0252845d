' Lets the user pick a contract from a grid and returns it through SelRow. LoadData fills the
' contract grid, filtered by the checkbox. Moving focus in that grid loads the focused contract's
' rules into a second grid, and a double-click sets SelRow and returns OK.
Imports QUANEREL.Common
Imports TMS.GUI.Control
Imports DevExpress.XtraGrid.Views.Generic
Imports TMS.GUI.LogixConnector
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports TMS.GUI

Public Class frmSelectContract
    Dim ds As New DataSet
    Public SelRow As DataRow

    Private Sub frmTruckStaff_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadData()
    End Sub
    Private Sub LoadData()


        ' When checked, every contract with AR_AP = 0 is listed; otherwise only those where the
        ' database's current time lies strictly between begin_date and end_date, or where b_new is
        ' 1.
        If chkGuoqi.Checked Then

            Dim da = UIProxy.GetDataSet("S_CONTRACT", " AND AR_AP =0  ")
            grdList.DataSource = da.Tables(0)
        Else
            Dim da = UIProxy.GetDataSet("S_CONTRACT", " AND AR_AP =0 and ((sysdate>begin_date and sysdate<end_date) or b_new = 1)")
            grdList.DataSource = da.Tables(0)
        End If


    End Sub

    Private Sub grdTrans_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdList.DoubleClick
        Dim rowdata As DataRow
        rowdata = CommonHelper.GetSelectDataRow(grdList)
        If rowdata Is Nothing Then
            Return
        End If
        ' SelRow is filled before DialogResult is set, so it is ready when ShowDialog returns OK.
        Me.SelRow = rowdata
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        LoadData()
    End Sub

    Private Sub grvData_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles grvData.FocusedRowChanged
        Dim x_dr_head As DataRow = CommonHelper.GetSelectDataRow(grdList)
        If x_dr_head Is Nothing Then
            grdRule.DataSource = Nothing
            Return
        End If

        Dim contract_id As String = x_dr_head.Item("CONTRACT_ID").ToString()

        Dim contractIdValue As Long
        ' Only a value that parses as a Long goes into the filter text; an empty or non-numeric
        ' CONTRACT_ID clears the rule grid.
        If Not Long.TryParse(contract_id, contractIdValue) Then
            grdRule.DataSource = Nothing
            Return
        End If

        Dim dt = UIProxy.GetDataSet("s_contract_rule", " AND CONTRACT_ID =" & contractIdValue.ToString()).Tables(0)
        grdRule.DataSource = dt


    End Sub

    Private Sub CCheckEdit1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGuoqi.CheckedChanged
        LoadData()
    End Sub
End Class
