Imports TMS.GUI.LogixConnector

Imports TMS.Model
Imports TMS.Base


Imports QUANEREL.Common


Imports TMS.GUI.Control
Imports DevExpress.XtraEditors
Imports DevExpress.Utils

Partial Public Class ucNewAPedit
    Inherits TMS.GUI.Control.CUserControl

    Public Sub getAP(Optional ByVal Testvin As String = "")
        ' Matching requires no pending edits on ds, whose S_AP_PROJECT_DETAIL rows RunDataAP
        ' reads.
        If ds.HasChanges Then
            ShowAlertMsg("请先保存")
            Exit Sub
        End If


        ' With a VIN, only that vehicle is matched, without the project's date, customer and brand
        ' limits.
        If Testvin <> "" Then
            dsCar = getAPListTest(Testvin)
        Else
            dsCar = getAPList()
        End If


        ' An empty result ends the method before the worker is created.
        If dsCar.Tables(0).Rows.Count <= 0 Then
            ShowAlertMsg("合同范围内没有对应的数据可匹配")
            Exit Sub
        End If
        frmResAP.grdData.DataSource = Nothing


        ' RunDataAP is the background work and BindDataAP the invoked callback. Both work through
        ' the fields dsCar and dt.
        Dim bk As New BkWorkerNoDlg(Me)
        Try
            AddHandler bk.BkWorkerToDo, AddressOf RunDataAP
            AddHandler bk.BkWorkerInvoke, AddressOf BindDataAP


            bk.Start()

        Catch ex As Exception
            Exit Sub
        Finally
            bk = Nothing
            ' getCZdate runs before the dialog, and the czDate used in the loop below is compared
            ' against TRANS_DATE.
            getCZdate()
            If frmResAP.ShowDialog = Windows.Forms.DialogResult.OK Then
                '更新数据
                dsCar.AcceptChanges()
                '新增部分
                For Each row As DataRow In dt.Rows

                    ' After AcceptChanges, only the values written in this loop count as changes
                    ' when frmApRes receives dsCar. Each matched combination in dt is applied to
                    ' every vehicle row with the same customer, brand, model, from city, to city
                    ' and group; POL and DEL are not compared.
                    For Each rowI As DataRow In dsCar.Tables("IFM_PRE_LIST").Rows
                        If rowI("CUSTOMER").ToString = row("CUSTOMER").ToString AndAlso rowI("BRAND").ToString = row("BRAND").ToString AndAlso rowI("CAR_MODEL").ToString = row("CAR_MODEL").ToString _
                            AndAlso rowI("FROM_CITY").ToString = row("FROM_CITY").ToString AndAlso rowI("TO_CITY").ToString = row("TO_CITY").ToString AndAlso rowI("GROUP_NAME").ToString = row("GROUP_NAME").ToString Then
                            ' Only a positive rate is copied. A combination with no match keeps a
                            ' null UNIT_RATE_AP, which Val reads as 0.
                            If Val(row("UNIT_RATE_AP").ToString) > 0 Then
                                rowI("UNIT_RATE_AP") = row("UNIT_RATE_AP")
                                rowI("FREIGHT_POL2") = row("F_POL")
                                rowI("FREIGHT_DEL2") = row("F_DEL")
                                rowI("CONTRACT_ID2") = row("CONTRACT_ID2")
                                '按日期 卡日期不空 且小于传站日退出
                                If dsCar.Tables("IFM_PRE_LIST").Columns.Contains("TRANS_DATE") AndAlso Not IsDBNull(rowI("TRANS_DATE")) AndAlso rowI("TRANS_DATE") < czDate Then
                                    Continue For
                                End If

                                rowI("ESTIMATE_VALUE2") = row("UNIT_RATE_AP")
                            End If
                        End If

                    Next
                Next
                Dim frmRes As New frmApRes
                ' The updated vehicle rows are handed to frmApRes as its dataset.
                frmRes.ds = dsCar
                frmRes.ShowDialog()
            End If

        End Try

    End Sub

    Public Sub RunDataAP()
        '货币量匹配
        Dim dv As New DataView(dsCar.Tables(0))
        ' Distinct combinations are matched once each. For example, 40 vehicles sharing customer,
        ' brand, model, POL, FROM_CITY, DEL, TO_CITY and group become a single dt row.
        dt = dv.ToTable(True, "CUSTOMER", "BRAND", "CAR_MODEL", "POL", "FROM_CITY", "DEL", "TO_CITY", "GROUP_NAME")
        ' These result columns stay null on rows that find no destination match or no group level.
        dt.Columns.Add("F_POL")
        dt.Columns.Add("F_DEL")
        dt.Columns.Add("UNIT_RATE_AP", GetType(Decimal))
        dt.Columns.Add("ESTIMATE_VALUE2", GetType(Decimal))
        dt.Columns.Add("CONTRACT_ID2", GetType(Integer))

        '先取得所有的地点码信息
        Dim dtaddress As DataTable = UIProxy.GetDataSet("S_API_ADDRESS", " AND 1=1 ").Tables(0)

        ' The full address table above and this project's group levels are loaded once, before the
        ' loop. GetApByLevel reads dtLevel to map GROUP_NAME to a rate level.
        dtLevel = UIProxy.GetDataSet("S_AP_PROJECT_SUPPLIER", " AND PROJECT_ID=" & projectID).Tables(0)

        ' The caption shows progress as done/total, for example "12/40".
        Dim dlgWait As New WaitDialogForm("0/" & dt.Rows.Count, "请稍后")
        Dim iI As Integer = 0
        Try
            For Each row As DataRow In dt.Rows
                iI += 1
                dlgWait.Caption = iI.ToString & "/" & dt.Rows.Count
                '1、匹配工厂：完全匹配-POL-区县-城市-省份，品牌，车型。匹配过程中若出现多个工厂码匹配，则按卡车模就近原则自动分配给不同运价
                Dim brand As String = row("BRAND").ToString
                Dim modelT As String = row("CAR_MODEL").ToString
                Dim customer As String = row("CUSTOMER").ToString
                Dim groupName As String = row("GROUP_NAME").ToString

                Dim fromCityn As String = row("FROM_CITY").ToString
                Dim F_POL_AREA As String = ""
                Dim F_POL_CITY As String = ""
                Dim F_POL_PROVINCE As String = ""
                ' The three F_POL variables start blank and are passed to getApiAddress with the
                ' city and the address table. The level tests below compare against whatever they
                ' hold afterwards.
                BizHelper.getApiAddress(fromCityn, F_POL_AREA, F_POL_CITY, F_POL_PROVINCE, dtaddress)
                Dim toCity As String = row("TO_CITY").ToString

                Dim F_DEL_AREA As String = ""
                Dim F_DEL_CITY As String = ""
                Dim F_DEL_PROVINCE As String = ""
                BizHelper.getApiAddress(toCity, F_DEL_AREA, F_DEL_CITY, F_DEL_PROVINCE, dtaddress)

                ' The view covers every detail row at first and is narrowed to the origin matches
                ' further down.
                Dim dvDetail As DataView = New DataView(ds.Tables("S_AP_PROJECT_DETAIL"))
                Dim polAreas As String = ""
                Dim polCitys As String = ""
                Dim polProvinces As String = ""
                Dim delProvinces As String = ""
                ' Through Continue For, each detail row joins at most one bucket, chosen by its
                ' POL_LEVEL. 完全匹配 rows compare POL with FROM_CITY, while 区县, 城市 and 省份 rows
                ' compare the resolved area, city and province. Every bucket also needs the same
                ' customer and brand.
                For Each rowD As DataRow In ds.Tables("S_AP_PROJECT_DETAIL").Rows
                    '运价明细是按照优先级排序好的
                    '1、匹配工厂：完全匹配-POL-区县-城市-省份，品牌，车型。匹配过程中若出现多个工厂码匹配，则按卡车模就近原则自动分配给不同运价
                    If rowD("POL_LEVEL").ToString = "完全匹配" AndAlso fromCityn = rowD("POL").ToString AndAlso customer = rowD("CUSTOMER").ToString AndAlso brand = rowD("BRAND").ToString Then
                        ' A blank CAR_MODEL fits every model. Otherwise the value is a slash list
                        ' matched exactly: "A/B" fits A and B but not C.
                        If rowD("CAR_MODEL").ToString <> "" Then
                            If rowD("CAR_MODEL").ToString.Split(New Char() {"/"c}).Contains(modelT) = False Then
                                '型号不匹配
                                Continue For
                            End If
                        End If
                        polAreas &= "," & rowD("INTER_ID").ToString
                        Continue For
                    End If

                    If rowD("POL_LEVEL").ToString = "区县" AndAlso F_POL_AREA = rowD("POL_AREA").ToString AndAlso customer = rowD("CUSTOMER").ToString AndAlso brand = rowD("BRAND").ToString Then
                        If rowD("CAR_MODEL").ToString <> "" Then
                            If rowD("CAR_MODEL").ToString.Split(New Char() {"/"c}).Contains(modelT) = False Then
                                '型号不匹配
                                Continue For
                            End If
                        End If
                        ' The 区县 matches are collected in polCitys, the 城市 matches in polProvinces
                        ' and the 省份 matches in delProvinces.
                        polCitys &= "," & rowD("INTER_ID").ToString
                        Continue For
                    End If

                    If rowD("POL_LEVEL").ToString = "城市" AndAlso F_POL_CITY = rowD("POL_CITY").ToString AndAlso customer = rowD("CUSTOMER").ToString AndAlso brand = rowD("BRAND").ToString Then
                        If rowD("CAR_MODEL").ToString <> "" Then
                            If rowD("CAR_MODEL").ToString.Split(New Char() {"/"c}).Contains(modelT) = False Then
                                '型号不匹配
                                Continue For
                            End If
                        End If
                        polProvinces &= "," & rowD("INTER_ID").ToString
                        Continue For
                    End If
                    If rowD("POL_LEVEL").ToString = "省份" AndAlso F_POL_PROVINCE = rowD("POL_PROVINCE").ToString AndAlso customer = rowD("CUSTOMER").ToString AndAlso brand = rowD("BRAND").ToString Then
                        If rowD("CAR_MODEL").ToString <> "" Then
                            If rowD("CAR_MODEL").ToString.Split(New Char() {"/"c}).Contains(modelT) = False Then
                                '型号不匹配
                                Continue For
                            End If
                        End If
                        delProvinces &= "," & rowD("INTER_ID").ToString
                        Continue For
                    End If
                Next

                Dim inter_ID_IN As String = ""
                ' The most specific non-empty bucket wins and the others are ignored. Remove(0, 1)
                ' drops the leading comma, so ",12,15" becomes "12,15" and the filter becomes
                ' "INTER_ID IN (12,15)". fromCityn becomes the matched part for F_POL, except
                ' after a full match, which keeps FROM_CITY.
                If polAreas.Length > 0 Then
                    polAreas = polAreas.Remove(0, 1)
                    inter_ID_IN = " INTER_ID IN (" & polAreas & ")"
                ElseIf polCitys.Length > 0 Then
                    polCitys = polCitys.Remove(0, 1)
                    fromCityn = F_POL_AREA
                    inter_ID_IN = " INTER_ID IN (" & polCitys & ")"
                ElseIf polProvinces.Length > 0 Then
                    polProvinces = polProvinces.Remove(0, 1)
                    fromCityn = F_POL_CITY
                    inter_ID_IN = " INTER_ID IN (" & polProvinces & ")"
                ElseIf delProvinces.Length > 0 Then
                    delProvinces = delProvinces.Remove(0, 1)
                    inter_ID_IN = " INTER_ID IN (" & delProvinces & ")"
                    fromCityn = F_POL_PROVINCE
                Else
                    '没有运价数据
                    inter_ID_IN = "1=0"
                End If

                ' With no origin match the filter "1=0" empties the view, so no destination test
                ' below succeeds and the row keeps null results.
                dvDetail.RowFilter = inter_ID_IN

                Dim Rowfilter As String = ""

                ' Destination levels are tried from most to least specific on the filtered
                ' details. The first row of the first matching level is used, and F_DEL records
                ' the value that matched.
                Rowfilter = "DEL_LEVEL='完全匹配' AND DEL='" + toCity + "' "
                If dvDetail.ToTable().Select(Rowfilter).Length > 0 Then
                    row("F_POL") = fromCityn
                    row("F_DEL") = toCity
                    ' F_POL and F_DEL are set even when GetApByLevel then finds no group level and
                    ' writes no rate.
                    GetApByLevel(row, dvDetail.ToTable().Select(Rowfilter)(0), groupName)
                Else
                    Rowfilter = "DEL_LEVEL='区县' AND DEL_AREA='" + F_DEL_AREA + "' "
                    If dvDetail.ToTable().Select(Rowfilter).Length > 0 Then
                        row("F_POL") = fromCityn
                        row("F_DEL") = F_DEL_AREA
                        GetApByLevel(row, dvDetail.ToTable().Select(Rowfilter)(0), groupName)
                    Else
                        Rowfilter = "DEL_LEVEL='城市' AND DEL_CITY='" + F_DEL_CITY + "' "
                        If dvDetail.ToTable().Select(Rowfilter).Length > 0 Then
                            row("F_POL") = fromCityn
                            row("F_DEL") = F_DEL_CITY
                            GetApByLevel(row, dvDetail.ToTable().Select(Rowfilter)(0), groupName)
                        Else
                            Rowfilter = "DEL_LEVEL='省份' AND DEL_PROVINCE='" + F_DEL_PROVINCE + "' "
                            If dvDetail.ToTable().Select(Rowfilter).Length > 0 Then
                                row("F_POL") = fromCityn
                                row("F_DEL") = F_DEL_PROVINCE
                                GetApByLevel(row, dvDetail.ToTable().Select(Rowfilter)(0), groupName)
                            Else
                                '目的地无匹配数据
                            End If
                        End If
                    End If
                End If
            Next

        Catch ex As Exception
            ' The error is rethrown with a prefix and the original as its inner exception. Finally
            ' closes the wait dialog in either case.
            Throw New Exception("匹配出错：" & ex.Message, ex)
        Finally
            dlgWait.Close()
            dlgWait.Dispose()
        End Try
    End Sub

    Private Sub GetApByLevel(ByRef rowRes As DataRow, ByVal row As DataRow, ByVal groupName As String)
        ' When the group has no level row, no rate and no CONTRACT_ID2 are written.
        If dtLevel.Select("GROUP_NAME='" & groupName & "'").Length = 0 Then
            Exit Sub
        End If
        Dim rateLevel As String = dtLevel.Select("GROUP_NAME='" + groupName + "'")(0)("GROUP_LEVEL").ToString
        ' GROUP_LEVEL picks the AP column; for example, 三级 copies AP3 into both UNIT_RATE_AP and
        ' ESTIMATE_VALUE2. Any text outside 一级 to 十级 exits before CONTRACT_ID2 is set.
        If rateLevel = "一级" Then
            rowRes("UNIT_RATE_AP") = row("AP1")
            rowRes("ESTIMATE_VALUE2") = row("AP1")
        ElseIf rateLevel = "二级" Then
            rowRes("UNIT_RATE_AP") = row("AP2")
            rowRes("ESTIMATE_VALUE2") = row("AP2")
        ElseIf rateLevel = "三级" Then
            rowRes("UNIT_RATE_AP") = row("AP3")
            rowRes("ESTIMATE_VALUE2") = row("AP3")
        ElseIf rateLevel = "四级" Then
            rowRes("UNIT_RATE_AP") = row("AP4")
            rowRes("ESTIMATE_VALUE2") = row("AP4")
        ElseIf rateLevel = "五级" Then
            rowRes("UNIT_RATE_AP") = row("AP5")
            rowRes("ESTIMATE_VALUE2") = row("AP5")
        ElseIf rateLevel = "六级" Then
            rowRes("UNIT_RATE_AP") = row("AP6")
            rowRes("ESTIMATE_VALUE2") = row("AP6")
        ElseIf rateLevel = "七级" Then
            rowRes("UNIT_RATE_AP") = row("AP7")
            rowRes("ESTIMATE_VALUE2") = row("AP7")
        ElseIf rateLevel = "八级" Then
            rowRes("UNIT_RATE_AP") = row("AP8")
            rowRes("ESTIMATE_VALUE2") = row("AP8")
        ElseIf rateLevel = "九级" Then
            rowRes("UNIT_RATE_AP") = row("AP9")
            rowRes("ESTIMATE_VALUE2") = row("AP9")
        ElseIf rateLevel = "十级" Then
            rowRes("UNIT_RATE_AP") = row("AP10")
            rowRes("ESTIMATE_VALUE2") = row("AP10")
        Else
            Exit Sub
        End If
        ' CONTRACT_ID2 records the INTER_ID of the detail row that supplied the rate.
        rowRes("CONTRACT_ID2") = row("INTER_ID")
    End Sub


    Public Function getAPList(Optional ByVal slimit As String = "") As DataSet
        ' Vehicles are joined to their transport job for the group and date. The trans_date day
        ' must fall within the project's begin and end days, compared as yyyy-MM-dd text, whose
        ' order matches date order. Customer and brand must appear in the project's details, and
        ' ap_id must be null. slimit is appended as raw SQL after these conditions.
        Dim sSql As String = "select  ifm_pre_list.VIN,ifm_pre_list.acc_car_model car_model,ifm_pre_list.CAR_ID,IFM_PRE_LIST.BRAND,IFM_PRE_LIST.CUSTOMER,IFM_PRE_LIST.POL,IFM_PRE_LIST.DEL,IFM_PRE_LIST.FROM_CITY,IFM_PRE_LIST.TO_CITY,IFM_PRE_LIST.ESTIMATE_VALUE2,IFM_PRE_LIST.UNIT_RATE_AP,IFM_PRE_LIST.FREIGHT_POL2,IFM_PRE_LIST.FREIGHT_DEL2,IFM_PRE_LIST.CONTRACT_ID2,ifm_job_trans.group_name,ifm_job_trans.trans_date from ifm_pre_list,ifm_job_trans   " + _
                "where ifm_pre_list.trans_id = ifm_job_trans.trans_id(+) " + _
                " and to_char(ifm_job_trans.trans_date,'yyyy-MM-dd')>=(select to_char(begin_date,'yyyy-MM-dd') from S_AP_PROJECT where project_id = " + projectID + ") " + _
                " and to_char(ifm_job_trans.trans_date,'yyyy-MM-dd')<=(select to_char(end_date,'yyyy-MM-dd') from S_AP_PROJECT where project_id = " + projectID + ") " + _
                " and ifm_pre_list.customer in (select distinct customer from S_AP_PROJECT_DETAIL where project_id = " + projectID + ") " + _
                " and ifm_pre_list.brand in (select distinct brand from S_AP_PROJECT_DETAIL where project_id = " + projectID + ") " + _
                " and ifm_pre_list.ap_id is null " + slimit
        ' The result table is named IFM_PRE_LIST, the name getAP looks up when applying the
        ' matched rates.
        Return CommonHelper.GetDataBySql(sSql, "IFM_PRE_LIST")
    End Function

    Public Function getAPListTest(ByVal vin As String) As DataSet
        ' This selects the same columns as getAPList with only the VIN condition. Single quotes in
        ' the VIN are doubled to keep the SQL literal intact.
        Dim sSql As String = "select  ifm_pre_list.VIN,ifm_pre_list.acc_car_model car_model,ifm_pre_list.CAR_ID,IFM_PRE_LIST.BRAND,IFM_PRE_LIST.CUSTOMER,IFM_PRE_LIST.POL,IFM_PRE_LIST.DEL,IFM_PRE_LIST.FROM_CITY,IFM_PRE_LIST.TO_CITY,IFM_PRE_LIST.ESTIMATE_VALUE2,IFM_PRE_LIST.UNIT_RATE_AP,IFM_PRE_LIST.FREIGHT_POL2,IFM_PRE_LIST.FREIGHT_DEL2,IFM_PRE_LIST.CONTRACT_ID2,ifm_job_trans.group_name,ifm_job_trans.trans_date from ifm_pre_list,ifm_job_trans   " + _
              "where ifm_pre_list.trans_id = ifm_job_trans.trans_id(+) " + _
              " and ifm_pre_list.VIN ='" + Replace(vin, "'", "''") + "' "
        Return CommonHelper.GetDataBySql(sSql, "IFM_PRE_LIST")
    End Function


    Public Function getARList(Optional ByVal slimit As String = "") As DataSet
        ' This is the receivable-side counterpart of getAPList. It selects the rate, price and
        ' contract columns of that side and requires tax_id, instead of ap_id, to be null.
        Dim sSql As String = "select ifm_pre_list.VIN, ifm_pre_list.acc_car_model car_model,ifm_pre_list.CAR_ID,IFM_PRE_LIST.BRAND,IFM_PRE_LIST.CUSTOMER,IFM_PRE_LIST.POL,IFM_PRE_LIST.DEL,IFM_PRE_LIST.FROM_CITY,IFM_PRE_LIST.TO_CITY,IFM_PRE_LIST.ESTIMATE_VALUE,IFM_PRE_LIST.PRICE_BHS,IFM_PRE_LIST.PRICE_HS,IFM_PRE_LIST.UNIT_RATE,IFM_PRE_LIST.FREIGHT_POL,IFM_PRE_LIST.FREIGHT_DEL,IFM_PRE_LIST.CONTRACT_ID,ifm_job_trans.group_name,ifm_job_trans.trans_date from ifm_pre_list,ifm_job_trans   " + _
                "where ifm_pre_list.trans_id = ifm_job_trans.trans_id(+) " + _
                " and to_char(ifm_job_trans.trans_date,'yyyy-MM-dd')>=(select to_char(begin_date,'yyyy-MM-dd') from S_AP_PROJECT where project_id = " + projectID + ") " + _
                " and to_char(ifm_job_trans.trans_date,'yyyy-MM-dd')<=(select to_char(end_date,'yyyy-MM-dd') from S_AP_PROJECT where project_id = " + projectID + ") " + _
                " and ifm_pre_list.customer in (select distinct customer from S_AP_PROJECT_DETAIL where project_id = " + projectID + ") " + _
                " and ifm_pre_list.brand in (select distinct brand from S_AP_PROJECT_DETAIL where project_id = " + projectID + ") " + _
                " and ifm_pre_list.tax_id is null " + slimit
        Return CommonHelper.GetDataBySql(sSql, "IFM_PRE_LIST")
    End Function


    Public Function getARListTest(ByVal vin As String) As DataSet
        ' This is the receivable-side counterpart of getAPListTest, limited to one VIN with its
        ' quotes doubled.
        Dim sSql As String = "select ifm_pre_list.VIN, ifm_pre_list.acc_car_model car_model,ifm_pre_list.CAR_ID,IFM_PRE_LIST.BRAND,IFM_PRE_LIST.CUSTOMER,IFM_PRE_LIST.POL,IFM_PRE_LIST.DEL,IFM_PRE_LIST.FROM_CITY,IFM_PRE_LIST.TO_CITY,IFM_PRE_LIST.ESTIMATE_VALUE,IFM_PRE_LIST.PRICE_BHS,IFM_PRE_LIST.PRICE_HS,IFM_PRE_LIST.UNIT_RATE,IFM_PRE_LIST.FREIGHT_POL,IFM_PRE_LIST.FREIGHT_DEL,IFM_PRE_LIST.CONTRACT_ID,ifm_job_trans.group_name,ifm_job_trans.trans_date from ifm_pre_list,ifm_job_trans   " + _
                "where ifm_pre_list.trans_id = ifm_job_trans.trans_id(+) " + _
                " and ifm_pre_list.vin='" + Replace(vin, "'", "''") + "' "
        Return CommonHelper.GetDataBySql(sSql, "IFM_PRE_LIST")
    End Function

End Class
