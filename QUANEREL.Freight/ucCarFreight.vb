' Loads a pre-settlement list of vehicle shipments, lets the user pick a freight contract, and
' matches each distinct customer, brand, model and route combination against that contract's rules
' to fill in rates. A search fills ds, and the contract picker sets currContractID. GenUnitRate
' then asks which price columns to fill, runs RunData through a worker object and binds the
' resulting dt to a result form with BindData. If the user accepts that form and RunData raised
' nothing, the matched values are copied back into every list row with the same key. The save
' button later sends ds to the server, so a search and a contract choice must both come before a
' rate run.
Imports System
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports System.Collections.Generic
Imports QUANEREL.Common
Imports TMS.GUI.Control
Imports TMS.GUI.LogixConnector
Imports DevExpress.XtraBars


Public Class ucCarFreight
    ''' <summary>
    ''' The search result set. GenUnitRate reads Tables(0) and writes back into table IFM_PRE_LIST,
    ''' and the save button sends its pending changes. It is replaced on each search.
    ''' </summary>
    Public ds As DataSet
    ''' <summary>
    ''' Text from the price-choice dialog. Each price column is filled only if its name occurs in
    ''' this string, tested with Contains.
    ''' </summary>
    Private selPrice As String
    ''' <summary>
    ''' Exception caught inside RunData. It is reset before each run and checked after the result
    ''' form closes, so a failed match never writes results back.
    ''' </summary>
    Private runError As Exception
    ''' <summary>
    ''' Id of the chosen contract, empty when none. It is concatenated unquoted into the contract
    ''' and rule filters, so it must be a numeric string. GenUnitRate does nothing while it is
    ''' empty.
    ''' </summary>
    Public currContractID As String = ""
    ''' <summary>
    ''' One row per distinct shipment key plus result columns. RunData builds it, BindData shows it
    ''' and GenUnitRate reads it back.
    ''' </summary>
    Private dt As DataTable
    ''' <summary>
    ''' Result form created once and reused on every run. Its grid is cleared before each run so
    ''' earlier results are not shown while matching.
    ''' </summary>
    Private frmRes As New frmUnitRateResult
    ''' <summary>
    ''' Sets up the search panel under the freight-settlement caption and fills the control's combo
    ''' boxes.
    ''' </summary>
    Private Sub ucCarFreight_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        CommonHelper.InitSearchPanel("运费结算", FlowLayoutPanel1)
        CommonHelper.InitComboBoxEdit(Me)
    End Sub


    ''' <summary>
    ''' Clears every search condition but leaves the loaded grid and ds as they are.
    ''' </summary>
    Private Sub CResetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CResetButton1.Click
        CommonHelper.resetSearchPnl(FlowLayoutPanel1)
    End Sub

    ''' <summary>
    ''' Builds the filter from the search panel and stops with a message when no condition is set,
    ''' so no unfiltered query is issued from here.
    ''' </summary>
    Private Sub CSearchButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSearchButton1.Click
        Dim sLimit As String = CommonHelper.getSearchPnlSlimit(FlowLayoutPanel1)
        If sLimit = "" Then
            ShowAlertMsg("请至少选择一项查询条件")
            Exit Sub
        End If


        ' Replaces ds entirely, discarding any unsaved rate write-back from an earlier search.
        ds = CommonHelper.getGridData(grdTrans.SQL, sLimit, "IFM_PRE_LIST")
        grdTrans.DataSource = ds.Tables(0)
    End Sub

    ''' <summary>
    ''' Opens the contract picker. On OK it keeps the contract id for matching and shows contract
    ''' number, customer and brand joined with hyphens.
    ''' </summary>
    Private Sub btnSelContract_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelContract.Click

        Dim selContractFrm As New frmSelectContract
        If selContractFrm.ShowDialog = Windows.Forms.DialogResult.OK Then
            currContractID = selContractFrm.SelRow.Item("CONTRACT_ID").ToString
            edtContract.Text = selContractFrm.SelRow.Item("CONTRACT_NO").ToString & "-" & selContractFrm.SelRow.Item("CUSTOMER").ToString & "-" & selContractFrm.SelRow.Item("BRAND").ToString
        End If
    End Sub

    ''' <summary>
    ''' Clears the chosen contract. With the id empty, GenUnitRate returns without prompting.
    ''' </summary>
    Private Sub CButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton2.Click
        currContractID = ""
        edtContract.Text = ""
    End Sub

    Private Sub btnFreight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFreight.Click
        GenUnitRate()
    End Sub

    ''' <summary>
    ''' Core matching. It reduces the list to distinct keys, loads one contract with its rules, and
    ''' for each key picks a rule by origin precision first (exact, district, city, province) and by
    ''' destination precision second, in the same order. The first origin tier whose rules also
    ''' contain a matching destination wins. A tier with origin hits but no destination hit falls
    ''' through to the next coarser origin tier. Keys with no match keep null result columns, and
    ''' any exception ends the loop and is kept in runError instead of being thrown.
    ''' </summary>
    Public Sub RunData()
        Dim r_ci As DataRow
        Dim rule_ci As DataRow
        Dim dv_ci As DataView
        Dim f_pol As String
        Dim f_del As String
        Dim r_pol_ci As String
        Dim r_pol_cy_s As String
        Dim r_pol_sh As String
        Dim r_pol_sf As String
        Dim r_del_ci As String
        Dim r_del_cy_s As String
        Dim r_del_sh As String
        Dim r_del_sf As String
        Dim s_r_pol As String
        Dim s_r_pol_sh As String
        Dim s_r_pol_sf As String
        Dim s_r_pol_cy As String
        Dim sql As String

        ' ToTable(True, ...) keeps distinct combinations of the seven key columns. For example, 40
        ' list rows sharing one customer, brand, model and route become one row that is matched
        ' once.
        dt = (New DataView(ds.Tables(0))).ToTable(True, "CUSTOMER", "BRAND", "CAR_MODEL", "POL", "DEL", "FROM_CITY", "TO_CITY")

        dt.Columns.Add("F_POL", GetType(String))
        dt.Columns.Add("F_DEL", GetType(String))
        dt.Columns.Add("UNIT_RATE", GetType(Decimal))
        dt.Columns.Add("PRICE_HS", GetType(Decimal))
        dt.Columns.Add("PRICE_BHS", GetType(Decimal))
        dt.Columns.Add("ESTIMATE_VALUE", GetType(Decimal))
        ' Typed Integer. The string contract id assigned later is converted by the column on
        ' assignment.
        dt.Columns.Add("CONTRACT_ID", GetType(Integer))
        Dim dsContract As DataSet
        ' Both queries use the same contract id. Merge adds the rule table beside S_CONTRACT so
        ' both are reached by table name below.
        dsContract = UIProxy.GetDataSet("S_CONTRACT", " AND CONTRACT_ID =" & currContractID)
        dsContract.Merge(UIProxy.GetDataSet("S_CONTRACT_RULE", " AND CONTRACT_ID =" & currContractID).Tables(0))


        Dim custBrand As String
        Dim ruleCustBrand As String
        Dim carModel As String
        Dim ruleCustomer As String

        Dim waitDialog As DevExpress.Utils.WaitDialogForm
        ' The caption shows progress as done/total, starting at 0/N.
        waitDialog = New DevExpress.Utils.WaitDialogForm(("0/" & dt.Rows.Count), "请稍后")
        Dim i As Integer = 0

        Try

            For Each r As DataRow In dt.Rows
                i += 1
                waitDialog.Caption = i.ToString & "/" & dt.Rows.Count

                ' The contract row is the same for every key. If the query returned no contract
                ' row, this throws and the Catch records it in runError.
                r_ci = dsContract.Tables("S_CONTRACT").Rows(0)
                custBrand = r("BRAND").ToString
                ruleCustBrand = r_ci("BRAND").ToString
                carModel = r("CAR_MODEL").ToString
                ruleCustomer = r_ci("CUSTOMER").ToString

                ' Keys for a customer other than the contract's are skipped and keep null results.
                If ruleCustomer <> r("CUSTOMER").ToString Then
                    Continue For
                End If

                ' The contract brand field is a slash-separated list compared entry by entry.
                ' Contract brand "A/B" accepts "B" but not "C", and "AB" does not match either
                ' entry.
                If Not ruleCustBrand.Split("/").Contains(custBrand) Then
                    Continue For
                End If


                f_pol = r("POL").ToString
                r_pol_ci = r("FROM_CITY").ToString
                r_pol_sh = ""
                r_pol_sf = ""
                r_pol_cy_s = ""
                ' The district, city and province strings are reset to empty first. Whatever this
                ' call leaves in them is what the district, city and province origin rules are
                ' compared with.
                BizHelper.getApiAddress(r_pol_ci, r_pol_cy_s, r_pol_sh, r_pol_sf, Nothing)

                f_del = r("DEL").ToString
                r_del_ci = r("TO_CITY").ToString
                r_del_sh = ""
                r_del_sf = ""
                r_del_cy_s = ""
                ' The same lookup is done for the destination city; the three results feed the
                ' destination filters below.
                BizHelper.getApiAddress(r_del_ci, r_del_cy_s, r_del_sh, r_del_sf, Nothing)
                ' View over all rules. Its RowFilter is set below to each origin tier's rule ids
                ' in turn.
                dv_ci = New DataView(dsContract.Tables("S_CONTRACT_RULE"))

                s_r_pol = ""
                s_r_pol_sh = ""
                s_r_pol_cy = ""
                s_r_pol_sf = ""

                ' Sorts every rule into at most one origin-tier list by POL_LEVEL. It appends
                ' ",id" only for rules whose origin, brand list and optional car-model list fit
                ' this key. A rule whose model list excludes the model is dropped through Continue
                ' For.
                For Each rule_ci In dsContract.Tables("S_CONTRACT_RULE").Rows
                    If rule_ci("POL_LEVEL").ToString = "完全匹配" Then

                        ' Exact tier: the rule's POL may equal either the row's POL or its
                        ' FROM_CITY.
                        If rule_ci("POL").ToString = f_pol OrElse rule_ci("POL").ToString = r_pol_ci Then
                            If ruleCustomer = r("CUSTOMER").ToString Then
                                If rule_ci("BRAND").ToString.Split("/").Contains(custBrand) Then
                                    ' An empty CAR_MODEL means the rule applies to every model.
                                    ' Otherwise the model must be one of its slash-separated
                                    ' entries.
                                    If rule_ci("CAR_MODEL").ToString <> "" Then
                                        If Not rule_ci("CAR_MODEL").ToString.Split("/").Contains(carModel) Then
                                            Continue For
                                        End If

                                    End If
                                    ' Builds a list such as ",12,15". The leading comma is removed
                                    ' before the list is used.
                                    s_r_pol &= "," & rule_ci("RULE_ID").ToString
                                    Continue For
                                End If
                            End If
                        End If
                    End If

                    ' District tier compares POL_DISTRICT with the resolved origin district.
                    If rule_ci("POL_LEVEL").ToString = "区县" Then
                        If rule_ci("POL_DISTRICT").ToString = r_pol_cy_s Then
                            If ruleCustomer = r("CUSTOMER").ToString Then
                                If rule_ci("BRAND").ToString.Split("/").Contains(custBrand) Then
                                    If rule_ci("CAR_MODEL").ToString <> "" Then
                                        If Not rule_ci("CAR_MODEL").ToString.Split("/").Contains(carModel) Then
                                            Continue For
                                        End If

                                    End If
                                    s_r_pol_cy &= "," & rule_ci("RULE_ID").ToString
                                    Continue For
                                End If
                            End If
                        End If
                    End If


                    ' City tier compares POL_CITY with the resolved origin city.
                    If rule_ci("POL_LEVEL").ToString = "市" Then
                        If rule_ci("POL_CITY").ToString = r_pol_sh Then
                            If ruleCustomer = r("CUSTOMER").ToString Then
                                If rule_ci("BRAND").ToString.Split("/").Contains(custBrand) Then
                                    If rule_ci("CAR_MODEL").ToString <> "" Then
                                        If Not rule_ci("CAR_MODEL").ToString.Split("/").Contains(carModel) Then
                                            Continue For
                                        End If

                                    End If
                                    s_r_pol_sh &= "," & rule_ci("RULE_ID").ToString
                                    Continue For
                                End If
                            End If
                        End If
                    End If

                    ' Province tier compares POL_PROVINCE with the resolved origin province.
                    If rule_ci("POL_LEVEL").ToString = "省" Then
                        If rule_ci("POL_PROVINCE").ToString = r_pol_sf Then
                            If ruleCustomer = r("CUSTOMER").ToString Then
                                If rule_ci("BRAND").ToString.Split("/").Contains(custBrand) Then
                                    If rule_ci("CAR_MODEL").ToString <> "" Then
                                        If Not rule_ci("CAR_MODEL").ToString.Split("/").Contains(carModel) Then
                                            Continue For
                                        End If

                                    End If
                                    s_r_pol_sf &= "," & rule_ci("RULE_ID").ToString
                                    Continue For
                                End If

                            End If
                        End If
                    End If
                Next

                ' Exact-origin rules are tried first. Within them, destinations go exact,
                ' district, city, province, and the first hit ends this key via Continue For.
                If s_r_pol.Length > 0 Then

                    ' ",12,15" becomes "12,15", giving the filter "RULE_ID IN (12,15)".
                    s_r_pol = s_r_pol.Remove(0, 1)

                    sql = " RULE_ID IN (" & s_r_pol & ")"

                    dv_ci.RowFilter = sql

                    ' Single quotes in DEL and TO_CITY are doubled so the filter expression stays
                    ' valid. As with the origin, either the DEL value or the destination city may
                    ' match.
                    sql = "DEL_LEVEL='完全匹配' AND (DEL='" & f_del.Replace("'", "''") & "' or DEL = '" & r_del_ci.Replace("'", "''") & "') "
                    ' When several rules pass, Select(...)(0) takes the first in view order, and
                    ' every price is read from that same first row.
                    If dv_ci.ToTable.Select(sql).Length > 0 Then
                        r("F_POL") = f_pol
                        ' For an exact destination, F_DEL records both DEL and TO_CITY, e.g.
                        ' "D1/CityX". Coarser tiers store only the resolved district, city or
                        ' province.
                        r("F_DEL") = f_del & "/" & r_del_ci

                        ' Only price columns named in selPrice are filled. UNIT_RATE takes the
                        ' rule's AR_AMOUNT; the others copy the same-named rule column.
                        If selPrice.Contains("UNIT_RATE") Then
                            r("UNIT_RATE") = dv_ci.ToTable.Select(sql)(0)("AR_AMOUNT")
                        End If

                        If selPrice.Contains("PRICE_HS") Then
                            r("PRICE_HS") = dv_ci.ToTable.Select(sql)(0)("PRICE_HS")
                        End If

                        If selPrice.Contains("PRICE_BHS") Then
                            r("PRICE_BHS") = dv_ci.ToTable.Select(sql)(0)("PRICE_BHS")
                        End If

                        If selPrice.Contains("ESTIMATE_VALUE") Then
                            r("ESTIMATE_VALUE") = dv_ci.ToTable.Select(sql)(0)("ESTIMATE_VALUE")
                        End If

                        ' Set only when a rule matched, so a null CONTRACT_ID marks an unmatched
                        ' key.
                        r("CONTRACT_ID") = currContractID

                        Continue For
                    End If

                    ' Reached only when no exact-destination rule exists among this origin tier's
                    ' rules.
                    sql = "DEL_LEVEL='区县' AND ( DEL_DISTRICT='" & r_del_cy_s & "' ) "
                    If dv_ci.ToTable.Select(sql).Length > 0 Then
                        r("F_POL") = f_pol
                        r("F_DEL") = r_del_cy_s

                        If selPrice.Contains("UNIT_RATE") Then
                            r("UNIT_RATE") = dv_ci.ToTable.Select(sql)(0)("AR_AMOUNT")
                        End If

                        If selPrice.Contains("PRICE_HS") Then
                            r("PRICE_HS") = dv_ci.ToTable.Select(sql)(0)("PRICE_HS")
                        End If

                        If selPrice.Contains("PRICE_BHS") Then
                            r("PRICE_BHS") = dv_ci.ToTable.Select(sql)(0)("PRICE_BHS")
                        End If

                        If selPrice.Contains("ESTIMATE_VALUE") Then
                            r("ESTIMATE_VALUE") = dv_ci.ToTable.Select(sql)(0)("ESTIMATE_VALUE")
                        End If

                        r("CONTRACT_ID") = currContractID
                        Continue For
                    End If

                    ' Reached only when neither exact nor district destinations matched in this
                    ' tier.
                    sql = "DEL_LEVEL='市' AND (DEL_CITY='" & r_del_sh & "') "
                    If dv_ci.ToTable.Select(sql).Length > 0 Then
                        r("F_POL") = f_pol
                        r("F_DEL") = r_del_sh

                        If selPrice.Contains("UNIT_RATE") Then
                            r("UNIT_RATE") = dv_ci.ToTable.Select(sql)(0)("AR_AMOUNT")
                        End If

                        If selPrice.Contains("PRICE_HS") Then
                            r("PRICE_HS") = dv_ci.ToTable.Select(sql)(0)("PRICE_HS")
                        End If

                        If selPrice.Contains("PRICE_BHS") Then
                            r("PRICE_BHS") = dv_ci.ToTable.Select(sql)(0)("PRICE_BHS")
                        End If

                        If selPrice.Contains("ESTIMATE_VALUE") Then
                            r("ESTIMATE_VALUE") = dv_ci.ToTable.Select(sql)(0)("ESTIMATE_VALUE")
                        End If

                        r("CONTRACT_ID") = currContractID
                        Continue For
                    End If

                    ' Last destination level for exact origins. If it also misses, control falls
                    ' through to the district-origin tier.
                    sql = "DEL_LEVEL='省' AND (DEL_PROVINCE='" & r_del_sf & "' ) "
                    If dv_ci.ToTable.Select(sql).Length > 0 Then
                        r("F_POL") = f_pol
                        r("F_DEL") = r_del_sf

                        If selPrice.Contains("UNIT_RATE") Then
                            r("UNIT_RATE") = dv_ci.ToTable.Select(sql)(0)("AR_AMOUNT")
                        End If

                        If selPrice.Contains("PRICE_HS") Then
                            r("PRICE_HS") = dv_ci.ToTable.Select(sql)(0)("PRICE_HS")
                        End If

                        If selPrice.Contains("PRICE_BHS") Then
                            r("PRICE_BHS") = dv_ci.ToTable.Select(sql)(0)("PRICE_BHS")
                        End If

                        If selPrice.Contains("ESTIMATE_VALUE") Then
                            r("ESTIMATE_VALUE") = dv_ci.ToTable.Select(sql)(0)("ESTIMATE_VALUE")
                        End If

                        r("CONTRACT_ID") = currContractID

                        Continue For
                    End If

                End If


                ' District-origin tier, tried only when the exact tier is empty or found no
                ' destination. F_POL now records the resolved origin district instead of POL.
                If s_r_pol_cy.Length > 0 Then

                    s_r_pol_cy = s_r_pol_cy.Remove(0, 1)

                    sql = " RULE_ID IN (" & s_r_pol_cy & ")"

                    dv_ci.RowFilter = sql

                    sql = "DEL_LEVEL='完全匹配' AND (DEL='" & f_del.Replace("'", "''") & "' or DEL='" & r_del_ci.Replace("'", "''") & "') "
                    If dv_ci.ToTable.Select(sql).Length > 0 Then
                        ' F_POL holds the resolved origin district here, while F_DEL uses the
                        ' DEL/TO_CITY form of an exact destination.
                        r("F_POL") = r_pol_cy_s
                        r("F_DEL") = f_del & "/" & r_del_ci

                        If selPrice.Contains("UNIT_RATE") Then
                            r("UNIT_RATE") = dv_ci.ToTable.Select(sql)(0)("AR_AMOUNT")
                        End If

                        If selPrice.Contains("PRICE_HS") Then
                            r("PRICE_HS") = dv_ci.ToTable.Select(sql)(0)("PRICE_HS")
                        End If

                        If selPrice.Contains("PRICE_BHS") Then
                            r("PRICE_BHS") = dv_ci.ToTable.Select(sql)(0)("PRICE_BHS")
                        End If

                        If selPrice.Contains("ESTIMATE_VALUE") Then
                            r("ESTIMATE_VALUE") = dv_ci.ToTable.Select(sql)(0)("ESTIMATE_VALUE")
                        End If

                        r("CONTRACT_ID") = currContractID
                        Continue For
                    End If


                    sql = "DEL_LEVEL='区县' AND (DEL_DISTRICT='" & r_del_cy_s & "') "
                    If dv_ci.ToTable.Select(sql).Length > 0 Then
                        r("F_POL") = r_pol_cy_s
                        r("F_DEL") = r_del_cy_s

                        If selPrice.Contains("UNIT_RATE") Then
                            r("UNIT_RATE") = dv_ci.ToTable.Select(sql)(0)("AR_AMOUNT")
                        End If

                        If selPrice.Contains("PRICE_HS") Then
                            r("PRICE_HS") = dv_ci.ToTable.Select(sql)(0)("PRICE_HS")
                        End If

                        If selPrice.Contains("PRICE_BHS") Then
                            r("PRICE_BHS") = dv_ci.ToTable.Select(sql)(0)("PRICE_BHS")
                        End If

                        If selPrice.Contains("ESTIMATE_VALUE") Then
                            r("ESTIMATE_VALUE") = dv_ci.ToTable.Select(sql)(0)("ESTIMATE_VALUE")
                        End If

                        r("CONTRACT_ID") = currContractID
                        Continue For
                    End If


                    sql = "DEL_LEVEL='市' AND ( DEL_CITY='" & r_del_sh & "' )"
                    If dv_ci.ToTable.Select(sql).Length > 0 Then
                        r("F_POL") = r_pol_cy_s
                        r("F_DEL") = r_del_sh

                        If selPrice.Contains("UNIT_RATE") Then
                            r("UNIT_RATE") = dv_ci.ToTable.Select(sql)(0)("AR_AMOUNT")
                        End If

                        If selPrice.Contains("PRICE_HS") Then
                            r("PRICE_HS") = dv_ci.ToTable.Select(sql)(0)("PRICE_HS")
                        End If

                        If selPrice.Contains("PRICE_BHS") Then
                            r("PRICE_BHS") = dv_ci.ToTable.Select(sql)(0)("PRICE_BHS")
                        End If

                        If selPrice.Contains("ESTIMATE_VALUE") Then
                            r("ESTIMATE_VALUE") = dv_ci.ToTable.Select(sql)(0)("ESTIMATE_VALUE")
                        End If

                        r("CONTRACT_ID") = currContractID
                        Continue For
                    End If


                    sql = "DEL_LEVEL='省' AND ( DEL_PROVINCE='" & r_del_sf & "') "
                    If dv_ci.ToTable.Select(sql).Length > 0 Then
                        r("F_POL") = r_pol_cy_s
                        r("F_DEL") = r_del_sf

                        If selPrice.Contains("UNIT_RATE") Then
                            r("UNIT_RATE") = dv_ci.ToTable.Select(sql)(0)("AR_AMOUNT")
                        End If

                        If selPrice.Contains("PRICE_HS") Then
                            r("PRICE_HS") = dv_ci.ToTable.Select(sql)(0)("PRICE_HS")
                        End If

                        If selPrice.Contains("PRICE_BHS") Then
                            r("PRICE_BHS") = dv_ci.ToTable.Select(sql)(0)("PRICE_BHS")
                        End If

                        If selPrice.Contains("ESTIMATE_VALUE") Then
                            r("ESTIMATE_VALUE") = dv_ci.ToTable.Select(sql)(0)("ESTIMATE_VALUE")
                        End If

                        r("CONTRACT_ID") = currContractID
                        Continue For
                    End If
                End If

                ' City-origin tier, with F_POL set to the resolved origin city.
                If s_r_pol_sh.Length > 0 Then

                    s_r_pol_sh = s_r_pol_sh.Remove(0, 1)

                    sql = " RULE_ID IN (" & s_r_pol_sh & ")"
                    dv_ci.RowFilter = sql

                    sql = "DEL_LEVEL='完全匹配' AND (DEL='" & f_del.Replace("'", "''") & "' or  DEL='" & r_del_ci.Replace("'", "''") & "') "
                    If dv_ci.ToTable.Select(sql).Length > 0 Then
                        r("F_POL") = r_pol_sh
                        r("F_DEL") = f_del & "/" & r_del_ci

                        If selPrice.Contains("UNIT_RATE") Then
                            r("UNIT_RATE") = dv_ci.ToTable.Select(sql)(0)("AR_AMOUNT")
                        End If

                        If selPrice.Contains("PRICE_HS") Then
                            r("PRICE_HS") = dv_ci.ToTable.Select(sql)(0)("PRICE_HS")
                        End If

                        If selPrice.Contains("PRICE_BHS") Then
                            r("PRICE_BHS") = dv_ci.ToTable.Select(sql)(0)("PRICE_BHS")
                        End If

                        If selPrice.Contains("ESTIMATE_VALUE") Then
                            r("ESTIMATE_VALUE") = dv_ci.ToTable.Select(sql)(0)("ESTIMATE_VALUE")
                        End If

                        r("CONTRACT_ID") = currContractID
                        Continue For
                    End If

                    sql = "DEL_LEVEL='区县' AND (DEL_DISTRICT='" & r_del_cy_s & "') "
                    If dv_ci.ToTable.Select(sql).Length > 0 Then
                        r("F_POL") = r_pol_sh
                        r("F_DEL") = r_del_cy_s

                        If selPrice.Contains("UNIT_RATE") Then
                            r("UNIT_RATE") = dv_ci.ToTable.Select(sql)(0)("AR_AMOUNT")
                        End If

                        If selPrice.Contains("PRICE_HS") Then
                            r("PRICE_HS") = dv_ci.ToTable.Select(sql)(0)("PRICE_HS")
                        End If

                        If selPrice.Contains("PRICE_BHS") Then
                            r("PRICE_BHS") = dv_ci.ToTable.Select(sql)(0)("PRICE_BHS")
                        End If

                        If selPrice.Contains("ESTIMATE_VALUE") Then
                            r("ESTIMATE_VALUE") = dv_ci.ToTable.Select(sql)(0)("ESTIMATE_VALUE")
                        End If

                        r("CONTRACT_ID") = currContractID
                        Continue For
                    End If

                    sql = "DEL_LEVEL='市' AND ( DEL_CITY='" & r_del_sh & "') "
                    If dv_ci.ToTable.Select(sql).Length > 0 Then
                        r("F_POL") = r_pol_sh
                        r("F_DEL") = r_del_sh

                        If selPrice.Contains("UNIT_RATE") Then
                            r("UNIT_RATE") = dv_ci.ToTable.Select(sql)(0)("AR_AMOUNT")
                        End If

                        If selPrice.Contains("PRICE_HS") Then
                            r("PRICE_HS") = dv_ci.ToTable.Select(sql)(0)("PRICE_HS")
                        End If

                        If selPrice.Contains("PRICE_BHS") Then
                            r("PRICE_BHS") = dv_ci.ToTable.Select(sql)(0)("PRICE_BHS")
                        End If

                        If selPrice.Contains("ESTIMATE_VALUE") Then
                            r("ESTIMATE_VALUE") = dv_ci.ToTable.Select(sql)(0)("ESTIMATE_VALUE")
                        End If

                        r("CONTRACT_ID") = currContractID
                        Continue For
                    End If

                    sql = "DEL_LEVEL='省' AND (DEL_PROVINCE='" & r_del_sf & "') "
                    If dv_ci.ToTable.Select(sql).Length > 0 Then
                        r("F_POL") = r_pol_sh
                        r("F_DEL") = r_del_sf

                        If selPrice.Contains("UNIT_RATE") Then
                            r("UNIT_RATE") = dv_ci.ToTable.Select(sql)(0)("AR_AMOUNT")
                        End If

                        If selPrice.Contains("PRICE_HS") Then
                            r("PRICE_HS") = dv_ci.ToTable.Select(sql)(0)("PRICE_HS")
                        End If

                        If selPrice.Contains("PRICE_BHS") Then
                            r("PRICE_BHS") = dv_ci.ToTable.Select(sql)(0)("PRICE_BHS")
                        End If

                        If selPrice.Contains("ESTIMATE_VALUE") Then
                            r("ESTIMATE_VALUE") = dv_ci.ToTable.Select(sql)(0)("ESTIMATE_VALUE")
                        End If

                        r("CONTRACT_ID") = currContractID
                        Continue For
                    End If

                End If

                ' Province-origin tier, the last fallback. It uses nested Else branches instead of
                ' Continue For and keeps the same first-hit order, since nothing follows it in the
                ' loop.
                If s_r_pol_sf.Length > 0 Then

                    s_r_pol_sf = s_r_pol_sf.Remove(0, 1)

                    sql = " RULE_ID IN (" & s_r_pol_sf & ")"
                    dv_ci.RowFilter = sql

                    sql = "DEL_LEVEL='完全匹配' AND (DEL='" & f_del.Replace("'", "''") & "' or DEL='" & r_del_ci.Replace("'", "''") & "' ) "
                    If dv_ci.ToTable.Select(sql).Length > 0 Then
                        r("F_POL") = r_pol_sf
                        r("F_DEL") = f_del & "/" & r_del_ci

                        If selPrice.Contains("UNIT_RATE") Then
                            r("UNIT_RATE") = dv_ci.ToTable.Select(sql)(0)("AR_AMOUNT")
                        End If

                        If selPrice.Contains("PRICE_HS") Then
                            r("PRICE_HS") = dv_ci.ToTable.Select(sql)(0)("PRICE_HS")
                        End If

                        If selPrice.Contains("PRICE_BHS") Then
                            r("PRICE_BHS") = dv_ci.ToTable.Select(sql)(0)("PRICE_BHS")
                        End If

                        If selPrice.Contains("ESTIMATE_VALUE") Then
                            r("ESTIMATE_VALUE") = dv_ci.ToTable.Select(sql)(0)("ESTIMATE_VALUE")
                        End If

                        r("CONTRACT_ID") = currContractID
                    Else

                        sql = "DEL_LEVEL='区县' AND (DEL_DISTRICT='" & r_del_cy_s & "') "
                        If dv_ci.ToTable.Select(sql).Length > 0 Then
                            r("F_POL") = r_pol_sf
                            r("F_DEL") = r_del_cy_s

                            If selPrice.Contains("UNIT_RATE") Then
                                r("UNIT_RATE") = dv_ci.ToTable.Select(sql)(0)("AR_AMOUNT")
                            End If

                            If selPrice.Contains("PRICE_HS") Then
                                r("PRICE_HS") = dv_ci.ToTable.Select(sql)(0)("PRICE_HS")
                            End If

                            If selPrice.Contains("PRICE_BHS") Then
                                r("PRICE_BHS") = dv_ci.ToTable.Select(sql)(0)("PRICE_BHS")
                            End If

                            If selPrice.Contains("ESTIMATE_VALUE") Then
                                r("ESTIMATE_VALUE") = dv_ci.ToTable.Select(sql)(0)("ESTIMATE_VALUE")
                            End If

                            r("CONTRACT_ID") = currContractID
                        Else
                            sql = "DEL_LEVEL='市' AND (DEL_CITY='" & r_del_sh & "') "
                            If dv_ci.ToTable.Select(sql).Length > 0 Then
                                r("F_POL") = r_pol_sf
                                r("F_DEL") = r_del_sh

                                If selPrice.Contains("UNIT_RATE") Then
                                    r("UNIT_RATE") = dv_ci.ToTable.Select(sql)(0)("AR_AMOUNT")
                                End If

                                If selPrice.Contains("PRICE_HS") Then
                                    r("PRICE_HS") = dv_ci.ToTable.Select(sql)(0)("PRICE_HS")
                                End If

                                If selPrice.Contains("PRICE_BHS") Then
                                    r("PRICE_BHS") = dv_ci.ToTable.Select(sql)(0)("PRICE_BHS")
                                End If

                                If selPrice.Contains("ESTIMATE_VALUE") Then
                                    r("ESTIMATE_VALUE") = dv_ci.ToTable.Select(sql)(0)("ESTIMATE_VALUE")
                                End If

                                r("CONTRACT_ID") = currContractID
                            Else

                                sql = "DEL_LEVEL='省' AND (DEL_PROVINCE='" & r_del_sf & "') "
                                If dv_ci.ToTable.Select(sql).Length > 0 Then
                                    r("F_POL") = r_pol_sf
                                    r("F_DEL") = r_del_sf

                                    If selPrice.Contains("UNIT_RATE") Then
                                        r("UNIT_RATE") = dv_ci.ToTable.Select(sql)(0)("AR_AMOUNT")
                                    End If

                                    If selPrice.Contains("PRICE_HS") Then
                                        r("PRICE_HS") = dv_ci.ToTable.Select(sql)(0)("PRICE_HS")
                                    End If

                                    If selPrice.Contains("PRICE_BHS") Then
                                        r("PRICE_BHS") = dv_ci.ToTable.Select(sql)(0)("PRICE_BHS")
                                    End If

                                    If selPrice.Contains("ESTIMATE_VALUE") Then
                                        r("ESTIMATE_VALUE") = dv_ci.ToTable.Select(sql)(0)("ESTIMATE_VALUE")
                                    End If
                                    r("CONTRACT_ID") = currContractID

                                End If
                            End If
                        End If
                    End If

                End If


            Next

        Catch ex As Exception
            ' Stored rather than rethrown so GenUnitRate can report it after the result form
            ' closes. Rows processed before the failure keep their values but are not written
            ' back.
            runError = ex
        Finally

            ' The wait dialog is closed on success and on failure alike.
            waitDialog.Close()
            waitDialog.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Binds dt to the result form's grid. GenUnitRate attaches it to the worker together with
    ''' RunData.
    ''' </summary>
    Public Sub BindData()
        frmRes.grdData.DataSource = dt
    End Sub

    ''' <summary>
    ''' Entry point for a rate run. It needs a loaded, non-empty list and a chosen contract, and
    ''' otherwise returns silently. The user picks price columns, RunData and BindData run through
    ''' the worker, and the result form serves as the confirmation. Accepting it copies results into
    ''' ds without saving.
    ''' </summary>
    Public Sub GenUnitRate()
        If ds Is Nothing Then Exit Sub
        If ds.Tables(0).Rows.Count = 0 Then Exit Sub
        If currContractID = "" Then Exit Sub
        Dim selPriceFrm As New frmSelPrice
        If selPriceFrm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Kept as text; RunData and the write-back both test it with Contains.
            selPrice = selPriceFrm.edtPrice.Text
            frmRes.grdData.DataSource = Nothing
            ' Cleared so an error from an earlier run does not block this one.
            runError = Nothing
            ' Using disposes the worker once Start returns, and only then is frmRes shown.
            Using bkWorker As New BkWorkerNoDlg(Me)

                AddHandler bkWorker.BkWorkerToDo, AddressOf RunData
                AddHandler bkWorker.BkWorkerInvoke, AddressOf BindData
                bkWorker.Start()
            End Using
            If frmRes.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' A failed run writes nothing back, even if some rows were filled before the
                ' error.
                If runError IsNot Nothing Then
                    ShowAlertMsg("运价匹配出错，结果未写入：" & runError.Message)
                    Exit Sub
                End If

                Dim pre_r As DataRow
                Dim r As DataRow
                ' Each distinct result row is copied into every list row with the same seven key
                ' values. For example, one matched key updates all 40 list rows it came from.
                For Each r In dt.Rows

                    For Each pre_r In ds.Tables("IFM_PRE_LIST").Rows
                        If pre_r("CUSTOMER").ToString = r("CUSTOMER").ToString AndAlso _
                                                    pre_r("BRAND").ToString = r("BRAND").ToString AndAlso _
                                                    pre_r("CAR_MODEL").ToString = r("CAR_MODEL").ToString AndAlso _
                                                    pre_r("POL").ToString = r("POL").ToString AndAlso _
                                                    pre_r("FROM_CITY").ToString = r("FROM_CITY").ToString AndAlso _
                                                    pre_r("TO_CITY").ToString = r("TO_CITY").ToString AndAlso _
                                                    pre_r("DEL").ToString = r("DEL").ToString Then

                            ' A selected price is copied only when the match produced a value,
                            ' since DBNull gives an empty string. Unmatched keys therefore leave
                            ' existing list prices untouched.
                            If selPrice.Contains("UNIT_RATE") AndAlso r("UNIT_RATE").ToString <> "" Then
                                pre_r("UNIT_RATE") = r("UNIT_RATE")
                            End If

                            If selPrice.Contains("PRICE_HS") AndAlso r("PRICE_HS").ToString <> "" Then
                                pre_r("PRICE_HS") = r("PRICE_HS")
                            End If

                            If selPrice.Contains("PRICE_BHS") AndAlso r("PRICE_BHS").ToString <> "" Then
                                pre_r("PRICE_BHS") = r("PRICE_BHS")
                            End If

                            If selPrice.Contains("ESTIMATE_VALUE") AndAlso r("ESTIMATE_VALUE").ToString <> "" Then
                                pre_r("ESTIMATE_VALUE") = r("ESTIMATE_VALUE")
                            End If

                            ' These three are copied unconditionally, so an unmatched key writes
                            ' nulls into FREIGHT_POL, FREIGHT_DEL and CONTRACT_ID of its list
                            ' rows.
                            pre_r("FREIGHT_POL") = r("F_POL")
                            pre_r("FREIGHT_DEL") = r("F_DEL")
                            pre_r("CONTRACT_ID") = r("CONTRACT_ID")
                        End If
                    Next

                Next
                ' Changes stay pending in ds until the save button sends them.
                ShowAlertMsg("已写入运价，需要确认，请点击保存")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Asks for confirmation, logs the charges and sends ds to the server. Changes are accepted
    ''' only when the update reports success, so a failed update keeps rows marked changed for
    ''' another attempt.
    ''' </summary>
    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        If MessageBox.Show("当前运价将被确认保存，确认要保存吗？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            ' The log is written before the update, whatever the update's outcome.
            LogHelper.SaveChargeLog(ds, "运费结算")
            If UIProxy.UpdateDataSet(ds) Then
                ds.AcceptChanges()
                ShowNormalMsg("已保存")
            End If
        End If

    End Sub

End Class
