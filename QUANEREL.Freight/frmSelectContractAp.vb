' Shows contracts loaded with the filter " AND AR_AP =1", lists the rules of the focused contract
' in a second grid, and returns a double-clicked contract row through SelRow. The caller should
' read SelRow only after the dialog returns OK.
Imports System.Data
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports TMS.GUI.LogixConnector
Imports System.Web.Script.Serialization
Imports DevExpress.XtraGrid.Views.Grid
Imports QUANEREL.Common

Public Class frmSelectContractAp
    Dim ds As New DataSet
    ''' <summary>
    ''' Stays Nothing unless a row is double-clicked.
    ''' </summary>
    Public SelRow As DataRow

    Private Sub frmTruckStaff_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        LoadData()
    End Sub

    Private Sub LoadData()
        Dim rtn As DataSet = UIProxy.GetDataSet("S_CONTRACT", " AND AR_AP =1")
        grdList.DataSource = rtn.Tables(0)
    End Sub

    Private Sub grdTrans_DoubleClick(sender As Object, e As System.EventArgs) Handles grdList.DoubleClick

        Dim dr As DataRow = CommonHelper.GetSelectDataRow(grdList)
        If dr Is Nothing Then
            Return
        End If
        SelRow = dr
        ' Setting DialogResult closes a modally shown form, so the caller gets OK and SelRow
        ' together.
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    Private Sub CButton1_Click(sender As System.Object, e As System.EventArgs) Handles CButton1.Click
        Call LoadData()
    End Sub

   
    Private Sub grvData_FocusedRowChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles grvData.FocusedRowChanged
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(grdList)
        If dr Is Nothing Then
            grdRule.DataSource = Nothing
            Return
        End If
        Dim ContractId As String = dr("CONTRACT_ID").ToString
        Dim contractIdValue As Decimal
        ' Only a parsed number goes into the filter, and a non-numeric or empty id clears the rule
        ' grid; for example, "12" gives " AND CONTRACT_ID =12".
        If Not Decimal.TryParse(ContractId, Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, contractIdValue) Then
            grdRule.DataSource = Nothing
            Return
        End If
        Dim conditon As String = " AND CONTRACT_ID =" & contractIdValue.ToString(Globalization.CultureInfo.InvariantCulture)
        Dim rtn As DataTable = UIProxy.GetDataSet("s_contract_rule", conditon).Tables(0)
        grdRule.DataSource = rtn
    End Sub
  

End Class
