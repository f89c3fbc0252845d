' Shows the pre-list and transport job rows for one car in a grid; the caller sets carid and vin
' before showing, Load copies them into the text boxes and queries, and the first button reruns
' the query.
Imports System.Data
Imports System.Globalization
Imports QUANEREL.Common.CommonHelper
Imports TMS.Base
Public Class frmCarEdit2
    Public carid As String = ""
    Public vin As String = ""
    Private ds As DataSet
    ''' <summary>
    ''' Reruns the query from the carid field, not from the text box contents.
    ''' </summary>
    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        LoadData()
    End Sub

    Private Sub frmCarEdit2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        edtVin.Text = vin
        edtID.Text = carid
        LoadData()
    End Sub
    Sub LoadData()
        Dim id As Decimal
        ' A carid that is not a whole number, such as an empty string, leaves the grid unchanged.
        If Not Decimal.TryParse(carid, NumberStyles.Integer, CultureInfo.InvariantCulture, id) Then
            Return
        End If
        ' Only digits and a sign reach the SQL; for example, " 0045" becomes 45.
        Dim idText As String = id.ToString(CultureInfo.InvariantCulture)
        ' The (+) outer join keeps pre-list rows that have no job transaction, and the same id is
        ' matched against both car_id and vin_id.
        Dim sql As String = "select ifm_job_trans.create_by,ifm_job_trans.trans_date,ifm_job_trans.trans_no,ifm_job_trans.truck_no,ifm_job_trans.driver,ifm_job_trans.group_name,ifm_pre_list.seq_no,ifm_pre_list.TRANS_BY,ifm_pre_list.consignee,ifm_job_trans.truck_no,ifm_job_trans.trans_id,ifm_pre_list.pol,nvl(ifm_pre_list.pod,ifm_pre_list.del) del from ifm_job_trans,ifm_pre_list where ifm_pre_list.trans_id = ifm_job_trans.trans_id(+)  and (ifm_pre_list.car_id=" & idText & " or ifm_pre_list.vin_id = " & idText & ")"
        ds = GetDataBySql(sql, "IFM_PRE_LIST")
        grdList.DataSource = ds.Tables(0)
    End Sub

    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCloseButton1.Click
        Me.Close()
    End Sub
End Class
