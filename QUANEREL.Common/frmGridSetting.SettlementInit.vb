' Backs the grid-setting form's tabs: copying a saved plan's custom fields into ds4, editing the
' S_PRIVILEGE, GRID_AP and S_SQL_PLAN tables, loading and posting charge types through a JSON web
' API, and generating the waybill settlement SQL. Each editing tab keeps its own dataset field
' (dsp, dsAP, dsPlanSql); its search button fills that field, and its add button does nothing
' until then. CButton2_Click rebuilds carFieldList and writes the SQL into edtInitSql, and
' CButton3_Click then stores both. The SQL has inner subqueries A (cars), B (lines) and C
' (expenses), and an outer query that adds cost, revenue and profit totals.
Imports TMS.GUI.LogixConnector
Imports TMS.GUI.Control
Imports System.Xml
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Text
Imports System.Net
Imports DevExpress.XtraEditors.Controls
Partial Public Class frmGridSetting
    Inherits TMS.GUI.Control.CBaseForm

    ''' <summary>
    ''' Refuses to run with no table chosen or with rows already in ds4. It then copies each
    ''' GRID_NEW_FIELD row of the plan picked in frmPlan into ds4, under the chosen table.
    ''' </summary>
    Private Sub btnDownLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownLoad.Click
        If edtTableName.Text = "" Then
            MessageBox.Show("请先选择表名")
            Return
        End If
        ' Requiring an empty ds4 keeps the fields of a plan from mixing with fields that are
        ' already listed.
        If ds4.Tables("GRID_NEW_FIELD").Rows.Count > 0 Then
            MessageBox.Show("请先删除其余字段")
            Return
        End If

        Dim planForm As New frmPlan()
        planForm.planType = "自定义表"
        If planForm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                ' The PLAN_INFO value of the focused plan row holds XML, which is read below as a
                ' DataSet together with its inline schema.
                Dim curJO As JObject = planForm.grvData.GetFocusedRow()
                Dim setting As New JsonSerializerSettings()
                Dim ds2 As New DataSet
                Dim doc As New XmlDocument
                ' With no resolver, DTDs and external entities named in the plan XML are not
                ' fetched while it loads.
                doc.XmlResolver = Nothing
                doc.LoadXml(curJO("PLAN_INFO").ToString())
                ' ReadXml with ReadSchema reads from a file, so the plan is written to a temporary
                ' file, deleted even when loading fails.
                Dim planFile As String = IO.Path.GetTempFileName()
                Try
                    doc.Save(planFile)
                    ds2.ReadXml(planFile, XmlReadMode.ReadSchema)
                Finally
                    IO.File.Delete(planFile)
                End Try
                For Each dr As DataRow In ds2.Tables("GRID_NEW_FIELD").Rows
                    Dim row As DataRow = ds4.Tables("GRID_NEW_FIELD").NewRow()
                    ' Each copy gets a new key and the table chosen now, so the FIELD_ID and
                    ' FIELD_TABLE of the plan are never reused. The other columns are matched by
                    ' name, ignoring case. If ds4 lacks one of them, the Catch shows the error,
                    ' and any rows added before it stay in ds4.
                    row("FIELD_ID") = UIProxy.GetPKID()
                    row("FIELD_TABLE") = edtTableName.EditValue
                    For Each col As DataColumn In ds2.Tables("GRID_NEW_FIELD").Columns
                        If col.ColumnName.ToUpper() <> "FIELD_ID" AndAlso col.ColumnName.ToUpper <> "FIELD_TABLE" Then
                            row(col.ColumnName) = dr(col.ColumnName)
                        End If
                    Next
                    ds4.Tables("GRID_NEW_FIELD").Rows.Add(row)
                Next
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here
        ' whatever the result.
        planForm.Dispose()
    End Sub

    Private Sub CSearchButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSearchButton6.Click
        ' The condition fragment only orders the rows. dsp stays the source that the add and save
        ' buttons work on.
        dsp = UIProxy.GetDataSet("S_PRIVILEGE", " and 1=1 order by privilege_id")
        grdPriv.DataSource = dsp.Tables(0)
        GridView6.BestFitColumns()
    End Sub

    Private Sub CAddButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAddButton4.Click
        ' Without a prior search there is no table to add to.
        If dsp Is Nothing Then
            Return
        End If
        Dim dr As DataRow = dsp.Tables(0).NewRow
        dsp.Tables(0).Rows.Add(dr)
    End Sub

    Private Sub CSaveButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton5.Click
        If UIProxy.UpdateDataSet(dsp) Then
            ' After a successful update, AcceptChanges marks every row unchanged, so the next save
            ' does not send the same inserts and deletes again.
            dsp.AcceptChanges()
            AlertControl1.Show(Me, "", "已保存")
        End If
    End Sub

    Private Sub CSearchButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSearchButton7.Click
        ' Expects a JSON object with "status" and a "chargeType" array. The grid is bound directly
        ' to that JArray, and CConfirmButton1_Click later serializes the same object back.
        Dim mUrl As New System.Uri(VendorUrl("https://www.tms-service.example/tms/server/client/api.php?fun=getChargeTypeList&cgid=" + cgid))
        Dim m_request As HttpWebRequest = HttpWebRequest.CreateDefault(mUrl)
        m_request.Method = "GET"
        Dim json As String
        Using m_response As HttpWebResponse = DirectCast(m_request.GetResponse(), HttpWebResponse)
            Dim s As System.IO.Stream = m_response.GetResponseStream()
            Using m_streamReader As New System.IO.StreamReader(s)
                json = m_streamReader.ReadToEnd()
            End Using
        End Using
        Dim jsonO As JObject = JsonConvert.DeserializeObject(json)
        ' When the status is anything other than "ok", the grid keeps its previous data source.
        If jsonO.GetValue("status").ToString() = "ok" Then
            grdWechatCharge.DataSource = CType(jsonO.GetValue("chargeType"), JArray)
        End If
    End Sub

    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click
        Dim settings As New JsonSerializerSettings()
        settings.StringEscapeHandling = StringEscapeHandling.EscapeNonAscii
        ' Serializes whatever the grid is bound to, which is normally the JArray from
        ' CSearchButton7_Click, including edits made in the grid.
        Dim rst As String = JsonConvert.SerializeObject(grdWechatCharge.DataSource, settings)

        Dim url As String = VendorUrl("https://www.tms-service.example/tms/server/client/api.php?fun=SaveChargeType&cgid=" + cgid)
        Dim request As HttpWebRequest = HttpWebRequest.Create(url)
        Dim body As String = rst
        Dim postData() As Byte = Encoding.UTF8.GetBytes(body)
        request.Method = "POST"
        request.ContentType = "application/x-www-form-urlencoded"
        ' ContentLength is the byte count of the UTF-8 body. It has to be set before
        ' GetRequestStream opens the stream.
        request.ContentLength = postData.Length
        Using requestStream As IO.Stream = request.GetRequestStream()
            requestStream.Write(postData, 0, postData.Length)
        End Using

        Dim responseString As String
        Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
            Using responseReader As New IO.StreamReader(response.GetResponseStream())
                responseString = responseReader.ReadToEnd()
            End Using
        End Using
        Dim jsonO As JObject = JsonConvert.DeserializeObject(responseString)
        ' A response without "ok" produces no message at all.
        If jsonO.GetValue("status").ToString() = "ok" Then
            AlertControl1.Show(Me, "", "OK")
        End If
    End Sub

    Private Sub CSearchButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSearchButton8.Click
        dsAP = UIProxy.GetDataSet("GRID_AP", " and 1=1 order by seq ")
        grdReport.DataSource = dsAP.Tables(0)
    End Sub

    Private Sub CAddButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAddButton5.Click
        If dsAP Is Nothing Then
            Return
        End If
        Dim dr As DataRow = dsAP.Tables(0).NewRow
        dr("INTER_ID") = UIProxy.GetPKID
        ' Rows.Count also counts rows deleted but not yet saved. With 3 rows loaded and none
        ' deleted, the new row gets SEQ_NO 4.
        dr("SEQ_NO") = dsAP.Tables(0).Rows.Count + 1
        dsAP.Tables(0).Rows.Add(dr)
    End Sub

    Private Sub CDeleteButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CDeleteButton4.Click
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(grdReport)
        If dr Is Nothing Then
            Exit Sub
        End If
        ' Delete only marks a loaded row; it is removed from the database on the next save. A row
        ' added and not yet saved disappears at once.
        dr.Delete()
    End Sub

    Private Sub CSaveButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton6.Click
        ' Checks for Nothing first, so saving before any search does nothing.
        If dsAP IsNot Nothing AndAlso UIProxy.UpdateDataSet(dsAP) Then
            dsAP.AcceptChanges()
            AlertControl1.Show(Me, "", "已保存")
        End If
    End Sub

    Private Sub CDeleteButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CDeleteButton5.Click
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(grdPlanSql)
        If dr Is Nothing Then
            Exit Sub
        End If
        dr.Delete()
    End Sub
    Private Sub CSaveButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton7.Click
        If UIProxy.UpdateDataSet(dsPlanSql) Then
            dsPlanSql.AcceptChanges()
            AlertControl1.Show(Me, "", "已保存")

        End If
    End Sub
    Private Sub CSearchButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSearchButton9.Click
        dsPlanSql = UIProxy.GetDataSet("S_SQL_PLAN", " and 1=1 order by SEQ")
        grdPlanSql.DataSource = dsPlanSql.Tables(0)
    End Sub
    Private Sub CAddButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAddButton6.Click
        If dsPlanSql Is Nothing Then
            Return
        End If
        Dim dr As DataRow = dsPlanSql.Tables(0).NewRow
        ' Only the key is set; the remaining columns are filled in the grid before saving.
        dr("INTER_ID") = UIProxy.GetPKID
        dsPlanSql.Tables(0).Rows.Add(dr)
    End Sub


    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim cnt As String = UIProxy.GetSingleValBySQL("SELECT COUNT(*) FROM IFM_PRE_LIST")
        ' Val turns the count text into a number, and blank or non-numeric text counts as 0.
        If Val(cnt) > 0 Then
            MessageBox.Show("有订单数据，无法操作")
            Return
        End If


    End Sub

    ''' <summary>
    ''' Builds the settlement SQL and carFieldList side by side. Each step that emits a column also
    ''' appends a myCol whose tableName is the alias the column is selected from (IFM_JOB_TRANS, A,
    ''' B, C or T). The order of carFieldList therefore becomes the column order that CButton3_Click
    ''' saves.
    ''' </summary>
    Private Sub CButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton2.Click
        Dim tableName As String = ""
        Dim dtExpenseChargeType As DataTable = getExpenseChargeType()
        Dim dtOilField As DataTable = getOilField()
        Dim dtMetersField As DataTable = getMetersField()


        ' Recreated on every run, so a second run never repeats columns. CButton3_Click reads this
        ' list.
        carFieldList = New ArrayList
        ' Arguments are code, caption, source alias, isSum (1 means a decimal column with a sum
        ' footer) and colour.
        carFieldList.Add(New myCol("TRANS_NO", "派车单编号", "IFM_JOB_TRANS", 0, myCol.myColor.yellow))
        carFieldList.Add(New myCol("APPROVE_STATUS", "报销状态", "IFM_JOB_TRANS", 0, myCol.myColor.white))
        carFieldList.Add(New myCol("JS_STATUS", "结算状态", "IFM_JOB_TRANS", 0, myCol.myColor.white))
        carFieldList.Add(New myCol("TRANS_DATE", "发运日期", "IFM_JOB_TRANS", 0, myCol.myColor.white))
        carFieldList.Add(New myCol("GROUP_NAME", "承运单位", "IFM_JOB_TRANS", 0, myCol.myColor.white))
        carFieldList.Add(New myCol("TRUCK_NO", "车牌号", "IFM_JOB_TRANS", 0, myCol.myColor.white))
        carFieldList.Add(New myCol("DRIVER", "司机", "IFM_JOB_TRANS", 0, myCol.myColor.white))
        carFieldList.Add(New myCol("YFYK", "预付油款", "IFM_JOB_TRANS", 0, myCol.myColor.white))
        carFieldList.Add(New myCol("CCK", "出车款", "IFM_JOB_TRANS", 0, myCol.myColor.white))
        carFieldList.Add(New myCol("QZ_OIL", "撬装", "IFM_JOB_TRANS", 0, myCol.myColor.white))


        carFieldList.Add(New myCol("POL2", "装车地", "A", 0, myCol.myColor.white))
        carFieldList.Add(New myCol("DEL2", "目的地", "A", 0, myCol.myColor.white))
        carFieldList.Add(New myCol("CAR_NUM", "台数", "A", 1, myCol.myColor.white))
        carFieldList.Add(New myCol("CUSTOMER", "客户名称", "A", 0, myCol.myColor.white))

        carFieldList.Add(New myCol("AR", "运费收入", "A", 1, myCol.myColor.green))

        ' A car's revenue is the first non-null of UNIT_RATE, price_hs and san_amount, so a car
        ' with UNIT_RATE null and price_hs 500 adds 500. With chkAR checked, a car that has VIN_ID
        ' takes that rate from the ifm_pre_list row whose car_id equals its vin_id.
        Dim arCode As String = "SUM(nvl(IFM_PRE_LIST.UNIT_RATE,nvl(IFM_PRE_LIST.price_hs,ifm_pre_list.san_amount))) AR,"
        Dim ar2Code As String = "SUM(CASE WHEN VIN_ID IS NULL THEN nvl(IFM_PRE_LIST.UNIT_RATE,nvl(IFM_PRE_LIST.price_hs,ifm_pre_list.san_amount)) ELSE (SELECT nvl(ms.UNIT_RATE,nvl(ms.price_hs,ms.san_amount)) from ifm_pre_list ms where ms.car_id = ifm_pre_list.vin_id) end) AR,"
        Dim AR As String
        If chkAR.Checked Then
            AR = ar2Code
        Else
            AR = arCode
        End If

        ' Subquery A has one row per TRANS_ID. wm_concat joins the distinct origins (FROM_CITY,
        ' else POL), customers and destinations (POD, else TO_CITY, else DEL). Each custom car sum
        ' ends with a comma, so COUNT(*) closes the select list.
        Dim apjobSQL As String = "(select IFM_PRE_list.TRANS_ID," + AR
        apjobSQL += "wm_concat(DISTINCT NVL(IFM_PRE_LIST.FROM_CITY,IFM_PRE_LIST.POL)) POL2,"
        apjobSQL += "wm_concat(DISTINCT IFM_PRE_LIST.CUSTOMER) CUSTOMER,"
        apjobSQL += "wm_concat(DISTINCT nvl(IFM_PRE_LIST.POD, NVL(IFM_PRE_LIST.TO_CITY,IFM_PRE_LIST.DEL))) DEL2,"
        apjobSQL += getCarListFieldSQL(carFieldList)
        apjobSQL += "COUNT(*) CAR_NUM FROM IFM_PRE_LIST GROUP BY IFM_PRE_LIST.TRANS_ID) A,"

        Dim lineFieldNames As New ArrayList
        ' MZL is the load rate weighted by meters: CAR_NUM/BZ_NUM over lines marked 重 with BZ_NUM
        ' > 0, divided by the meters of all lines. A 100-meter 重 line carrying 6 of 8 cars plus a
        ' 100-meter 空 line gives 75/200, rounded to 0.38. MZL is null when the meters total 0.
        Dim apLineSQL As String = "(SELECT IFM_TRANS_LINE.TRANS_ID,ROUND(case when SUM(IFM_TRANS_LINE.METERS) > 0 then SUM(CASE WHEN IFM_TRANS_LINE.KZ = '重' and IFM_TRANS_LINE.BZ_NUM > 0 then  IFM_TRANS_LINE.CAR_NUM / IFM_TRANS_LINE.BZ_NUM * IFM_TRANS_LINE.METERS ELSE 0  END) / SUM(IFM_TRANS_LINE.METERS) else null end, 2) MZL,sum(case when ifm_trans_line.kz='重' THEN meters ELSE 0 END ) METERS_Z,sum(case when ifm_trans_line.kz='空' THEN meters ELSE 0 END ) METERS_K,sum(case when ifm_trans_line.kz='重' THEN ifm_trans_line.lc_salary ELSE 0 END ) SALARY_Z, sum(case when ifm_trans_line.kz='空' THEN ifm_trans_line.lc_salary ELSE 0 END ) SALARY_K, sum(OIL_CHARGE) OIL_CHARGE, " + getLineFieldSQL(lineFieldNames, carFieldList) + "avg(OIL_RATE) OIL_RATE  FROM IFM_TRANS_LINE GROUP BY IFM_TRANS_LINE.TRANS_ID) B,"
        ' getLineFieldSQL already ran inside the string expression above, so custom B columns come
        ' before these fixed B columns in carFieldList.
        carFieldList.Add(New myCol("METERS_Z", "重载里程", "B", 1, myCol.myColor.white))
        carFieldList.Add(New myCol("METERS_K", "空载里程", "B", 1, myCol.myColor.white))
        carFieldList.Add(New myCol("SALARY_Z", "重载工资", "B", 1, myCol.myColor.white))
        carFieldList.Add(New myCol("SALARY_K", "空载工资", "B", 1, myCol.myColor.white))
        carFieldList.Add(New myCol("OIL_CHARGE", "核定油费", "B", 1, myCol.myColor.white))
        carFieldList.Add(New myCol("OIL_RATE", "油价", "B", 0, myCol.myColor.white))
        carFieldList.Add(New myCol("MZL", "满载率", "B", 0, myCol.myColor.waterBlue))

        ' Added before getExpenseChargeSql runs, so the total precedes the per-type C columns.
        carFieldList.Add(New myCol("BX_AMOUNT_ALL", "报销总额", "C", 1, myCol.myColor.orange))
        Dim expTransSQL As String = " (select exptrans.TRANS_ID,SUM(NVL(ACC_CHARGE.AMOUNT, 0)) BX_AMOUNT_ALL," + getExpenseChargeSql(dtExpenseChargeType, carFieldList)
        ' Every expression from getExpenseChargeSql ends with a comma, and FROM follows, so the
        ' last comma is removed. With no charge types, this drops the comma after BX_AMOUNT_ALL.
        If expTransSQL.EndsWith(",") Then
            expTransSQL = expTransSQL.Remove(expTransSQL.Length - 1, 1)
        End If
        Dim dtExpenseApprove As DataTable = CommonHelper.GetDataBySql("select status_name from S_APPROVE_CONFIG where b_approve = 1 or b_pay = 1", "t1").Tables(0)
        Dim expenseApproveIN As String = ""
        ' Only charges whose waybill has an approve or pay status in S_APPROVE_CONFIG are summed.
        expTransSQL += " FROM ACC_CHARGE, IFM_JOB_TRANS exptrans WHERE ACC_CHARGE.TRANS_ID = exptrans.TRANS_ID(+)   AND exptrans.approve_status in (select status_name from S_APPROVE_CONFIG where b_approve = 1 or b_pay = 1) GROUP BY exptrans.TRANS_ID ) C "
        Dim mainWhere As String = ""
        ' chkApprove applies the same status filter to the waybills themselves. The [group_name]
        ' and {slimit} tokens stay in the text as written.
        If chkApprove.Checked Then
            mainWhere = " WHERE ifm_job_trans.trans_id = A.trans_id(+)  AND ifm_job_trans.trans_id = B.trans_id(+)  AND IFM_JOB_TRANS.TRANS_ID = C.TRANS_ID(+) and ifm_job_trans.APPROVE_STATUS IN (select status_name from S_APPROVE_CONFIG where b_approve = 1 or b_pay = 1) AND ifm_job_trans.group_name = [group_name] {slimit}  "
        Else
            mainWhere = " WHERE ifm_job_trans.trans_id = A.trans_id(+)  AND ifm_job_trans.trans_id = B.trans_id(+)  AND IFM_JOB_TRANS.TRANS_ID = C.TRANS_ID(+) AND ifm_job_trans.group_name = [group_name] {slimit}  "
        End If

        Dim oilChargeNames As New ArrayList
        Dim metersChargeNames As New ArrayList
        ' These return computed cost expressions over the B and C columns, and collect their
        ' aliases so AP_ALL can add them. The meter-based entries appear only when chkRaolu is
        ' checked.
        Dim chargeOilSQL As String = getOilAP(dtOilField, dtExpenseChargeType, oilChargeNames)
        Dim chargeMetersSQL As String = getMetersAP(dtMetersField, dtExpenseChargeType, metersChargeNames)

        ' Appends the waybill's own custom fields to carFieldList before the loop below, so the
        ' loop selects them.
        Dim APkeySQL As String = getTransFieldSQL()
        Dim fieldSQL As String = ""
        ' Every myCol added so far becomes alias.code followed by a comma, and the ETC subquery
        ' follows directly in the select.
        For Each col As myCol In carFieldList
            fieldSQL += col.tableName + "." + col.code + ","
        Next
        ' The inner query takes one row per waybill. A, B and C are outer-joined to it in
        ' mainWhere, ETC_AMOUNT sums zd_etc, and DAMAGE sums OTHER_AMOUNT of IFM_DAMAGE over the
        ' waybill's cars.
        Dim sql As String = "select IFM_JOB_TRANS.TRANS_ID,IFM_JOB_TRANS.APP_USER_ID,IFM_JOB_TRANS.JS_BY,IFM_JOB_TRANS.JS_DATE,IFM_JOB_TRANS.CREATE_BY,IFM_JOB_TRANS.CREATE_DATE,IFM_JOB_TRANS.B_APP_YDJS,IFM_JOB_TRANS.DRIVER_MONTH," + chargeOilSQL + chargeMetersSQL + fieldSQL + "(select sum(XFJE) from zd_etc where zd_etc.trans_id = ifm_job_trans.trans_id) ETC_AMOUNT, (SELECT SUM(NVL(ifm_damage.OTHER_AMOUNT,0)) FROM IFM_DAMAGE,IFM_PRE_LIST WHERE IFM_DAMAGE.CAR_ID= IFM_PRE_list.CAR_ID AND IFM_PRE_LIST.TRANS_ID = IFM_JOB_TRANS.TRANS_ID  ) DAMAGE  FROM IFM_JOB_TRANS," + apjobSQL + apLineSQL + expTransSQL + mainWhere


        ' Builds "+nvl(t.code,0)" for each cost field. Oil and meter fields are skipped because
        ' they enter through their _油费 and _里程工资 aliases instead. Two fields X and Y give
        ' "+nvl(t.X,0)+nvl(t.Y,0)".
        Dim apfieldt2 As String = ""
        Dim dtAP As DataTable = getAPField()
        For Each dr As DataRow In dtAP.Rows
            If dr("B_OIL").ToString() = "1" Then
                Continue For
            End If
            If dr("B_METERS").ToString() = "1" Then
                Continue For
            End If
            apfieldt2 += "+nvl(t." + dr("FIELD_CODE").ToString() + ",0)"
        Next
        For Each str As String In oilChargeNames
            apfieldt2 += "+nvl(t." + str + ",0)"
        Next
        For Each str As String In metersChargeNames
            apfieldt2 += "+nvl(t." + str + ",0)"
        Next

        ' Same pattern for revenue fields, with oil and meter fields likewise skipped.
        Dim arfieldt As String = ""
        Dim dtAR As DataTable = getARField()
        For Each dr As DataRow In dtAR.Rows
            If dr("B_OIL").ToString() = "1" Then
                Continue For
            End If
            If dr("B_METERS").ToString() = "1" Then
                Continue For
            End If
            arfieldt += "+nvl(t." + dr("FIELD_CODE").ToString() + ",0)"
        Next

        ' T columns come from the outer select. They are added after fieldSQL is built, so the
        ' inner query never selects them.
        carFieldList.Add(New myCol("ETC_AMOUNT", "ETC", "T", 1, myCol.myColor.yellow))
        carFieldList.Add(New myCol("DAMAGE", "质损盈亏", "T", 1, myCol.myColor.white))
        carFieldList.Add(New myCol("AP_ALL", "总成本", "T", 1, myCol.myColor.red))
        carFieldList.Add(New myCol("AR_ALL", "总收入", "T", 1, myCol.myColor.green))
        carFieldList.Add(New myCol("PROFIT", "毛利", "T", 1, myCol.myColor.white))
        carFieldList.Add(New myCol("PFT_RATE", "毛利率", "T", 0, myCol.myColor.white))

        ' AP_ALL is expenses + OIL_CHARGE + ETC − DAMAGE + the extra costs, rounded to a whole
        ' number. For example, 1000 + 300 + 50 − 20 + 30 gives 1360.
        Dim ap As String = " round((nvl(t.BX_AMOUNT_ALL, 0) +nvl(t.OIL_CHARGE,0) + nvl(t.ETC_AMOUNT, 0) - nvl(t.DAMAGE,0) " + apfieldt2 + "   ),0)  AP_ALL,"

        Dim arfieldt2 As String = arfieldt
        Dim arAll As String = " round((nvl(t.AR,0)" + arfieldt2 + "),0) AR_ALL,"

        ' PROFIT and PFT_RATE are null unless ETC_AMOUNT > 0. With AR_ALL 2000 and AP_ALL 1360,
        ' PROFIT is 640 and PFT_RATE is 0.32. nullif makes the rate null when AR_ALL is 0.
        Dim profit As String = "CASE WHEN nvl(t.ETC_AMOUNT,0)>0 then round((nvl(t.AR,0)" + arfieldt2 + "),0) - round((nvl(t.BX_AMOUNT_ALL, 0) + nvl(t.OIL_CHARGE,0) + nvl(t.ETC_AMOUNT, 0) - nvl(t.DAMAGE, 0) " + apfieldt2 + "   ),0) else null end PROFIT,"
        Dim pftRate As String = "CASE WHEN nvl(t.ETC_AMOUNT,0)>0  then round((round((nvl(t.AR,0)" + arfieldt2 + "),0) - round((nvl(t.BX_AMOUNT_ALL, 0) + nvl(t.OIL_CHARGE,0)  + nvl(t.ETC_AMOUNT, 0)- nvl(t.DAMAGE, 0)  " + apfieldt2 + "   ),0))/nullif(round((nvl(t.AR,0)" + arfieldt2 + "),0),0),2) ELSE NULL END PFT_RATE "

        ' Wrapping the query as t lets the totals use the inner aliases. Setting the text also
        ' updates the length label through EditValueChanged.
        Dim sqlAll As String = "select t.*," + ap + arAll + profit + pftRate + " FROM (" + sql + " ) t"
        edtInitSql.Text = sqlAll
    End Sub

    Private Sub edtInitSql_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edtInitSql.EditValueChanged
        ' Shown because CButton3_Click stores anything past 4000 characters in a second column.
        lblLength.Text = "长度：" & edtInitSql.Text.Length
    End Sub

    ''' <summary>
    ''' Writes what 运单结算初始化 generated into the grid settings of 派车单台账 (ucTransList): the SQL
    ''' into GRID_BIZ_TYPE (BIZ_SQL, the part past 4000 characters into BIZ_SQL2) and carFieldList as
    ''' its GRID_CAR columns in place of the old ones, with an unconditional GRID_COLOR row per coloured column.
    ''' </summary>
    Private Sub CButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton3.Click
        Const bizType As String = "派车单台账"
        If edtInitSql.Text = "" OrElse carFieldList Is Nothing Then
            MessageBox.Show("请先运单结算初始化")
            Return
        End If
        If MessageBox.Show("写入后将替换表格 " & bizType & " 的SQL和列设置，是否继续？", "提示", MessageBoxButtons.YesNo) <> DialogResult.Yes Then
            Return
        End If
        ' All three tables sit in one dataset so that a single UpdateDataSet call saves them.
        ' GRID_COLOR is limited to the colours of this biz type's columns.
        Dim dsW As DataSet = UIProxy.GetDataSet("GRID_BIZ_TYPE", " AND BIZ_TYPE=@p0", bizType)
        dsW.Merge(UIProxy.GetDataSet("GRID_CAR", " AND BIZ_TYPE=@p0", bizType))
        dsW.Merge(UIProxy.GetDataSet("GRID_COLOR", " AND COL_ID IN (SELECT INTER_ID FROM GRID_CAR WHERE BIZ_TYPE=@p0)", bizType))
        Dim biz As DataRow
        ' The first write creates the GRID_BIZ_TYPE row; later writes reuse the first row found.
        If dsW.Tables("GRID_BIZ_TYPE").Rows.Count = 0 Then
            biz = dsW.Tables("GRID_BIZ_TYPE").NewRow
            biz("INTER_ID") = UIProxy.GetPKID
            biz("BIZ_TYPE") = bizType
            dsW.Tables("GRID_BIZ_TYPE").Rows.Add(biz)
        Else
            biz = dsW.Tables("GRID_BIZ_TYPE").Rows(0)
        End If
        Dim sql As String = edtInitSql.Text
        ' SQL of 5200 characters puts 4000 in BIZ_SQL and 1200 in BIZ_SQL2. SQL of 4000 or fewer
        ' characters leaves BIZ_SQL2 null.
        biz("BIZ_SQL") = Strings.Left(sql, 4000)
        biz("BIZ_SQL2") = If(sql.Length > 4000, CObj(sql.Substring(4000)), DBNull.Value)
        ' Select() returns a copy of the rows, so rows can be deleted inside the loop. Colours go
        ' first, then the columns they point to.
        For Each dr As DataRow In dsW.Tables("GRID_COLOR").Select()
            dr.Delete()
        Next
        For Each dr As DataRow In dsW.Tables("GRID_CAR").Select()
            dr.Delete()
        Next
        ' COL_SEQ runs 1, 2, 3… in carFieldList order.
        Dim seq As Integer = 0
        For Each col As myCol In carFieldList
            seq += 1
            Dim dr As DataRow = dsW.Tables("GRID_CAR").NewRow
            dr("INTER_ID") = UIProxy.GetPKID
            dr("BIZ_TYPE") = bizType
            dr("COL_SEQ") = seq
            dr("COL_CAPTION") = col.caption
            dr("COL_TABLE") = col.tableName
            dr("COL_FIELD") = col.code
            dr("COL_WIDTH") = 100
            dr("DATA_TYPE") = If(col.isSum = 1, "小数", "文本")
            If col.isSum = 1 Then dr("COL_FOOT") = "求和"
            dsW.Tables("GRID_CAR").Rows.Add(dr)
            ' White columns get no GRID_COLOR row. Other columns get one row keyed to the new
            ' column's INTER_ID, with the colour stored as ARGB text.
            If col.color <> myCol.myColor.white Then
                Dim dc As DataRow = dsW.Tables("GRID_COLOR").NewRow
                dc("INTER_ID") = UIProxy.GetPKID
                dc("COL_ID") = dr("INTER_ID")
                dc("SEQ") = 1
                dc("STR1") = "无条件"
                dc("BK_COLOR") = col.backColor.ToArgb().ToString()
                dsW.Tables("GRID_COLOR").Rows.Add(dc)
            End If
        Next
        If UIProxy.UpdateDataSet(dsW) Then
            AlertControl1.Show(Me, "", "已写入")
        End If
    End Sub

    ''' <summary>Charge types of the phone expense app that are switched on (B_SEL = 1): CHARGE_TYPE, MAIN_TYPE.</summary>
    Private Function getExpenseChargeType() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("CHARGE_TYPE")
        dt.Columns.Add("MAIN_TYPE")
        ' Fetches the same list as CSearchButton7_Click. When the status is not "ok", an empty
        ' two-column table is returned.
        Dim json As String = New WebClient With {.Encoding = Encoding.UTF8}.DownloadString(VendorUrl("https://www.tms-service.example/tms/server/client/api.php?fun=getChargeTypeList&cgid=" + cgid))
        Dim jsonO As JObject = JsonConvert.DeserializeObject(json)
        If jsonO.GetValue("status").ToString() = "ok" Then
            For Each ct As JObject In CType(jsonO.GetValue("chargeType"), JArray)
                ' B_SEL is compared as text, so only a value that prints as "1" counts.
                If ct.GetValue("B_SEL").ToString() = "1" Then
                    dt.Rows.Add(ct.GetValue("CHARGE_TYPE").ToString(), ct.GetValue("MAIN_TYPE").ToString())
                End If
            Next
        End If
        Return dt
    End Function

    ''' <summary>Custom fields (GRID_NEW_FIELD) flagged 油: FIELD_TABLE and, as FIELD_NAME, the column code.</summary>
    Private Function getOilField() As DataTable
        Return CommonHelper.GetDataBySql("SELECT FIELD_TABLE, FIELD_CODE FIELD_NAME FROM GRID_NEW_FIELD WHERE B_OIL = 1", "t").Tables(0)
    End Function

    ''' <summary>Custom fields flagged 里程, in the same shape as getOilField.</summary>
    Private Function getMetersField() As DataTable
        Return CommonHelper.GetDataBySql("SELECT FIELD_TABLE, FIELD_CODE FIELD_NAME FROM GRID_NEW_FIELD WHERE B_METERS = 1", "t").Tables(0)
    End Function

    ''' <summary>Custom fields of the waybill tables flagged 成本 (cost).</summary>
    Private Function getAPField() As DataTable
        Return UIProxy.GetDataSet("GRID_NEW_FIELD", " AND B_AP = 1 AND FIELD_TABLE IN ('IFM_JOB_TRANS','IFM_PRE_LIST','IFM_TRANS_LINE')").Tables(0)
    End Function

    ''' <summary>Custom fields of the waybill tables flagged 收入 (revenue).</summary>
    Private Function getARField() As DataTable
        Return UIProxy.GetDataSet("GRID_NEW_FIELD", " AND B_AR = 1 AND FIELD_TABLE IN ('IFM_JOB_TRANS','IFM_PRE_LIST','IFM_TRANS_LINE')").Tables(0)
    End Function

    ''' <summary>Custom amount fields (成本, 收入, 油 or 里程) of one table, which the generated SQL carries.</summary>
    Private Function getAmountFields(tableName As String) As DataTable
        Return UIProxy.GetDataSet("GRID_NEW_FIELD", " AND FIELD_TABLE = @p0 AND (B_AP = 1 OR B_AR = 1 OR B_OIL = 1 OR B_METERS = 1) ORDER BY FIELD_ID", tableName).Tables(0)
    End Function

    ''' <summary>
    ''' Custom fields always sum. Fields flagged as revenue are green and all others white.
    ''' </summary>
    Private Function newFieldCol(dr As DataRow, tableName As String) As myCol
        Return New myCol(dr("FIELD_CODE").ToString(), dr("FIELD_NAME").ToString(), tableName, 1, If(dr("B_AR").ToString() = "1", myCol.myColor.green, myCol.myColor.white))
    End Function

    ''' <summary>The waybill's own custom amount fields: adds each to carFieldList and returns "IFM_JOB_TRANS.code," for each.</summary>
    Private Function getTransFieldSQL() As String
        Dim s As String = ""
        For Each dr As DataRow In getAmountFields("IFM_JOB_TRANS").Rows
            carFieldList.Add(newFieldCol(dr, "IFM_JOB_TRANS"))
            s += "IFM_JOB_TRANS." + dr("FIELD_CODE").ToString() + ","
        Next
        Return s
    End Function

    ''' <summary>Per-waybill sums of the cars' custom amount fields for subquery A, each ending with a comma; adds them to fields as A columns.</summary>
    Private Function getCarListFieldSQL(fields As ArrayList) As String
        Dim s As String = ""
        For Each dr As DataRow In getAmountFields("IFM_PRE_LIST").Rows
            fields.Add(newFieldCol(dr, "A"))
            s += "SUM(IFM_PRE_LIST." + dr("FIELD_CODE").ToString() + ") " + dr("FIELD_CODE").ToString() + ","
        Next
        Return s
    End Function

    ''' <summary>Per-waybill sums of the lines' custom amount fields for subquery B, each ending with a comma; adds their codes to names and them to fields as B columns.</summary>
    Private Function getLineFieldSQL(names As ArrayList, fields As ArrayList) As String
        Dim s As String = ""
        For Each dr As DataRow In getAmountFields("IFM_TRANS_LINE").Rows
            names.Add(dr("FIELD_CODE").ToString())
            fields.Add(newFieldCol(dr, "B"))
            s += "SUM(IFM_TRANS_LINE." + dr("FIELD_CODE").ToString() + ") " + dr("FIELD_CODE").ToString() + ","
        Next
        Return s
    End Function

    ''' <summary>
    ''' Per-waybill expense columns for subquery C, each ending with a comma: the amount of every charge
    ''' type (added to fields as a C column), the loaded and empty meters of 里程类 types
    ''' (expMeters&lt;type&gt;_重/_空) and the fuel of 燃油类 types (expOil&lt;type&gt;), which getMetersAP and getOilAP read.
    ''' </summary>
    Private Function getExpenseChargeSql(dtChargeType As DataTable, fields As ArrayList) As String
        Dim s As String = ""
        For Each dr As DataRow In dtChargeType.Rows
            Dim t As String = dr("CHARGE_TYPE").ToString()
            ' cond is left open and completed with the column name. Quotes in the name are doubled
            ' inside the literal, but the alias uses the name unchanged. For 过路费 the amount part
            ' reads SUM(CASE WHEN ACC_CHARGE.CHARGE_NAME = '过路费' THEN NVL(ACC_CHARGE.AMOUNT, 0)
            ' ELSE 0 END) 过路费.
            Dim cond As String = "SUM(CASE WHEN ACC_CHARGE.CHARGE_NAME = '" + t.Replace("'", "''") + "' THEN NVL(ACC_CHARGE."
            s += cond + "AMOUNT, 0) ELSE 0 END) " + t + ","
            fields.Add(New myCol(t, t, "C", 1, myCol.myColor.orange))
            If dr("MAIN_TYPE").ToString() = "里程类" Then
                s += cond + "METERS_Z, 0) ELSE 0 END) expMeters" + t + "_重," + cond + "METERS_K, 0) ELSE 0 END) expMeters" + t + "_空,"
            ElseIf dr("MAIN_TYPE").ToString() = "燃油类" Then
                s += cond + "OIL, 0) ELSE 0 END) expOil" + t + ","
            End If
        Next
        Return s
    End Function

    ''' <summary>A column of the generated waybill grid: code, caption, the query part it comes from, 1 when it sums, and its colour.</summary>
    Private Class myCol
        ''' <summary>
        ''' The values index the colour array in backColor, so a new member needs a colour at the
        ''' same position there.
        ''' </summary>
        Public Enum myColor
            white
            yellow
            red
            green
            orange
            waterBlue
        End Enum
        Public code, caption, tableName As String
        Public isSum As Integer
        Public color As myColor

        Public Sub New(code As String, caption As String, tableName As String, isSum As Integer, color As myColor)
            Me.code = code
            Me.caption = caption
            Me.tableName = tableName
            Me.isSum = isSum
            Me.color = color
        End Sub

        Public ReadOnly Property backColor As System.Drawing.Color
            Get
                ' Maps white, yellow, red, green, orange and waterBlue to White, LightYellow,
                ' LightPink, LightGreen, Moccasin and LightCyan by position.
                Return {System.Drawing.Color.White, System.Drawing.Color.LightYellow, System.Drawing.Color.LightPink, System.Drawing.Color.LightGreen, System.Drawing.Color.Moccasin, System.Drawing.Color.LightCyan}(color)
            End Get
        End Property
    End Class
    ''' <summary>
    ''' For each 里程类 charge type, and only when chkRaolu is checked, pays loaded meters × OIL_Z_RATE
    ''' plus empty meters × OIL_K_RATE as &lt;type&gt;_里程工资. For example, 120 × 0.5 + 80 × 0.3 gives
    ''' 84. Each entry ends with a comma.
    ''' </summary>
    Private Function getMetersAP(dtMetersField As DataTable, dtChargeType As DataTable, ByRef metersChargeNames As ArrayList) As String
        'formula sql
        Dim sumSql As String = ""
        For Each dr As DataRow In dtChargeType.Rows
            If dr("MAIN_TYPE").ToString() <> "里程类" Then
                Continue For
            End If
            If Not chkRaolu.Checked Then
                Continue For
            End If
            sumSql += " (C.expMeters" + dr("CHARGE_TYPE").ToString() + "_重 * IFM_JOB_TRANS.OIL_Z_RATE  + C.expMeters" + dr("CHARGE_TYPE").ToString() + "_空 * IFM_JOB_TRANS.OIL_K_RATE ) AS  " + CStr(dr("CHARGE_TYPE").ToString()) + "_里程工资,"
            metersChargeNames.Add(dr("CHARGE_TYPE").ToString() + "_里程工资")
        Next
        Return sumSql
    End Function
    ''' <summary>
    ''' For 里程类 types (with chkRaolu checked), fuel cost is meters × OIL_RATE × consumption per 100
    ''' (Z_YH or K_YH), so 200 loaded meters × 7 × 30 / 100 gives 420. For 燃油类 types it is fuel ×
    ''' OIL_RATE. Every alias ends in _油费 and is collected for AP_ALL.
    ''' </summary>
    Private Function getOilAP(dtOilField As DataTable, dtChargeType As DataTable, ByRef oilChargeNames As ArrayList) As String
        'formula sql
        Dim sumSql As String = ""
        For Each dr As DataRow In dtChargeType.Rows
            If dr("MAIN_TYPE").ToString() = "里程类" AndAlso chkRaolu.Checked Then
                sumSql += " (C.expMeters" + dr("CHARGE_TYPE").ToString() + "_重 * B.OIL_RATE * IFM_JOB_TRANS.Z_YH / 100 + C.expMeters" + dr("CHARGE_TYPE").ToString() + "_空 * B.OIL_RATE * IFM_JOB_TRANS.K_YH / 100) AS  " + CStr(dr("CHARGE_TYPE").ToString()) + "_油费,"
                oilChargeNames.Add(dr("CHARGE_TYPE").ToString + "_油费")
            ElseIf dr("MAIN_TYPE").ToString() = "燃油类" Then
                sumSql += "(C.expOil" + dr("CHARGE_TYPE").ToString() + " * B.OIL_RATE ) AS " + CStr(dr("CHARGE_TYPE").ToString()) + "_油费 ,"
                oilChargeNames.Add(dr("CHARGE_TYPE").ToString + "_油费")
            End If
        Next
        ' Custom oil fields are priced from IFM_JOB_TRANS or from subquery B. Fields of other
        ' tables produce nothing here.
        For Each dr As DataRow In dtOilField.Rows
            If dr("FIELD_TABLE").ToString() = "IFM_JOB_TRANS" Then
                sumSql += "(IFM_JOB_TRANS." + dr("FIELD_NAME").ToString() + " * B.OIL_RATE ) AS " + CStr(dr("FIELD_NAME").ToString()) + "_油费 ,"
                oilChargeNames.Add(dr("FIELD_NAME").ToString + "_油费")
            End If
            If dr("FIELD_TABLE").ToString() = "IFM_TRANS_LINE" Then
                sumSql += "(B." + dr("FIELD_NAME").ToString() + " * B.OIL_RATE ) AS " + CStr(dr("FIELD_NAME").ToString()) + "_油费 ,"
                oilChargeNames.Add(dr("FIELD_NAME").ToString + "_油费")
            End If
        Next
        Return sumSql
    End Function
End Class
