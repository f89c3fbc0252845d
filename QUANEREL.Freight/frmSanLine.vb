' Shows one car's transport legs as a stack of ucTransLine controls, one control per leg row. On
' load, LoadData fetches the car's IFM_PRE_LIST record by CarID and binds it to the form. loadLine
' then queries the leg rows for that vehicle, and if there are none it builds a default nine-step
' plan from the car record in memory. copyVin fills the fields that every generated leg shares.
' CarID must be set before the form loads, since both queries read it.
Imports TMS.GUI.LogixConnector
Imports TMS.Model

Public Class frmSanLine
    ''' <summary>
    ''' Concatenated without quotes into both SQL filters, so it is used there as a bare literal.
    ''' </summary>
    Public CarID As String = "" '用于查出传过来的IFM_PRE_LIST_ID
    Public ds As DataSet
    ''' <summary>
    ''' Read once when the form is created; copyVin stamps it into CUSTOMER on every generated leg.
    ''' </summary>
    Private myGroup As String = COMMON.CommonHelper.GetGmConfig(COMMON.GmConfig.MyGroup)

    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        ' Commits each line control's pending edit before its bound row is checked.
        For Each CC As ucTransLine In Me.FlowLayoutPanel1.Controls
            CC.EndEdit()
            If CC.myDataRow("TRANS_ID").ToString <> "" OrElse CC.myDataRow("DEL").ToString = "" OrElse (CC.myDataRow("TRANS_BY").ToString = "" AndAlso CC.myDataRow("GROUP_NAME").ToString = "") Then

            Else

            End If
        Next

    End Sub

    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCloseButton1.Click
        Me.Close()
    End Sub

    Private Sub frmSanLine_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Combo boxes are set up before LoadData binds values into them.
        COMMON.CommonHelper.InitComboBoxEdit(Me)
        Call LoadData()
    End Sub

    Private Sub LoadData()
        ' ds must be filled before loadLine runs, because the default plan copies from its first
        ' row.
        ds = UIProxy.GetDataSet("IFM_PRE_LIST", " AND CAR_ID=" & CarID)
        BindFields(Me, ds)
        loadLine()
    End Sub
    Private Sub loadLine()
        ' Clearing first keeps a reload from stacking a second set of controls.
        Me.FlowLayoutPanel1.Controls.Clear()
        ' The outer join keeps legs that have no transport job. Rows whose CAR_ID equals the
        ' VIN_ID are left out, so the car's own record does not show as a leg.
        Dim sql As String = "SELECT ifm_job_trans.trans_no,ifm_job_trans.group_name,ifm_job_trans.truck_no,ifm_job_trans.driver,ifm_pre_list.* from ifm_pre_list,ifm_job_trans where ifm_Pre_list.trans_id = ifm_job_trans.trans_id(+) and ifm_Pre_list.VIN_ID=" & CarID & " and ifm_Pre_list.VIN_ID<>ifm_Pre_list.CAR_ID  order by ifm_Pre_list.seq_no "

        Dim dt As DataTable
        dt = COMMON.CommonHelper.GetDataBySql(sql, "IFM_PRE_LIST").Tables(0)

        Dim row As DataRow
        ' With no legs yet, nine rows numbered 1 to 9 are built from the car record. This needs ds
        ' to hold at least one row, or Rows(0) raises.
        If dt.Rows.Count = 0 Then
            '用CarID在pre_list中找举例。
            Dim firstRow = ds.Tables(0).Rows(0)
            '装车
            row = dt.NewRow()
            ' Every generated row takes its CAR_ID from its own UIProxy.GetPKID call.
            row("CAR_ID") = UIProxy.GetPKID
            row("SEQ_NO") = 1
            copyVin(row, firstRow)
            row("POL") = firstRow("POL")
            row("POL_CONTACT") = firstRow("POL_CONTACT")
            row("FROM_CITY") = firstRow("FROM_CITY")
            ' Both DEL and TO_CITY of step 1 are the car's FROM_CITY, so pick-up starts and ends
            ' in the origin city.
            row("DEL") = firstRow("FROM_CITY")
            row("TO_CITY") = firstRow("FROM_CITY")
            row("EXC_TYPE") = "提车"
            dt.Rows.Add(row)
            '从仓库到目的地
            Dim row1 = dt.NewRow()
            row1("CAR_ID") = UIProxy.GetPKID
            row1("SEQ_NO") = 2
            copyVin(row1, firstRow)
            row1("POL") = firstRow("POL")
            row1("FROM_CITY") = firstRow("FROM_CITY")
            ' Step 2 runs from the car's FROM_CITY to its TO_CITY.
            row1("DEL") = firstRow("TO_CITY")
            row1("TO_CITY") = firstRow("TO_CITY")
            row1("EXC_TYPE") = "运输"
            dt.Rows.Add(row1)
            '到达DEL
            Dim row2 = dt.NewRow()
            ' Steps 3 to 8 carry only the shared vehicle fields and leave route and EXC_TYPE
            ' blank.
            row2("CAR_ID") = UIProxy.GetPKID
            row2("SEQ_NO") = 3
            copyVin(row2, firstRow)
            dt.Rows.Add(row2)
            Dim row3 = dt.NewRow()
            row3("CAR_ID") = UIProxy.GetPKID
            row3("SEQ_NO") = 4
            copyVin(row3, firstRow)
            dt.Rows.Add(row3)
            Dim row4 = dt.NewRow()
            row4("CAR_ID") = UIProxy.GetPKID
            row4("SEQ_NO") = 5
            copyVin(row4, firstRow)
            dt.Rows.Add(row4)
            Dim row5 = dt.NewRow()
            row5("CAR_ID") = UIProxy.GetPKID
            row5("SEQ_NO") = 6
            copyVin(row5, firstRow)
            dt.Rows.Add(row5)
            Dim row6 = dt.NewRow()
            row6("CAR_ID") = UIProxy.GetPKID
            row6("SEQ_NO") = 7
            copyVin(row6, firstRow)
            dt.Rows.Add(row6)
            Dim row7 = dt.NewRow()
            row7("CAR_ID") = UIProxy.GetPKID
            row7("SEQ_NO") = 8
            copyVin(row7, firstRow)
            dt.Rows.Add(row7)
            Dim row8 = dt.NewRow()
            row8("CAR_ID") = UIProxy.GetPKID
            row8("SEQ_NO") = 9
            copyVin(row8, firstRow)
            '送车
            row8("POL") = firstRow("DEL")
            row8("FROM_CITY") = firstRow("TO_CITY")
            row8("DEL") = firstRow("DEL")
            row8("TO_CITY") = firstRow("TO_CITY")
            row8("EXC_TYPE") = "送车"
            dt.Rows.Add(row8)
        Else

        End If


        For Each RR As DataRow In dt.Rows
            Dim UC As New ucTransLine
            ' The control gets the DataRow object itself, so the control and dt share the same
            ' row.
            UC.myDataRow = RR
            FlowLayoutPanel1.Controls.Add(UC)
        Next
    End Sub
    Private Sub copyVin(ByVal newRow As DataRow, ByVal rowCar As DataRow)
        ' CUSTOMER comes from the configured group, not the car row, while CREATE_BY and
        ' CREATE_DATE come from the current user and the app server clock.
        newRow("CUSTOMER") = myGroup
        newRow("BRAND") = rowCar.Item("BRAND")
        newRow("CAR_MODEL") = rowCar.Item("CAR_MODEL")
        newRow("VIN") = rowCar.Item("VIN")
        newRow("VIN_ID") = rowCar.Item("VIN_ID")
        newRow("KEYS") = rowCar.Item("KEYS")
        newRow("SP_REMARK") = rowCar.Item("SP_REMARK")
        newRow("CAR_PRICE") = rowCar.Item("CAR_PRICE")
        newRow("ORDER_DATE") = rowCar.Item("ORDER_DATE")
        newRow("CREATE_BY") = UserInfo.userName
        newRow("CREATE_DATE") = UIProxy.GetAppServerDateTime()
    End Sub
End Class
