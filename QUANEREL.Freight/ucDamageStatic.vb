' Builds damage statistics for a date range chosen on the control and shows them in seven grids. A
' refresh disables the button and hands LoadData and BindData to a BkWorker. LoadData turns the
' date controls into SQL filter text, resets the shared DataSet and runs seven queries, each
' merging one table named T1 to T7. BindData then binds those tables by name to their grids, so it
' must run only after LoadData has filled the DataSet.
Imports TMS.GUI.Control
Imports TMS.Base
Imports TMS.Model
Imports TMS.GUI.LogixConnector
Imports System.Web.UI.WebControls
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports System.Web.HttpUtility
Public Class ucDamageStatic

    Private Sub RunLoadData()
        ' Only BindData re-enables the button, so a second refresh cannot start while one is
        ' loading.
        btnRefresh.Enabled = False

        Dim bw As BkWorker = New BkWorker(Me)
        Try
            ' LoadData runs on BkWorkerToDo and BindData on BkWorkerInvoke; they share data
            ' through the fields below, not through parameters.
            AddHandler bw.BkWorkerToDo, AddressOf LoadData
            AddHandler bw.BkWorkerInvoke, AddressOf BindData
            bw.Start()
        Finally
            bw = Nothing
        End Try
    End Sub
    Private ds As DataSet
    ''' <summary>
    ''' Filter on the damage date, appended after a WHERE clause; empty means no date limit.
    ''' </summary>
    Private slimist As String = ""
    ''' <summary>
    ''' Same filter aimed at the transport date, used for counts taken from pre-list and transport
    ''' rows.
    ''' </summary>
    Private slimitTrans As String = ""
    Public Sub LoadData()
        slimist = ""
        If edtDateFrom.Text <> "" Then
            slimist += " AND TO_CHAR(IFM_DAMAGE.DAMAGE_DATE,'yyyy-MM-dd')>='" & edtDateFrom.DateTime.ToString("yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture) & "'"
        End If
        ' The upper bound applies only while chkTo is checked, so a date left in edtDateTo is
        ' otherwise ignored.
        If chkTo.Checked And edtDateTo.Text <> "" Then
            slimist += " AND TO_CHAR(IFM_DAMAGE.DAMAGE_DATE,'yyyy-MM-dd')<='" & edtDateTo.DateTime.ToString("yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture) & "' "
        End If
        ' Built by text replacement, so it relies on slimist naming the column exactly as above
        ' and must follow both conditions.
        slimitTrans = slimist.Replace("IFM_DAMAGE.DAMAGE_DATE", "IFM_JOB_TRANS.TRANS_DATE")
        ' A fresh DataSet stops the previous refresh's rows from merging into the new results.
        ds = New DataSet()
        Call GetData1()
        Call GetData12()
        Call GetData21()
        Call GetData22()
        Call GetData31()
        Call GetData32()
        Call GetDataBaoxian()
    End Sub

    Public Sub BindData()
        grd1.DataSource = ds.Tables("T1")
        grd12.DataSource = ds.Tables("T2")
        grd21.DataSource = ds.Tables("T3")
        grd22.DataSource = ds.Tables("T4")
        grd31.DataSource = ds.Tables("T5")
        grd32.DataSource = ds.Tables("T6")
        grdBaoxian.DataSource = ds.Tables("T7")
        btnRefresh.Enabled = True
    End Sub
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        Call RunLoadData()
    End Sub

    Private Sub GetData1()
        Dim dtData As DataTable
        Dim sql As String = ""

        sql += "select apply_by A1,COUNT(*) A2,SUM(HUIKUAN_ALL) A3,SUM(BAOXIAN_AMOUNT) A5, "
        sql += "SUM(DRIVER_AMOUNT) A6, SUM(OTHER_AMOUNT) A7 from ifm_damage WHERE 1=1     " & slimist
        sql += "       GROUP BY apply_by                                            "

        dtData = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", sql).Tables(0)
        dtData.TableName = "T1"
        ds.Merge(dtData)
    End Sub
    Private Sub GetData12()
        Dim dtData As DataTable
        Dim sql As String = ""

        sql += "select ZEREN A0,COUNT(*) A1,SUM(HUIKUAN_ALL) A2 "
        sql += " from ifm_damage WHERE 1=1     " & slimist
        sql += "       GROUP BY ZEREN                                            "

        dtData = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", sql).Tables(0)
        dtData.TableName = "T2"
        ds.Merge(dtData)
    End Sub
    Private Sub GetData21()
        Dim dtData As DataTable
        Dim sql As String = ""

        ' One total of pre-list rows, outer-joined to transport rows and limited by the
        ' transport-date filter; Val gives 0 for non-numeric text.
        Dim tatalNum As Decimal = Val(UIProxy.GetSingleValBySQL("SELECT COUNT(*) from ifm_pre_list,ifm_job_trans  where ifm_pre_list.trans_id= ifm_job_trans.trans_id(+) " & slimitTrans))
        sql += " select apply_by A1,COUNT(*) A2,SUM(HUIKUAN_ALL) A3, "
        ' The total goes into the SQL as a constant, so every row gets the same A4. A5 is the
        ' applicant's sum divided by it: 50 over 200 gives 0.25. A total of 0 gives NULL, not a
        ' division error.
        sql += "    " & tatalNum & " A4,CASE WHEN " & tatalNum & ">0 THEN ROUND(SUM(HUIKUAN_ALL)/" & tatalNum & ",2) ELSE NULL END A5 from ifm_damage WHERE 1=1   " & slimist
        sql += "      GROUP BY apply_by                                                 "

        dtData = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", sql).Tables(0)
        dtData.TableName = "T3"
        ds.Merge(dtData)
    End Sub
    Private Sub GetData22()
        Dim dtData As DataTable
        Dim sql As String = ""

        ' A4 is damages per counted car: A2 of 3 and CAR_NUM of 40 gives 0.075, rounded to four
        ' places. CAR_NUM of 0 gives NULL.
        sql += "SELECT C.*,CASE WHEN C.CAR_NUM>0 THEN ROUND(C.A2/C.CAR_NUM,4) ELSE NULL END A4 FROM (select B.*,(SELECT COUNT(*) FROM IFM_PRE_LIST,IFM_jOB_TRANS "
        sql += " WHERE IFM_pRE_LIST.TRANS_ID = IFM_JOB_TRANS.TRANS_ID(+) AND IFM_pRE_LIST.CAR_MODEL = B.CAR_MODEL AND ifm_pre_list.brand = B.BRAND " & slimitTrans & ") CAR_NUM "
        ' The inner grouping joins damages to pre-list rows by car and joins the damage models and
        ' reason types into one string each with WM_CONCAT.
        sql += "  FROM (select ifm_pre_list.brand,ifm_pre_list.car_model, count(*) A2,wm_concat(IFM_DAMAGE.dmg_model) A3,  "
        sql += "  WM_CONCAT(IFM_DAMAGE.REASON_TYPE) A5 from ifm_damage,ifm_pre_list where ifm_damage.car_id = ifm_pre_list.car_id     " & slimist
        sql += "    GROUP BY ifm_pre_list.brand,ifm_pre_list.car_model) B   ORDER BY A2 DESC ) C  "

        dtData = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", sql).Tables(0)
        dtData.TableName = "T4"
        ds.Merge(dtData)
    End Sub
    Private Sub GetData31()
        Dim dtData As DataTable
        Dim sql As String = ""
        sql += " select B.*,CASE WHEN B.A3>0 THEN ROUND(B.A2/B.A3,4) ELSE NULL END A4 from   "
        sql += " (select trailer_no A1,count(*) A2,(select count(*) from ifm_pre_list,ifm_job_trans  "
        ' Counts transports whose truck number equals the damage's trailer number, using an inner
        ' join rather than the outer join used for totals elsewhere.
        sql += " where ifm_pre_list.trans_id = ifm_job_trans.trans_id and ifm_job_trans.truck_no = ifm_damage.trailer_no " & slimitTrans & ") A3,   "
        sql += "   wm_concat(ifm_damage.dmg_place) A5,wm_concat(ifm_damage.damage_reason) A6 from ifm_damage where 1=1 " & slimist & " group by trailer_no ) B     "

        dtData = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", sql).Tables(0)
        dtData.TableName = "T5"
        ds.Merge(dtData)
    End Sub
    Private Sub GetData32()
        Dim dtData As DataTable
        Dim sql As String = ""
        sql += " select B.*,CASE WHEN B.A3>0 THEN ROUND(B.A2/B.A3,4) ELSE NULL END A4 from   "
        sql += " (select p.del A1,count(*) A2,(select count(*) from ifm_pre_list,ifm_job_trans   "
        ' Correlated count of pre-list rows with the grouped del value, under the transport-date
        ' filter.
        sql += " where ifm_pre_list.trans_id = ifm_job_trans.trans_id and Ifm_Pre_List.del = p.del " & slimitTrans & ") A3,     "
        sql += "  wm_concat(ifm_damage.dmg_place) A5,wm_concat(ifm_damage.damage_reason) A6,sum(ifm_damage.huikuan_all) A7 from ifm_damage,ifm_pre_list p    "
        sql += "   where ifm_damage.car_id = p.car_id  " & slimist & " group by p.del ) B     "

        dtData = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", sql).Tables(0)
        dtData.TableName = "T6"
        ds.Merge(dtData)
    End Sub
    Private Sub GetDataBaoxian()
        Dim dtData As DataTable
        Dim sql As String
        ' Detail rows for damages with a positive baoxian_amount, each with its latest HX_DATE,
        ' NULL when it has no ifm_damage_hx rows.
        sql = "select ifm_pre_list.* , ifm_damage.*,( select max(HX_DATE) FROM ifm_damage_hx where ifm_damage_hx.damage_id = ifm_damage.damage_id) HX_DATE from ifm_damage,ifm_pre_list where ifm_damage.car_id  =ifm_pre_list.car_id and  baoxian_amount>0 " & slimist

        dtData = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", sql).Tables(0)
        dtData.TableName = "T7"
        ds.Merge(dtData)
    End Sub
    Private Sub chkTo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTo.CheckedChanged
        ' Enables edtDateTo only while the upper bound is switched on, matching the check in
        ' LoadData.
        If chkTo.Checked Then
            edtDateTo.Enabled = True
        Else
            edtDateTo.Enabled = False
        End If
    End Sub

End Class
