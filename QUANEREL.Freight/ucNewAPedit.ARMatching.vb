' Matches accounts-receivable pre-list rows against the project price detail in ds and writes the
' matched rates back, and also adds buttons that list unpriced rows or rerun matching for a single
' vehicle. GetAR loads the rows into dsCar, then registers RunDataAR and BindDataAR with a
' background worker. RunDataAR builds the shared table dt with one row per distinct route, and
' BindDataAR shows dt in frmResAR. If the user confirms that dialog, GetAR copies the prices from
' dt onto the dsCar rows and opens frmArRes on the result. dt, dsCar and czDate are fields shared
' between these methods, so RunDataAR must fill dt before the merge reads it.
Imports QUANEREL.Common
Imports TMS.GUI.Control
Imports TMS.GUI.LogixConnector
Imports DevExpress.Utils
Imports TMS.Model

Partial Public Class ucNewAPedit
    Inherits TMS.GUI.Control.CUserControl

    Public Sub GetAR(Optional ByVal TestVin As String = "")
        '检查数据集是否有未保存的修改
        If ds.HasChanges Then
            ShowAlertMsg("请先保存")
            Exit Sub
        End If

        '创建数据集
        If TestVin <> "" Then
            dsCar = getARListTest(TestVin)
        Else
            dsCar = getARList()
        End If
        If dsCar.Tables(0).Rows.Count <= 0 Then
            ShowAlertMsg("合同范围内没有对应的数据可匹配")
            Exit Sub
        End If

        '新数据不绑定以前的结果
        frmResAR.grdData.DataSource = Nothing

        Dim bkw As New BkWorkerNoDlg(Me)
        Try
            ' RunDataAR does the matching, and BindDataAR then points the result grid at dt.
            AddHandler bkw.BkWorkerToDo, AddressOf RunDataAR
            AddHandler bkw.BkWorkerInvoke, AddressOf BindDataAR
            bkw.Start()
        Catch ex As Exception
            Exit Sub
        Finally
            bkw = Nothing
            ' czDate must be set before the merge loop, which compares each row's TRANS_DATE
            ' against it.
            Call getCZdate()
            If frmResAR.ShowDialog() = DialogResult.OK Then
                ' Accepting first makes the dataset the baseline, so every price written below
                ' marks its row as Modified for frmArRes to pick up.
                dsCar.AcceptChanges()
                '合并新结果 数结果+价格
                For Each dr As DataRow In dt.Rows
                    For Each drCar As DataRow In dsCar.Tables("IFM_PRE_LIST").Rows
                        If drCar("CUSTOMER").ToString = dr("CUSTOMER").ToString _
                        AndAlso drCar("BRAND").ToString = dr("BRAND").ToString _
                        AndAlso drCar("CAR_MODEL").ToString = dr("CAR_MODEL").ToString _
                         AndAlso drCar("FROM_CITY").ToString = dr("FROM_CITY").ToString _
                         AndAlso drCar("TO_CITY").ToString = dr("TO_CITY").ToString Then
                            ' Val of a DBNull value's text is 0, so an unmatched dt row never
                            ' overwrites existing prices. Each field is copied only when its value
                            ' is positive, and every copy also stamps the route and contract it
                            ' came from.
                            If Val(dr("UNIT_RATE").ToString) > 0 Then
                                drCar("UNIT_RATE") = dr("UNIT_RATE")
                                drCar("FREIGHT_POL") = dr("F_POL")
                                drCar("FREIGHT_DEL") = dr("F_DEL")
                                drCar("CONTRACT_ID") = dr("CONTRACT_ID")
                            End If

                            ' The date check runs only if the loaded table has a TRANS_DATE
                            ' column.
                            If dsCar.Tables("IFM_PRE_LIST").Columns.Contains("TRANS_DATE") Then
                                ' A row dated before czDate skips both tax prices and the
                                ' estimate, although UNIT_RATE above has already been applied. A
                                ' null date takes the Else branch and gets full pricing.
                                If Not IsDBNull(drCar("TRANS_DATE")) AndAlso CDate(drCar("TRANS_DATE")) < czDate Then
                                    Continue For
                                Else
                                    If Val(dr("PRICE_HS").ToString) > 0 Then
                                        drCar("PRICE_HS") = dr("PRICE_HS")
                                        drCar("FREIGHT_POL") = dr("F_POL")
                                        drCar("FREIGHT_DEL") = dr("F_DEL")
                                        drCar("CONTRACT_ID") = dr("CONTRACT_ID")
                                    End If
                                    If Val(dr("PRICE_BHS").ToString) > 0 Then
                                        drCar("PRICE_BHS") = dr("PRICE_BHS")
                                        drCar("FREIGHT_POL") = dr("F_POL")
                                        drCar("FREIGHT_DEL") = dr("F_DEL")
                                        drCar("CONTRACT_ID") = dr("CONTRACT_ID")
                                    End If
                                End If
                            Else
                                If Val(dr("PRICE_HS").ToString) > 0 Then
                                    drCar("PRICE_HS") = dr("PRICE_HS")
                                    drCar("FREIGHT_POL") = dr("F_POL")
                                    drCar("FREIGHT_DEL") = dr("F_DEL")
                                    drCar("CONTRACT_ID") = dr("CONTRACT_ID")
                                End If
                                If Val(dr("PRICE_BHS").ToString) > 0 Then
                                    drCar("PRICE_BHS") = dr("PRICE_BHS")
                                    drCar("FREIGHT_POL") = dr("F_POL")
                                    drCar("FREIGHT_DEL") = dr("F_DEL")
                                    drCar("CONTRACT_ID") = dr("CONTRACT_ID")
                                End If
                            End If

                            If Val(dr("ESTIMATE_VALUE").ToString) > 0 Then
                                drCar("ESTIMATE_VALUE") = dr("ESTIMATE_VALUE")
                                drCar("FREIGHT_POL") = dr("F_POL")
                                drCar("FREIGHT_DEL") = dr("F_DEL")
                                drCar("CONTRACT_ID") = dr("CONTRACT_ID")
                            End If
                        End If
                    Next
                Next

                ' frmArRes gets the merged dsCar, and it gets b_test only when the run was for a
                ' single VIN.
                Dim frm As New frmArRes
                frm.ds = dsCar
                If TestVin <> "" Then
                    frm.b_test = True
                End If


                frm.ShowDialog()
            End If
        End Try

    End Sub

    Public Sub RunDataAR()
        ' dt is rebuilt from scratch on every run. ToTable(True, ...) keeps one row for each
        ' distinct combination of the seven route and vehicle columns, so every route is priced
        ' once no matter how many cars share it.
        Dim dvCar As New DataView(dsCar.Tables(0))

        dt = dvCar.ToTable(True, "CUSTOMER", "BRAND", "CAR_MODEL", "POL", "FROM_CITY", "DEL", "TO_CITY")
        ' F_POL and F_DEL record which address level matched on each side. The decimal columns
        ' stay DBNull when no price is found.
        dt.Columns.Add("F_POL")
        dt.Columns.Add("F_DEL")
        dt.Columns.Add("UNIT_RATE", GetType(Decimal))
        dt.Columns.Add("PRICE_HS", GetType(Decimal))
        dt.Columns.Add("PRICE_BHS", GetType(Decimal))
        dt.Columns.Add("ESTIMATE_VALUE", GetType(Decimal))
        dt.Columns.Add("CONTRACT_ID", GetType(Integer))

        ' The address lookup table is loaded once and reused for every row's origin and
        ' destination lookups.
        Dim dtApi As DataTable = UIProxy.GetDataSet("S_API_ADDRESS", " AND 1=1 ").Tables(0)
        Dim wd As New WaitDialogForm("0/" + dt.Rows.Count.ToString, "请稍后")
        Dim count As Integer = 0

        Try
            For Each dr As DataRow In dt.Rows
                count += 1
                wd.Caption = count.ToString + "/" + dt.Rows.Count.ToString

                Dim brand As String = dr("BRAND").ToString
                Dim carModel As String = dr("CAR_MODEL").ToString
                Dim cust As String = dr("CUSTOMER").ToString

                Dim polPro As String = dr("FROM_CITY").ToString
                Dim polArea As String = ""
                Dim polCity As String = ""
                Dim polProvince As String = ""
                ' The three empty variables passed in are then compared against POL_AREA, POL_CITY
                ' and POL_PROVINCE, so this call provides the origin's district, city and
                ' province.
                BizHelper.getApiAddress(polPro, polArea, polCity, polProvince, dtApi)

                Dim delPro As String = dr("TO_CITY").ToString
                Dim delArea As String = ""
                Dim delCity As String = ""
                Dim delProvince As String = ""
                BizHelper.getApiAddress(delPro, delArea, delCity, delProvince, dtApi)

                Dim dv As New DataView(ds.Tables("S_AP_PROJECT_DETAIL"))
                Dim REF1 As String = ""
                Dim REF2 As String = ""
                Dim REF3 As String = ""
                Dim REF4 As String = ""
                ' Each project detail line is placed in one of four buckets by its origin level:
                ' exact (完全匹配), district (区县), city (城市) or province (省份). Customer and brand must
                ' always match. A non-empty CAR_MODEL is a slash list: "A/B" accepts model B but
                ' skips model C.
                For Each dr1 As DataRow In ds.Tables("S_AP_PROJECT_DETAIL").Rows
                    If dr1("POL_LEVEL").ToString = "完全匹配" AndAlso polPro = dr1("POL").ToString AndAlso cust = dr1("CUSTOMER").ToString AndAlso brand = dr1("BRAND").ToString Then
                        If dr1("CAR_MODEL").ToString <> "" Then
                            If Not dr1("CAR_MODEL").ToString.Split("/").Contains(carModel) Then
                                Continue For
                            End If
                        End If
                        ' The IDs are collected with a leading comma. For example, IDs 5 and 9
                        ' give ",5,9", which becomes "5,9" below.
                        REF1 = REF1 + "," + dr1("INTER_ID").ToString
                    ElseIf dr1("POL_LEVEL").ToString = "区县" AndAlso polArea = dr1("POL_AREA").ToString AndAlso cust = dr1("CUSTOMER").ToString AndAlso brand = dr1("BRAND").ToString Then
                        If dr1("CAR_MODEL").ToString <> "" Then
                            If Not dr1("CAR_MODEL").ToString.Split("/").Contains(carModel) Then
                                Continue For
                            End If
                        End If
                        REF2 = REF2 + "," + dr1("INTER_ID").ToString
                    ElseIf dr1("POL_LEVEL").ToString = "城市" AndAlso polCity = dr1("POL_CITY").ToString AndAlso cust = dr1("CUSTOMER").ToString AndAlso brand = dr1("BRAND").ToString Then
                        If dr1("CAR_MODEL").ToString <> "" Then
                            If Not dr1("CAR_MODEL").ToString.Split("/").Contains(carModel) Then
                                Continue For
                            End If
                        End If
                        REF3 = REF3 + "," + dr1("INTER_ID").ToString
                    ElseIf dr1("POL_LEVEL").ToString = "省份" AndAlso polProvince = dr1("POL_PROVINCE").ToString AndAlso cust = dr1("CUSTOMER").ToString AndAlso brand = dr1("BRAND").ToString Then
                        If dr1("CAR_MODEL").ToString <> "" Then
                            If Not dr1("CAR_MODEL").ToString.Split("/").Contains(carModel) Then
                                Continue For
                            End If
                        End If
                        REF4 = REF4 + "," + dr1("INTER_ID").ToString
                    End If
                Next

                Dim filter As String = ""
                ' Only the most specific non-empty level is used: exact, then district, then city,
                ' then province. polPro is switched to the value of that level so that F_POL shows
                ' what matched.
                If REF1.Length > 0 Then
                    REF1 = REF1.Remove(0, 1)
                    polPro = polPro
                    ' With REF1 "5,9" the view filter becomes " INTER_ID IN (5,9)", which limits
                    ' the destination search to those contract lines.
                    filter = " INTER_ID IN (" + REF1 + ")"
                ElseIf REF2.Length > 0 Then
                    polPro = polArea
                    REF2 = REF2.Remove(0, 1)
                    filter = " INTER_ID IN (" + REF2 + ")"
                ElseIf REF3.Length > 0 Then
                    polPro = polCity
                    REF3 = REF3.Remove(0, 1)
                    filter = " INTER_ID IN (" + REF3 + ")"
                ElseIf REF4.Length > 0 Then
                    polPro = polProvince
                    REF4 = REF4.Remove(0, 1)
                    filter = " INTER_ID IN (" + REF4 + ")"
                Else
                    ' "1=0" leaves the view empty, so none of the destination lookups can succeed,
                    ' and the row keeps its null prices.
                    filter = "1=0"
                End If
                dv.RowFilter = filter

                Dim strFilter As String = ""
                ' Destination levels are tried in the same order, from exact to province, and the
                ' first level with any hit wins. Within that level, the first row returned by
                ' Select supplies every price field.
                strFilter = "DEL_LEVEL='完全匹配' AND DEL='" + delPro + "' "
                If dv.ToTable.Select(strFilter).Length > 0 Then
                    dr("F_POL") = polPro
                    dr("F_DEL") = delPro
                    ' AR feeds UNIT_RATE, AR_ES feeds ESTIMATE_VALUE, and the matched line's
                    ' INTER_ID becomes the CONTRACT_ID used by the merge in GetAR.
                    dr("UNIT_RATE") = dv.ToTable.Select(strFilter)(0)("AR")
                    dr("PRICE_HS") = dv.ToTable.Select(strFilter)(0)("PRICE_HS")
                    dr("PRICE_BHS") = dv.ToTable.Select(strFilter)(0)("PRICE_BHS")
                    dr("ESTIMATE_VALUE") = dv.ToTable.Select(strFilter)(0)("AR_ES")
                    dr("CONTRACT_ID") = dv.ToTable.Select(strFilter)(0)("INTER_ID")
                    ' Continue For moves on to the next route, so the less specific levels below
                    ' are not tried once a price is found.
                    Continue For
                End If

                strFilter = "DEL_LEVEL='区县' AND DEL_AREA='" + delArea + "' "
                If dv.ToTable.Select(strFilter).Length > 0 Then
                    dr("F_POL") = polPro
                    dr("F_DEL") = delArea
                    dr("UNIT_RATE") = dv.ToTable.Select(strFilter)(0)("AR")
                    dr("PRICE_HS") = dv.ToTable.Select(strFilter)(0)("PRICE_HS")
                    dr("PRICE_BHS") = dv.ToTable.Select(strFilter)(0)("PRICE_BHS")
                    dr("ESTIMATE_VALUE") = dv.ToTable.Select(strFilter)(0)("AR_ES")
                    dr("CONTRACT_ID") = dv.ToTable.Select(strFilter)(0)("INTER_ID")
                    Continue For
                End If

                strFilter = "DEL_LEVEL='城市' AND DEL_CITY='" + delCity + "' "
                If dv.ToTable.Select(strFilter).Length > 0 Then
                    dr("F_POL") = polPro
                    dr("F_DEL") = delCity
                    dr("UNIT_RATE") = dv.ToTable.Select(strFilter)(0)("AR")
                    dr("PRICE_HS") = dv.ToTable.Select(strFilter)(0)("PRICE_HS")
                    dr("PRICE_BHS") = dv.ToTable.Select(strFilter)(0)("PRICE_BHS")
                    dr("ESTIMATE_VALUE") = dv.ToTable.Select(strFilter)(0)("AR_ES")
                    dr("CONTRACT_ID") = dv.ToTable.Select(strFilter)(0)("INTER_ID")
                    Continue For
                End If

                strFilter = "DEL_LEVEL='省份' AND DEL_PROVINCE='" + delProvince + "' "
                If dv.ToTable.Select(strFilter).Length > 0 Then
                    dr("F_POL") = polPro
                    dr("F_DEL") = delProvince
                    dr("UNIT_RATE") = dv.ToTable.Select(strFilter)(0)("AR")
                    dr("PRICE_HS") = dv.ToTable.Select(strFilter)(0)("PRICE_HS")
                    dr("PRICE_BHS") = dv.ToTable.Select(strFilter)(0)("PRICE_BHS")
                    dr("ESTIMATE_VALUE") = dv.ToTable.Select(strFilter)(0)("AR_ES")
                    dr("CONTRACT_ID") = dv.ToTable.Select(strFilter)(0)("INTER_ID")
                    Continue For
                End If

            Next
        Catch ex As Exception
            ' Any failure is rethrown with a "匹配出错" (match error) prefix, and the original
            ' exception is kept as the inner one.
            Throw New Exception("匹配出错：" & ex.Message, ex)
        Finally
            ' The progress dialog is closed whether matching succeeds or throws.
            wd.Close()
            wd.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Both binders show the same shared dt, so the grid reflects whichever matching run filled it
    ''' last.
    ''' </summary>
    Public Sub BindDataAR()
        frmResAR.grdData.DataSource = dt
    End Sub

    Public Sub BindDataAP()
        frmResAP.grdData.DataSource = dt
    End Sub

    Private Sub CButton1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        ' Lists AR rows where both the tax-inclusive and the tax-exclusive price are null, in a
        ' separate form that is not modal.
        Dim dsCar As DataSet = getARList(" and (ifm_pre_list.price_hs is null and ifm_pre_list.price_bhs is null) ")
        Dim frm As New frmARnoPrice
        frm.ds = dsCar
        frm.Show()
    End Sub

    Private Sub CButton2_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton2.Click
        ' Lists AP rows that have no AP unit rate.
        Dim dsCar As DataSet = getAPList(" and ifm_pre_list.unit_rate_ap is null  ")
        Dim frm As New frmAPnoPrice
        frm.ds = dsCar
        frm.Show()
    End Sub

    Private Sub CButton3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton3.Click
        Dim frm As New frmValue
        frm.Text = "输入车架号"
        If frm.ShowDialog() = DialogResult.OK Then
            ' A blank entry is rejected with an alert. Otherwise the trimmed VIN runs GetAR in
            ' single-vehicle mode.
            If frm.edtValue.Text.Trim.Length > 0 Then
                Dim vin As String = frm.edtValue.Text.Trim
                GetAR(vin)
            Else
                ShowAlertMsg("请录入准确的车架号")
            End If
        End If
    End Sub

    Private Sub CButton4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton4.Click
        Dim frm As New frmValue
        frm.Text = "输入车架号"
        If frm.ShowDialog() = DialogResult.OK Then
            If frm.edtValue.Text.Trim.Length > 0 Then
                Dim vin As String = frm.edtValue.Text.Trim
                ' Same prompt as the AR button, but the VIN is passed to getAP instead.
                getAP(vin)
            Else
                ShowAlertMsg("请录入准确的车架号")
            End If
        End If

    End Sub

End Class
