Imports QUANEREL.Common
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraCharts


Public Class frmSelectCar

    ''' <summary>
    ''' Holds the latest search result; each search replaces it, and its first table is bound to
    ''' grdTrans.
    ''' </summary>
    Dim ds As New DataSet
    ''' <summary>
    ''' Set only when a grid row is double-clicked, just before the dialog closes with OK, so the
    ''' caller can read the chosen row afterwards.
    ''' </summary>
    Public SelRow As DataRow

    Private Sub frmTruckStaff_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        CommonHelper.InitComboBoxEdit(Me)

    End Sub
    
    ''' <summary>
    ''' Builds a filter string of " AND ..." clauses from the search boxes and passes it to the
    ''' "Car"/"GetAllCarData" query.
    ''' </summary>
    Private Sub LoadData()
        Dim strCon As String = ""
        ' The VIN and transport-number filters apply only with at least 5 trimmed characters, so
        ' "1234" is ignored.
        If edtKeyword.Text.Trim.Length >= 5 Then
            strCon += " AND IFM_PRE_LIST.VIN LIKE '%" & edtKeyword.Text.Trim.Replace("'", "''") & "%'"
        End If
        If edtNo.Text.Trim.Length >= 5 Then
            strCon += " AND IFM_JOB_TRANS.TRANS_NO LIKE '%" & edtNo.Text.Trim.Replace("'", "''") & "%'"
        End If
        If edtDel.Text.Trim.Length > 0 Then
            strCon += " AND IFM_JOB_TRANS.DEL LIKE '%" & edtDel.Text.Trim.Replace("'", "''") & "%'"
        End If
       
        ' Customer and brand must match exactly, unlike the LIKE filters above; single quotes are
        ' doubled in every clause.
        If edtCustomer.Text.Trim.Length > 0 Then
            strCon += " AND IFM_PRE_LIST.CUSTOMER = '" & edtCustomer.Text.Trim.Replace("'", "''") & "'"
        End If
        If edtBrand.Text.Trim.Length > 0 Then
            strCon += " AND IFM_PRE_LIST.BRAND = '" & edtBrand.Text.Trim.Replace("'", "''") & "'"
        End If

        ' If no box qualifies, shows a message and leaves the grid unchanged.
        If strCon = "" Then
            MessageBox.Show("请至少用一个查询条件")
            Exit Sub
        End If

        ds = TMS.GUI.LogixConnector.UIProxy.ExecuteQuery("Car", "GetAllCarData", strCon)

        grdTrans.DataSource = ds.Tables(0)
    End Sub
    Private Sub grdTrans_DoubleClick(sender As Object, e As System.EventArgs) Handles grdTrans.DoubleClick
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(grdTrans)
        ' Double-clicks with no selected row do nothing.
        If dr Is Nothing Then Exit Sub

        SelRow = dr
        ' Setting DialogResult closes a form shown modally.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub


    Private Sub CSearchButton1_Click(sender As System.Object, e As System.EventArgs) Handles CSearchButton1.Click
        LoadData()
    End Sub
End Class
