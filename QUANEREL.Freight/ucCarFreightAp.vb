' Matches supplier freight rates from one chosen contract's rules to searched shipment rows, then
' writes the matched rates back so they can be saved. A search fills ds, picking a contract sets
' currContractID, and both must happen first, because GenUnitRate silently exits without them.
' GenUnitRate hands RunData to a background worker: RunData reduces the shipments to distinct
' route rows in dt and fills rate columns from the contract rules, and BindData shows dt in
' frmRes. Only when the user confirms that form are the rates copied onto every matching shipment
' row in ds. The save button then persists ds.
Imports QUANEREL.Common
Imports DevExpress.XtraGrid.Columns
Imports TMS.GUI.LogixConnector
Imports TMS.Base
Imports DevExpress.XtraEditors
Imports Aspose.Cells
Imports TMS.GUI.Control

Public Class ucCarFreightAp
    Inherits CUserControl

    ''' <summary>
    ''' Search result set; its first table, named "IFM_PRE_LIST", is both the input RunData matches
    ''' against and the table GenUnitRate writes rates into and the save persists.
    ''' </summary>
    Public ds As DataSet

    ''' <summary>
    ''' Empty means no contract is chosen, which makes GenUnitRate do nothing; RunData passes it
    ''' through Val, so the rule queries use its numeric value.
    ''' </summary>
    Public currContractID As String = ""

    ''' <summary>
    ''' Built fresh by each RunData run with one row per distinct route combination, shown in
    ''' frmRes, and read back by GenUnitRate to copy rates onto shipments.
    ''' </summary>
    Private dt As DataTable

    ''' <summary>
    ''' A single result form reused across runs; GenUnitRate clears its grid before each new match.
    ''' </summary>
    Private frmRes As New frmUnitRateResultAp
    ''' <summary>
    ''' Holds the exception RunData caught during the last run; GenUnitRate resets it before
    ''' starting and refuses to write rates back when it is set.
    ''' </summary>
    Private runError As Exception
    Private Sub ucCarFreight_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        CommonHelper.InitSearchPanel("供应商运费结算", FlowLayoutPanel1)
        CommonHelper.InitComboBoxEdit(Me)
    End Sub

    Private Sub CResetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CResetButton1.Click
        CommonHelper.resetSearchPnl(FlowLayoutPanel1)
    End Sub

    Private Sub CSearchButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CSearchButton1.Click
        ' An empty where clause means no search criterion was filled in, and the search is refused
        ' rather than loading every row.
        Dim strWhere As String = CommonHelper.getSearchPnlSlimit(FlowLayoutPanel1)
        If strWhere = "" Then
            ShowAlertMsg("请至少选择一项查询条件")
            Exit Sub
        End If

        ' The table name is given so GenUnitRate can reach the rows as ds.Tables("IFM_PRE_LIST");
        ' assigning a new DataSet discards any unsaved rate changes from an earlier search.
        ds = CommonHelper.getGridData(grdTrans.SQL, strWhere, "IFM_PRE_LIST")

        grdTrans.DataSource = ds.Tables(0)
    End Sub

    Private Sub btnSelContract_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelContract.Click
        Dim f As New frmSelectContractAp
        If f.ShowDialog() = DialogResult.OK Then
            ' The contract id drives the rule lookup in RunData; the text box only shows contract
            ' number, supplier and brand joined by dashes.
            Me.currContractID = f.SelRow("CONTRACT_ID").ToString
            Me.edtContract.Text = f.SelRow("CONTRACT_NO").ToString & "-" & f.SelRow("SUPPLIER").ToString & "-" & f.SelRow("BRAND").ToString
        End If
    End Sub
 
    Private Sub CButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton2.Click
        ' Clearing the id makes GenUnitRate exit at its contract check until another contract is
        ' picked.
        Me.currContractID = ""
        Me.edtContract.Text = ""
    End Sub

    Private Sub btnFreight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFreight.Click
        GenUnitRate()
    End Sub

    Public Sub RunData()
        ' Yes sets ff so the supplier check below is skipped (forced matching); No keeps the
        ' check; Cancel returns before dt is rebuilt or any rule is read.
        Dim ff As Boolean = False
        Dim dr1 As DialogResult = MessageBox.Show("如承运商与所选合同不符，是否强制匹配？", "提示", MessageBoxButtons.YesNoCancel)
        Select Case dr1
            Case Windows.Forms.DialogResult.Yes
                ff = True
            Case Windows.Forms.DialogResult.No
            Case Windows.Forms.DialogResult.Cancel
                Exit Sub
        End Select
        Dim dv As New DataView(ds.Tables(0))
        ' Distinct on the eight route columns, so shipments sharing a route are priced once; for
        ' example 100 shipments spread over 3 routes give 3 rows here, and GenUnitRate later fans
        ' each rate back out to all 100.
        dt = dv.ToTable(True, New String() {"CUSTOMER", "GROUP_NAME", "BRAND", "CAR_MODEL", "POL", "DEL", "FROM_CITY", "TO_CITY"})
        ' F_POL and F_DEL record which origin and destination value produced the match, so the
        ' result form shows the level that applied.
        dt.Columns.Add("F_POL")
        dt.Columns.Add("F_DEL")
        dt.Columns.Add("UNIT_RATE_AP", GetType(Decimal))
        dt.Columns.Add("ESTIMATE_VALUE2", GetType(Decimal))
        dt.Columns.Add("CONTRACT_ID2", GetType(Integer))
        ' Header and rule rows go into one DataSet, and the code below reaches them by the names
        ' "S_CONTRACT" and "S_CONTRACT_RULE", so the returned tables have to carry those names.
        Dim dsContract As DataSet = UIProxy.GetDataSet("S_CONTRACT", " AND CONTRACT_ID =" & Val(Me.currContractID))
        dsContract.Merge(UIProxy.GetDataSet("S_CONTRACT_RULE", " AND CONTRACT_ID =" & Val(Me.currContractID)).Tables(0))

        ' The caption counts processed route rows, e.g. "3/40", and is updated once per row.
        Dim fm As New DevExpress.Utils.WaitDialogForm("0/" & dt.Rows.Count, "请稍后")
        Try
            Dim i As Integer = 0
            For Each dRow As DataRow In dt.Rows
                i = i + 1
                fm.Caption = i.ToString & "/" & dt.Rows.Count
                ' Requires the contract header row to exist; if the query returned none, this
                ' throws, the exception lands in runError and the loop stops.
                Dim dMastert As DataRow = dsContract.Tables("S_CONTRACT").Rows(0)
                Dim g_brand As String = dRow("BRAND").ToString
                Dim g_customer As String = dRow("CUSTOMER").ToString
                Dim m_brand As String = dMastert("BRAND").ToString
                Dim g_carmodel As String = dRow("CAR_MODEL").ToString
                Dim m_supplier As String = dMastert("SUPPLIER").ToString
                '不强匹
                If ff Then
                Else
                    ' Without forcing, a contract supplier that is set and not "全部" has to equal
                    ' the route's GROUP_NAME; otherwise the row is skipped and its rate columns
                    ' stay empty.
                    If m_supplier <> "" AndAlso m_supplier <> "全部" Then
                        If m_supplier <> dRow("GROUP_NAME").ToString Then
                            Continue For
                        End If
                    End If
                End If
                ''作品牌过滤
                If m_brand.Split("/").Contains(g_brand) = False Then
                    ' The route's brand has to be one of the contract's slash-separated brands;
                    ' with "A/B" the brands A and B pass, anything else is skipped.
                    Continue For
                End If

                Dim s_pol As String = dRow("POL").ToString
                Dim s_del As String = dRow("DEL").ToString

                Dim f_city As String = dRow("FROM_CITY").ToString
                Dim f_district As String = ""
                Dim f_city2 As String = ""
                Dim f_province As String = ""
                ' The district, city and province used by the origin rule levels below come from
                ' this call, and whatever it leaves in these variables is compared with the rule
                ' columns.
                BizHelper.getApiAddress(f_city, f_district, f_city2, f_province, Nothing)

                Dim t_city As String = dRow("TO_CITY").ToString
                Dim t_district As String = ""
                Dim t_city2 As String = ""
                Dim t_province As String = ""
                BizHelper.getApiAddress(t_city, t_district, t_city2, t_province, Nothing)


                ' A view over all rules of the contract; its RowFilter is narrowed below to the
                ' candidate RULE_IDs of one origin level at a time.
                Dim dv_rule As New DataView(dsContract.Tables("S_CONTRACT_RULE"))


                Dim pol_rowfilter As String = ""
                Dim pol_district_rowfilter As String = ""
                Dim pol_city_rowfilter As String = ""
                Dim pol_province_rowfilter As String = ""

                ' Sorts every rule into at most one of four id lists by its POL_LEVEL. Each level
                ' applies the same tests: an empty rule CUSTOMER accepts any customer, BRAND has
                ' to list the brand, and an empty CAR_MODEL accepts any model. Continue For stops
                ' a rule from joining a second list. Ids gather with a leading comma, e.g.
                ' ",12,15".
                For Each dRowM As DataRow In dsContract.Tables("S_CONTRACT_RULE").Rows
                    ' The exact level accepts a rule whose POL equals either the shipment's POL or
                    ' its FROM_CITY text.
                    If dRowM("POL_LEVEL").ToString = "完全匹配" AndAlso (s_pol = dRowM("POL").ToString OrElse f_city = dRowM("POL").ToString) Then
                        If dRowM("CUSTOMER").ToString.Split("/").Contains(g_customer) OrElse dRowM("CUSTOMER").ToString = "" Then
                            If dRowM("BRAND").ToString.Split("/").Contains(g_brand) Then
                                ' The empty Then branch means a rule is taken in the Else branch
                                ' when its CAR_MODEL is empty or lists the route's model.
                                If dRowM("CAR_MODEL").ToString <> "" AndAlso dRowM("CAR_MODEL").ToString.Split("/").Contains(g_carmodel) = False Then
                                Else
                                    pol_rowfilter = pol_rowfilter & "," & dRowM("RULE_ID").ToString
                                    Continue For
                                End If
                            End If
                        End If
                    End If

                    ' The district level compares against the district resolved from FROM_CITY,
                    ' not the raw city text.
                    If dRowM("POL_LEVEL").ToString = "区县" AndAlso f_district = dRowM("POL_DISTRICT").ToString Then
                        If dRowM("CUSTOMER").ToString.Split("/").Contains(g_customer) OrElse dRowM("CUSTOMER").ToString = "" Then
                            If dRowM("BRAND").ToString.Split("/").Contains(g_brand) Then
                                If dRowM("CAR_MODEL").ToString <> "" AndAlso dRowM("CAR_MODEL").ToString.Split("/").Contains(g_carmodel) = False Then
                                Else
                                    pol_district_rowfilter = pol_district_rowfilter & "," & dRowM("RULE_ID").ToString
                                    Continue For
                                End If
                            End If
                        End If
                    End If

                    ' The city level uses the city value resolved from FROM_CITY.
                    If dRowM("POL_LEVEL").ToString = "市" AndAlso f_city2 = dRowM("POL_CITY").ToString Then
                        If dRowM("CUSTOMER").ToString.Split("/").Contains(g_customer) OrElse dRowM("CUSTOMER").ToString = "" Then
                            If dRowM("BRAND").ToString.Split("/").Contains(g_brand) Then
                                If dRowM("CAR_MODEL").ToString <> "" AndAlso dRowM("CAR_MODEL").ToString.Split("/").Contains(g_carmodel) = False Then
                                Else
                                    pol_city_rowfilter = pol_city_rowfilter & "," & dRowM("RULE_ID").ToString
                                    Continue For
                                End If
                            End If
                        End If
                    End If

                    ' The province level uses the province resolved from FROM_CITY.
                    If dRowM("POL_LEVEL").ToString = "省" AndAlso f_province = dRowM("POL_PROVINCE").ToString Then
                        If dRowM("CUSTOMER").ToString.Split("/").Contains(g_customer) OrElse dRowM("CUSTOMER").ToString = "" Then
                            If dRowM("BRAND").ToString.Split("/").Contains(g_brand) Then
                                If dRowM("CAR_MODEL").ToString <> "" AndAlso dRowM("CAR_MODEL").ToString.Split("/").Contains(g_carmodel) = False Then
                                Else
                                    pol_province_rowfilter = pol_province_rowfilter & "," & dRowM("RULE_ID").ToString
                                    Continue For
                                End If
                            End If
                        End If
                    End If
                Next

                ' Origin levels are tried from exact to district, city and province; within each,
                ' destinations are tried in the same order, and the first hit wins. When several
                ' rules match, the first one in table order supplies AP_AMOUNT and
                ' ESTIMATE_VALUE2.
                Dim m_rowfilter As String
                Dim m_rowfindstr As String
                If pol_rowfilter.Length > 0 Then
                    ' Drops the leading comma, so ",12,15" becomes "12,15" and the filter reads "
                    ' RULE_ID IN (12,15)".
                    pol_rowfilter = pol_rowfilter.Remove(0, 1)
                    m_rowfilter = " RULE_ID IN (" & pol_rowfilter & ")"
                    dv_rule.RowFilter = m_rowfilter
                    ' Single quotes in DEL and TO_CITY are doubled so the text stays a valid
                    ' filter literal; the exact destination level accepts either value.
                    m_rowfindstr = "DEL_LEVEL='完全匹配' AND (DEL='" & s_del.Replace("'", "''") & "' or  DEL='" & t_city.Replace("'", "''") & "')"

                    If dv_rule.ToTable.Select(m_rowfindstr).Length > 0 Then
                        ' F_POL records the origin value at this level, and for an exact
                        ' destination F_DEL keeps both candidates as "DEL/TO_CITY".
                        dRow("F_POL") = s_pol
                        dRow("F_DEL") = s_del & "/" & t_city
                        dRow("UNIT_RATE_AP") = dv_rule.ToTable.Select(m_rowfindstr)(0)("AP_AMOUNT")
                        dRow("ESTIMATE_VALUE2") = dv_rule.ToTable.Select(m_rowfindstr)(0)("ESTIMATE_VALUE2")
                        dRow("CONTRACT_ID2") = Me.currContractID
                        ' Skips the weaker origin levels once this one has produced a rate.
                        Continue For
                    Else
                        ' The district destination level compares DEL_DISTRICT with the district
                        ' resolved from TO_CITY.
                        m_rowfindstr = "DEL_LEVEL='区县' AND ( DEL_DISTRICT='" & t_district & "' )"
                        If dv_rule.ToTable.Select(m_rowfindstr).Length > 0 Then
                            dRow("F_POL") = s_pol
                            dRow("F_DEL") = t_district
                            dRow("UNIT_RATE_AP") = dv_rule.ToTable.Select(m_rowfindstr)(0)("AP_AMOUNT")
                            dRow("ESTIMATE_VALUE2") = dv_rule.ToTable.Select(m_rowfindstr)(0)("ESTIMATE_VALUE2")
                            dRow("CONTRACT_ID2") = Me.currContractID
                            Continue For
                        Else
                            ' The city destination level compares DEL_CITY with the city resolved
                            ' from TO_CITY.
                            m_rowfindstr = "DEL_LEVEL='市' AND ( DEL_CITY='" & t_city2 & "')  "
                            If dv_rule.ToTable.Select(m_rowfindstr).Length > 0 Then
                                dRow("F_POL") = s_pol
                                dRow("F_DEL") = t_city2
                                dRow("UNIT_RATE_AP") = dv_rule.ToTable.Select(m_rowfindstr)(0)("AP_AMOUNT")
                                dRow("ESTIMATE_VALUE2") = dv_rule.ToTable.Select(m_rowfindstr)(0)("ESTIMATE_VALUE2")
                                dRow("CONTRACT_ID2") = Me.currContractID
                                Continue For
                            Else
                                ' The province destination level is the last one tried for exact
                                ' origins.
                                m_rowfindstr = "DEL_LEVEL='省' AND ( DEL_PROVINCE='" & t_province & "') "
                                If dv_rule.ToTable.Select(m_rowfindstr).Length > 0 Then
                                    dRow("F_POL") = s_pol
                                    dRow("F_DEL") = t_province
                                    dRow("UNIT_RATE_AP") = dv_rule.ToTable.Select(m_rowfindstr)(0)("AP_AMOUNT")
                                    dRow("ESTIMATE_VALUE2") = dv_rule.ToTable.Select(m_rowfindstr)(0)("ESTIMATE_VALUE2")
                                    dRow("CONTRACT_ID2") = Me.currContractID
                                    Continue For
                                End If

                            End If
                        End If
                    End If
                End If

                ' District-level origin rules are only tried when no exact-origin rule produced a
                ' destination hit, or when there were no exact-origin candidates.
                If pol_district_rowfilter.Length > 0 Then
                    pol_district_rowfilter = pol_district_rowfilter.Remove(0, 1)
                    m_rowfilter = " RULE_ID IN (" & pol_district_rowfilter & ")"
                    dv_rule.RowFilter = m_rowfilter
                    m_rowfindstr = "DEL_LEVEL='完全匹配' AND (DEL='" & s_del.Replace("'", "''") & "' or  DEL='" & t_city.Replace("'", "''") & "')"

                    If dv_rule.ToTable.Select(m_rowfindstr).Length > 0 Then
                        ' Here F_POL records the resolved origin district instead of the raw POL.
                        dRow("F_POL") = f_district
                        dRow("F_DEL") = s_del & "/" & t_city
                        dRow("UNIT_RATE_AP") = dv_rule.ToTable.Select(m_rowfindstr)(0)("AP_AMOUNT")
                        dRow("ESTIMATE_VALUE2") = dv_rule.ToTable.Select(m_rowfindstr)(0)("ESTIMATE_VALUE2")
                        dRow("CONTRACT_ID2") = Me.currContractID
                        Continue For
                    Else
                        m_rowfindstr = "DEL_LEVEL='区县' AND (  DEL_DISTRICT='" & t_district & "') "
                        If dv_rule.ToTable.Select(m_rowfindstr).Length > 0 Then
                            dRow("F_POL") = f_district
                            dRow("F_DEL") = t_district
                            dRow("UNIT_RATE_AP") = dv_rule.ToTable.Select(m_rowfindstr)(0)("AP_AMOUNT")
                            dRow("ESTIMATE_VALUE2") = dv_rule.ToTable.Select(m_rowfindstr)(0)("ESTIMATE_VALUE2")
                            dRow("CONTRACT_ID2") = Me.currContractID
                            Continue For
                        Else
                            m_rowfindstr = "DEL_LEVEL='市' AND ( DEL_CITY='" & t_city2 & "') "
                            If dv_rule.ToTable.Select(m_rowfindstr).Length > 0 Then
                                dRow("F_POL") = f_district
                                dRow("F_DEL") = t_city2
                                dRow("UNIT_RATE_AP") = dv_rule.ToTable.Select(m_rowfindstr)(0)("AP_AMOUNT")
                                dRow("ESTIMATE_VALUE2") = dv_rule.ToTable.Select(m_rowfindstr)(0)("ESTIMATE_VALUE2")
                                dRow("CONTRACT_ID2") = Me.currContractID
                                Continue For
                            Else
                                m_rowfindstr = "DEL_LEVEL='省' AND (DEL_PROVINCE='" & t_province & "') "
                                If dv_rule.ToTable.Select(m_rowfindstr).Length > 0 Then
                                    dRow("F_POL") = f_district
                                    dRow("F_DEL") = t_province
                                    dRow("UNIT_RATE_AP") = dv_rule.ToTable.Select(m_rowfindstr)(0)("AP_AMOUNT")
                                    dRow("ESTIMATE_VALUE2") = dv_rule.ToTable.Select(m_rowfindstr)(0)("ESTIMATE_VALUE2")
                                    dRow("CONTRACT_ID2") = Me.currContractID
                                    Continue For
                                End If
                            End If
                        End If
                    End If
                End If

                ' City-level origin rules come third and are reached only if exact and district
                ' origins gave no rate.
                If pol_city_rowfilter.Length > 0 Then
                    pol_city_rowfilter = pol_city_rowfilter.Remove(0, 1)
                    m_rowfilter = " RULE_ID IN (" & pol_city_rowfilter & ")"
                    dv_rule.RowFilter = m_rowfilter
                    m_rowfindstr = "DEL_LEVEL='完全匹配' AND (DEL='" & s_del.Replace("'", "''") & "' or DEL='" & t_city.Replace("'", "''") & "') "

                    If dv_rule.ToTable.Select(m_rowfindstr).Length > 0 Then
                        ' F_POL records the resolved origin city at this level.
                        dRow("F_POL") = f_city2
                        dRow("F_DEL") = s_del & "/" & t_city
                        dRow("UNIT_RATE_AP") = dv_rule.ToTable.Select(m_rowfindstr)(0)("AP_AMOUNT")
                        dRow("ESTIMATE_VALUE2") = dv_rule.ToTable.Select(m_rowfindstr)(0)("ESTIMATE_VALUE2")
                        dRow("CONTRACT_ID2") = Me.currContractID
                        Continue For
                    Else
                        m_rowfindstr = "DEL_LEVEL='区县' AND (DEL_DISTRICT='" & t_district & "') "
                        If dv_rule.ToTable.Select(m_rowfindstr).Length > 0 Then
                            dRow("F_POL") = f_city2
                            dRow("F_DEL") = t_district
                            dRow("UNIT_RATE_AP") = dv_rule.ToTable.Select(m_rowfindstr)(0)("AP_AMOUNT")
                            dRow("ESTIMATE_VALUE2") = dv_rule.ToTable.Select(m_rowfindstr)(0)("ESTIMATE_VALUE2")
                            dRow("CONTRACT_ID2") = Me.currContractID
                            Continue For
                        Else
                            m_rowfindstr = "DEL_LEVEL='市' AND (DEL_CITY='" & t_city2 & "' ) "
                            If dv_rule.ToTable.Select(m_rowfindstr).Length > 0 Then
                                dRow("F_POL") = f_city2
                                dRow("F_DEL") = t_city2
                                dRow("UNIT_RATE_AP") = dv_rule.ToTable.Select(m_rowfindstr)(0)("AP_AMOUNT")
                                dRow("ESTIMATE_VALUE2") = dv_rule.ToTable.Select(m_rowfindstr)(0)("ESTIMATE_VALUE2")
                                dRow("CONTRACT_ID2") = Me.currContractID
                                Continue For
                            Else
                                m_rowfindstr = "DEL_LEVEL='省' AND (DEL_PROVINCE='" & t_province & "') "
                                If dv_rule.ToTable.Select(m_rowfindstr).Length > 0 Then
                                    dRow("F_POL") = f_city2
                                    dRow("F_DEL") = t_province
                                    dRow("UNIT_RATE_AP") = dv_rule.ToTable.Select(m_rowfindstr)(0)("AP_AMOUNT")
                                    dRow("ESTIMATE_VALUE2") = dv_rule.ToTable.Select(m_rowfindstr)(0)("ESTIMATE_VALUE2")
                                    dRow("CONTRACT_ID2") = Me.currContractID
                                    Continue For
                                End If
                            End If
                        End If
                    End If
                End If

                ' Province is the broadest origin level; a route that finds nothing here keeps
                ' empty rate columns, and GenUnitRate then leaves its shipments untouched.
                If pol_province_rowfilter.Length > 0 Then
                    pol_province_rowfilter = pol_province_rowfilter.Remove(0, 1)
                    m_rowfilter = " RULE_ID IN (" & pol_province_rowfilter & ")"
                    dv_rule.RowFilter = m_rowfilter
                    m_rowfindstr = "DEL_LEVEL='完全匹配' AND (DEL='" & s_del.Replace("'", "''") & "' or DEL='" & t_city.Replace("'", "''") & "') "

                    If dv_rule.ToTable.Select(m_rowfindstr).Length > 0 Then
                        ' This is the last block in the loop body, so no Continue For is needed
                        ' after a hit.
                        dRow("F_POL") = f_province
                        dRow("F_DEL") = s_del & "/" & t_city
                        dRow("UNIT_RATE_AP") = dv_rule.ToTable.Select(m_rowfindstr)(0)("AP_AMOUNT")
                        dRow("ESTIMATE_VALUE2") = dv_rule.ToTable.Select(m_rowfindstr)(0)("ESTIMATE_VALUE2")
                        dRow("CONTRACT_ID2") = Me.currContractID
                    Else
                        m_rowfindstr = "DEL_LEVEL='区县' AND (DEL_DISTRICT='" & t_district & "') "
                        If dv_rule.ToTable.Select(m_rowfindstr).Length > 0 Then
                            dRow("F_POL") = f_province
                            dRow("F_DEL") = t_district
                            dRow("UNIT_RATE_AP") = dv_rule.ToTable.Select(m_rowfindstr)(0)("AP_AMOUNT")
                            dRow("ESTIMATE_VALUE2") = dv_rule.ToTable.Select(m_rowfindstr)(0)("ESTIMATE_VALUE2")
                            dRow("CONTRACT_ID2") = Me.currContractID
                        Else
                            m_rowfindstr = "DEL_LEVEL='市' AND (DEL_CITY='" & t_city2 & "') "
                            If dv_rule.ToTable.Select(m_rowfindstr).Length > 0 Then
                                dRow("F_POL") = f_province
                                dRow("F_DEL") = t_city2
                                dRow("UNIT_RATE_AP") = dv_rule.ToTable.Select(m_rowfindstr)(0)("AP_AMOUNT")
                                dRow("ESTIMATE_VALUE2") = dv_rule.ToTable.Select(m_rowfindstr)(0)("ESTIMATE_VALUE2")
                                dRow("CONTRACT_ID2") = Me.currContractID
                            Else
                                m_rowfindstr = "DEL_LEVEL='省' AND (DEL_PROVINCE='" & t_province & "') "
                                If dv_rule.ToTable.Select(m_rowfindstr).Length > 0 Then
                                    dRow("F_POL") = f_province
                                    dRow("F_DEL") = t_province
                                    dRow("UNIT_RATE_AP") = dv_rule.ToTable.Select(m_rowfindstr)(0)("AP_AMOUNT")
                                    dRow("ESTIMATE_VALUE2") = dv_rule.ToTable.Select(m_rowfindstr)(0)("ESTIMATE_VALUE2")
                                    dRow("CONTRACT_ID2") = Me.currContractID
                                End If
                            End If
                        End If
                    End If
                End If
            Next
        Catch ex As Exception
            ' The first failure ends the loop, so later route rows stay unpriced; GenUnitRate sees
            ' runError and writes nothing back.
            runError = ex
        Finally
            ' The wait dialog is closed and disposed whether the loop finished or threw.
            fm.Close()
            fm.Dispose()
        End Try

    End Sub

    Public Sub BindData()
        ' Registered as the worker's invoke handler next to RunData, and puts the route table with
        ' its matched rates into the result form's grid.
        frmRes.grdData.DataSource = dt
    End Sub

    Public Sub GenUnitRate()
        ' Each precondition exits without a message: there has to be a search result with rows and
        ' a chosen contract.
        If ds Is Nothing Then Exit Sub
        If ds.Tables(0).Rows.Count = 0 Then Exit Sub
        If Me.currContractID = "" Then Exit Sub
        If MessageBox.Show("即将开始智能匹配运价，现有运价可能被覆盖，是否继续？", "提示", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            ' Clearing the grid and the error first keeps a previous run's rows or exception from
            ' showing up in this run.
            frmRes.grdData.DataSource = Nothing
            runError = Nothing
            Dim bk As New TMS.GUI.Control.BkWorker(Me)
            With bk
                Try
                    AddHandler .BkWorkerToDo, AddressOf RunData
                    AddHandler .BkWorkerInvoke, AddressOf BindData
                    .Start()
                Catch ex As Exception

                Finally
                    ' Only drops the local reference; the handlers stay attached to the worker
                    ' object.
                    bk = Nothing
                End Try
            End With
            ' Only OK writes rates to the shipments; any other result leaves ds exactly as it was.
            If frmRes.ShowDialog() = DialogResult.OK Then
                If runError IsNot Nothing Then
                    ShowAlertMsg("运价匹配出错，结果未写入：" & runError.Message)
                    Exit Sub
                End If
                ' Each priced route row is copied onto every matching shipment row in ds, so one
                ' lookup serves many shipments.
                For Each dr1 As DataRow In dt.Rows
                    ' Val of an empty cell's text gives 0, so unmatched routes and routes priced
                    ' at zero are skipped, and those shipments keep whatever values they had.
                    If Val(dr1("UNIT_RATE_AP").ToString) > 0 OrElse Val(dr1("ESTIMATE_VALUE2").ToString) > 0 Then

                        ' Every shipment whose eight route columns equal the result row receives
                        ' the rate. GROUP_NAME is part of this comparison.
                        For Each dr2 As DataRow In ds.Tables("IFM_PRE_LIST").Rows
                            If dr2("CUSTOMER").ToString = dr1("CUSTOMER").ToString AndAlso dr2("BRAND").ToString = dr1("BRAND").ToString AndAlso dr2("CAR_MODEL").ToString = dr1("CAR_MODEL").ToString AndAlso dr2("POL").ToString = dr1("POL").ToString _
                                AndAlso dr2("GROUP_NAME").ToString = dr1("GROUP_NAME").ToString _
                                AndAlso dr2("FROM_CITY").ToString = dr1("FROM_CITY").ToString _
                                AndAlso dr2("TO_CITY").ToString = dr1("TO_CITY").ToString AndAlso dr2("DEL").ToString = dr1("DEL").ToString Then
                                ' The write only changes rows in memory, marking them modified;
                                ' nothing reaches the database until the save button.
                                dr2("UNIT_RATE_AP") = dr1("UNIT_RATE_AP")
                                dr2("ESTIMATE_VALUE2") = dr1("ESTIMATE_VALUE2")
                                ' The matched origin and destination values go to FREIGHT_POL2 and
                                ' FREIGHT_DEL2, so the saved rows show which rule level applied.
                                dr2("FREIGHT_POL2") = dr1("F_POL")
                                dr2("FREIGHT_DEL2") = dr1("F_DEL")
                                dr2("CONTRACT_ID2") = dr1("CONTRACT_ID2")
                            End If
                        Next
                    End If
                Next
                ShowAlertMsg("已写入运价")
            End If
        End If

    End Sub

    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        If MessageBox.Show("当前运价将被写入，确认要保存吗？", "提示", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            ' The charge log is written before the update, from the same pending changes.
            LogHelper.SaveChargeLog(ds, "供应商运费结算")
            ' When UpdateDataSet returns False, AcceptChanges is skipped, so the changes stay
            ' pending and a later save sends them again.
            If UIProxy.UpdateDataSet(ds) Then
                ' Accepting after a successful update clears the modified state, so the next save
                ' does not resend these rows.
                ds.AcceptChanges()
                ShowNormalMsg("已保存")
            End If
        End If
    End Sub
End Class
