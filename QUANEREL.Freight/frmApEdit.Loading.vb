' Builds the data for an AP invoice form and shows it: either a new invoice header with linked
' child rows, or an existing invoice with its rows. The Load handler gates four buttons by
' privilege code, prepares the combo boxes and calls LoadData. LoadData fills the form-level
' DataSet ds with three tables: ACC_AP_INVOICE, IFM_PRE_LIST and ACC_SHORT_ORDER. For a new
' invoice it can pull child rows by CAR_ID from the form-level rows array or dsRow, stamp them
' with the new header id and run the save handler at once. After binding, SetControlCheckStatus
' locks or unlocks the editors from the header's B_CHECK and B_REVOKE flags.
Imports TMS.Model
Imports TMS.GUI.LogixConnector
Imports QUANEREL.Common

Partial Public Class frmApEdit
    Inherits TMS.GUI.Control.CBaseForm

    ''' <summary>
    ''' Runs once when the form loads. grd2 is initialised before LoadData, so the grid is set up
    ''' before LoadData gives it a DataSource. Each privilege code switches exactly one button on or
    ''' off.
    ''' </summary>
    Private Sub frmTaxEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        grd2.InitGrid()
        CApproveButton1.Enabled = UserInfo.HasPrivilege("063001")
        CButton11.Enabled = UserInfo.HasPrivilege("063002")
        CRevokeButton1.Enabled = UserInfo.HasPrivilege("063004")
        CDeleteButton1.Enabled = UserInfo.HasPrivilege("063003")

        ' Combo box setup comes before LoadData, so BindFields has ready editors to bind into.
        CommonHelper.InitComboBoxEdit(Me)

        LoadData()
    End Sub

    ''' <summary>
    ''' An empty taxID means a new invoice; any other value loads the saved invoice with that id.
    ''' Both paths end with the same binding, GetHx and status steps, and those steps expect ds to
    ''' hold a header table whose Rows(0) exists.
    ''' </summary>
    Private Sub LoadData()
        If taxID = "" Then
            ' The " AND 1=0 " filter can never be true, so these queries return empty tables with
            ' only their schema. The three tables are merged into one DataSet under the names used
            ' by the rest of the form.
            ds = UIProxy.GetDataSet("ACC_AP_INVOICE", " AND 1=0 ")
            Dim ds1 As DataSet = CommonHelper.getGridData(grdList1.SQL, " AND 1=0 ", "IFM_PRE_LIST")
            Dim ds2 As DataSet = CommonHelper.getGridData(grd2.SQL, " AND 1=0 ", "ACC_SHORT_ORDER")
            ds.Merge(ds1.Tables(0))
            ds.Merge(ds2.Tables(0))
            ' The new header row gets fresh values here. AP_INVOICE_NO joins the date as yyyyMMdd,
            ' the user name and a value from a separate GetPKID call.
            Dim dr As DataRow = ds.Tables("ACC_AP_INVOICE").NewRow
            dr("AP_INVOICE_ID") = UIProxy.GetPKID
            dr("CREATE_DATE") = UIProxy.GetAppServerDateTime
            dr("CREATE_BY") = UserInfo.userName
            dr("INVOICE_DATE") = Date.Today
            dr("AP_INVOICE_NO") = Date.Today.ToString("yyyyMMdd") & UserInfo.userName & UIProxy.GetPKID
            ds.Tables("ACC_AP_INVOICE").Rows.Add(dr)


            ' Child rows come from rows when it holds any rows; dsRow is read only when rows is
            ' Nothing or empty. If neither holds rows, the form shows a blank new invoice and the
            ' save handler is not called.
            If rows IsNot Nothing AndAlso rows.Length > 0 Then
                ' When b_db is False, rows are fetched into IFM_PRE_LIST through grdList1's SQL.
                ' Otherwise they go into ACC_SHORT_ORDER through grd2's SQL, and the third tab
                ' page is selected.
                If b_db = False Then

                    ' Customer code, name and title come from S_ACCOUNTS, looked up by the first
                    ' row's group name, with single quotes doubled. GROUP_NAME wins when both
                    ' columns exist. If neither column exists, the three fields stay empty.
                    If rows(0).Table.Columns.Contains("GROUP_NAME") Then
                        dr("CUSTOMER_CODE") = UIProxy.GetSingleValBySQL("SELECT accounts_code FROM S_ACCOUNTS where accounts_sname = '" & rows(0)("GROUP_NAME").ToString.Replace("'", "''") & "'")
                        dr("CUSTOMER_NAME") = UIProxy.GetSingleValBySQL("SELECT ACCOUNTS_CNAME FROM S_ACCOUNTS where accounts_sname = '" & rows(0)("GROUP_NAME").ToString.Replace("'", "''") & "'")
                        dr("TITLE") = UIProxy.GetSingleValBySQL("SELECT ACCOUNTS_CNAME FROM S_ACCOUNTS where accounts_sname = '" & rows(0)("GROUP_NAME").ToString.Replace("'", "''") & "'")
                    ElseIf rows(0).Table.Columns.Contains("PRE_GROUP_NAME") Then
                        dr("CUSTOMER_CODE") = UIProxy.GetSingleValBySQL("SELECT accounts_code FROM S_ACCOUNTS where accounts_sname = '" & rows(0)("PRE_GROUP_NAME").ToString.Replace("'", "''") & "'")
                        dr("CUSTOMER_NAME") = UIProxy.GetSingleValBySQL("SELECT ACCOUNTS_CNAME FROM S_ACCOUNTS where accounts_sname = '" & rows(0)("PRE_GROUP_NAME").ToString.Replace("'", "''") & "'")
                        dr("TITLE") = UIProxy.GetSingleValBySQL("SELECT ACCOUNTS_CNAME FROM S_ACCOUNTS where accounts_sname = '" & rows(0)("PRE_GROUP_NAME").ToString.Replace("'", "''") & "'")
                    End If
                    ' CAR_IDs are sent in batches. num counts the ids in the current batch, and
                    ' num1 counts all rows seen so far. A batch is flushed when num passes 990 or
                    ' the last row is reached. With 2000 rows, the first two batches hold 991 ids
                    ' each, and the last holds 18 at num1 = 2000.
                    Dim car_ids As String = ""
                    Dim num As Integer = 0
                    Dim num1 As Integer = 0
                    For Each r As DataRow In rows
                        car_ids = car_ids & "," & r("CAR_ID").ToString
                        num += 1
                        num1 += 1
                        If num > 990 Or num1 = rows.Length Then
                            ' Every id is added with a comma in front, so the first character is
                            ' removed to give a proper IN list, such as "5,8,13".
                            car_ids = car_ids.Remove(0, 1)
                            ds1 = CommonHelper.getGridData(grdList1.SQL, " AND IFM_PRE_LIST.CAR_ID IN (" & car_ids & ")", "IFM_PRE_LIST")
                            For Each dr1 As DataRow In ds1.Tables(0).Rows
                                ' The header row's AP_INVOICE_ID is written into each fetched
                                ' row's AP_ID, linking the row to this invoice before it is merged
                                ' into ds.
                                dr1("AP_ID") = ds.Tables("ACC_AP_INVOICE").Rows(0)("AP_INVOICE_ID")
                            Next
                            ds.Tables("IFM_PRE_LIST").Merge(ds1.Tables(0))
                            ' Both the id list and the batch counter are reset after each flush.
                            ' num1 is not reset, so the final-row check still works across
                            ' batches.
                            car_ids = ""
                            num = 0
                        End If
                    Next
                    ' The save button's click handler runs directly, with Nothing for sender and
                    ' e, once the header and all linked rows are in ds.
                    CSaveButton1_Click(Nothing, Nothing)
                Else
                    ' Same customer lookup as in the b_db = False branch, but the fetched rows go
                    ' into ACC_SHORT_ORDER instead of IFM_PRE_LIST.
                    If rows(0).Table.Columns.Contains("GROUP_NAME") Then
                        dr("CUSTOMER_CODE") = UIProxy.GetSingleValBySQL("SELECT accounts_code FROM S_ACCOUNTS where accounts_sname = '" & rows(0)("GROUP_NAME").ToString.Replace("'", "''") & "'")
                        dr("CUSTOMER_NAME") = UIProxy.GetSingleValBySQL("SELECT ACCOUNTS_CNAME FROM S_ACCOUNTS where accounts_sname = '" & rows(0)("GROUP_NAME").ToString.Replace("'", "''") & "'")
                        dr("TITLE") = UIProxy.GetSingleValBySQL("SELECT ACCOUNTS_CNAME FROM S_ACCOUNTS where accounts_sname = '" & rows(0)("GROUP_NAME").ToString.Replace("'", "''") & "'")
                    ElseIf rows(0).Table.Columns.Contains("PRE_GROUP_NAME") Then
                        dr("CUSTOMER_CODE") = UIProxy.GetSingleValBySQL("SELECT accounts_code FROM S_ACCOUNTS where accounts_sname = '" & rows(0)("PRE_GROUP_NAME").ToString.Replace("'", "''") & "'")
                        dr("CUSTOMER_NAME") = UIProxy.GetSingleValBySQL("SELECT ACCOUNTS_CNAME FROM S_ACCOUNTS where accounts_sname = '" & rows(0)("PRE_GROUP_NAME").ToString.Replace("'", "''") & "'")
                        dr("TITLE") = UIProxy.GetSingleValBySQL("SELECT ACCOUNTS_CNAME FROM S_ACCOUNTS where accounts_sname = '" & rows(0)("PRE_GROUP_NAME").ToString.Replace("'", "''") & "'")
                    End If
                    Dim car_ids As String = ""
                    Dim num As Integer = 0
                    Dim num1 As Integer = 0
                    For Each r As DataRow In rows
                        car_ids = car_ids & "," & r("CAR_ID").ToString
                        num += 1
                        num1 += 1
                        If num > 990 Or num1 = rows.Length Then
                            car_ids = car_ids.Remove(0, 1)
                            ds1 = CommonHelper.getGridData(grd2.SQL, " AND ACC_SHORT_ORDER.CAR_ID IN (" & car_ids & ")", "ACC_SHORT_ORDER")
                            For Each dr1 As DataRow In ds1.Tables(0).Rows
                                dr1("AP_ID") = ds.Tables("ACC_AP_INVOICE").Rows(0)("AP_INVOICE_ID")
                            Next
                            ds.Tables("ACC_SHORT_ORDER").Merge(ds1.Tables(0))
                            car_ids = ""
                            num = 0
                        End If
                    Next
                    ' The tab page is switched before the save handler runs, so the
                    ' ACC_SHORT_ORDER rows are on screen.
                    XtraTabControl1.SelectedTabPage = XtraTabPage3
                    CSaveButton1_Click(Nothing, Nothing)
                End If
            ElseIf (dsRow IsNot Nothing AndAlso dsRow.Tables(0).Rows.Count > 0) Then
                If b_db = False Then

                    If dsRow.Tables(0).Columns.Contains("GROUP_NAME") Then
                        dr("CUSTOMER_CODE") = UIProxy.GetSingleValBySQL("SELECT accounts_code FROM S_ACCOUNTS where accounts_sname = '" & dsRow.Tables(0).Rows(0)("GROUP_NAME").ToString.Replace("'", "''") & "'")
                        dr("CUSTOMER_NAME") = UIProxy.GetSingleValBySQL("SELECT ACCOUNTS_CNAME FROM S_ACCOUNTS where accounts_sname = '" & dsRow.Tables(0).Rows(0)("GROUP_NAME").ToString.Replace("'", "''") & "'")
                        dr("TITLE") = UIProxy.GetSingleValBySQL("SELECT ACCOUNTS_CNAME FROM S_ACCOUNTS where accounts_sname = '" & dsRow.Tables(0).Rows(0)("GROUP_NAME").ToString.Replace("'", "''") & "'")
                    ElseIf dsRow.Tables(0).Columns.Contains("PRE_GROUP_NAME") Then
                        dr("CUSTOMER_CODE") = UIProxy.GetSingleValBySQL("SELECT accounts_code FROM S_ACCOUNTS where accounts_sname = '" & dsRow.Tables(0).Rows(0)("PRE_GROUP_NAME").ToString.Replace("'", "''") & "'")
                        dr("CUSTOMER_NAME") = UIProxy.GetSingleValBySQL("SELECT ACCOUNTS_CNAME FROM S_ACCOUNTS where accounts_sname = '" & dsRow.Tables(0).Rows(0)("PRE_GROUP_NAME").ToString.Replace("'", "''") & "'")
                        dr("TITLE") = UIProxy.GetSingleValBySQL("SELECT ACCOUNTS_CNAME FROM S_ACCOUNTS where accounts_sname = '" & dsRow.Tables(0).Rows(0)("PRE_GROUP_NAME").ToString.Replace("'", "''") & "'")
                    End If
                    Dim car_ids As String = ""
                    Dim num As Integer = 0
                    Dim num1 As Integer = 0
                    For Each r As DataRow In dsRow.Tables(0).Rows
                        car_ids = car_ids & "," & r("CAR_ID").ToString
                        num += 1
                        num1 += 1
                        If num > 990 Or num1 = dsRow.Tables(0).Rows.Count Then
                            car_ids = car_ids.Remove(0, 1)
                            ds1 = CommonHelper.getGridData(grdList1.SQL, " AND IFM_PRE_LIST.CAR_ID IN (" & car_ids & ")", "IFM_PRE_LIST")
                            For Each dr1 As DataRow In ds1.Tables(0).Rows
                                dr1("AP_ID") = ds.Tables("ACC_AP_INVOICE").Rows(0)("AP_INVOICE_ID")
                            Next
                            ds.Tables("IFM_PRE_LIST").Merge(ds1.Tables(0))
                            car_ids = ""
                            num = 0
                        End If
                    Next
                    CSaveButton1_Click(Nothing, Nothing)
                Else
                    ' The ACC_SHORT_ORDER variant for dsRow, with the same lookup, the same batch
                    ' rule at 991 ids and the same AP_ID stamping.
                    If dsRow.Tables(0).Columns.Contains("GROUP_NAME") Then
                        dr("CUSTOMER_CODE") = UIProxy.GetSingleValBySQL("SELECT accounts_code FROM S_ACCOUNTS where accounts_sname = '" & dsRow.Tables(0).Rows(0)("GROUP_NAME").ToString.Replace("'", "''") & "'")
                        dr("CUSTOMER_NAME") = UIProxy.GetSingleValBySQL("SELECT ACCOUNTS_CNAME FROM S_ACCOUNTS where accounts_sname = '" & dsRow.Tables(0).Rows(0)("GROUP_NAME").ToString.Replace("'", "''") & "'")
                        dr("TITLE") = UIProxy.GetSingleValBySQL("SELECT ACCOUNTS_CNAME FROM S_ACCOUNTS where accounts_sname = '" & dsRow.Tables(0).Rows(0)("GROUP_NAME").ToString.Replace("'", "''") & "'")
                    ElseIf dsRow.Tables(0).Columns.Contains("PRE_GROUP_NAME") Then
                        dr("CUSTOMER_CODE") = UIProxy.GetSingleValBySQL("SELECT accounts_code FROM S_ACCOUNTS where accounts_sname = '" & dsRow.Tables(0).Rows(0)("PRE_GROUP_NAME").ToString.Replace("'", "''") & "'")
                        dr("CUSTOMER_NAME") = UIProxy.GetSingleValBySQL("SELECT ACCOUNTS_CNAME FROM S_ACCOUNTS where accounts_sname = '" & dsRow.Tables(0).Rows(0)("PRE_GROUP_NAME").ToString.Replace("'", "''") & "'")
                        dr("TITLE") = UIProxy.GetSingleValBySQL("SELECT ACCOUNTS_CNAME FROM S_ACCOUNTS where accounts_sname = '" & dsRow.Tables(0).Rows(0)("PRE_GROUP_NAME").ToString.Replace("'", "''") & "'")
                    End If
                    Dim car_ids As String = ""
                    Dim num As Integer = 0
                    Dim num1 As Integer = 0
                    For Each r As DataRow In dsRow.Tables(0).Rows
                        car_ids = car_ids & "," & r("CAR_ID").ToString
                        num += 1
                        num1 += 1
                        If num > 990 Or num1 = dsRow.Tables(0).Rows.Count Then
                            car_ids = car_ids.Remove(0, 1)
                            ds1 = CommonHelper.getGridData(grd2.SQL, " AND ACC_SHORT_ORDER.CAR_ID IN (" & car_ids & ")", "ACC_SHORT_ORDER")
                            For Each dr1 As DataRow In ds1.Tables(0).Rows
                                dr1("AP_ID") = ds.Tables("ACC_AP_INVOICE").Rows(0)("AP_INVOICE_ID")
                            Next
                            ds.Tables("ACC_SHORT_ORDER").Merge(ds1.Tables(0))
                            car_ids = ""
                            num = 0
                        End If
                    Next
                    XtraTabControl1.SelectedTabPage = XtraTabPage3
                    CSaveButton1_Click(Nothing, Nothing)
                End If
            End If
        Else
            ' The existing invoice is loaded here. Its child rows are found by AP_ID in both child
            ' tables. taxID is quoted in the header filter but not in the two child filters.
            ds = UIProxy.GetDataSet("ACC_AP_INVOICE", " AND AP_INVOICE_ID = '" & taxID & "'  ")
            Dim ds1 As DataSet = CommonHelper.getGridData(grdList1.SQL, " AND IFM_PRE_LIST.AP_ID = " & taxID, "IFM_PRE_LIST")
            Dim ds2 As DataSet = CommonHelper.getGridData(grd2.SQL, " AND ACC_SHORT_ORDER.AP_ID = " & taxID, "ACC_SHORT_ORDER")
            ds.Merge(ds1.Tables(0))
            ds.Merge(ds2.Tables(0))
        End If

        ' Binding comes after ds is fully built, so the editors show the header row and both grids
        ' show their child tables.
        BindFields(Me, ds)
        Me.grdList1.DataSource = ds.Tables("IFM_PRE_LIST")
        grd2.DataSource = ds.Tables("ACC_SHORT_ORDER")

        GetHx()
        ' This must run after ds is filled, because it reads the header row's flags.
        SetControlCheckStatus()
    End Sub

    ''' <summary>
    ''' A header with B_CHECK or B_REVOKE equal to "1" has its editors locked, except edtTaxNo,
    ''' which stays editable in both states. The values are compared as strings, so a null flag
    ''' becomes "" and counts as not set.
    ''' </summary>
    Private Sub SetControlCheckStatus()
        If ds.Tables("ACC_AP_INVOICE").Rows(0)("B_CHECK").ToString = "1" _
                OrElse ds.Tables("ACC_AP_INVOICE").Rows(0)("B_REVOKE").ToString = "1" Then
            edtTaxNo.Properties.ReadOnly = False
            CTextEdit2.Properties.ReadOnly = True
            edtTaxName.Properties.ReadOnly = True
            edtTaxTitle.Properties.ReadOnly = True
            CButtonEditSelectAccounts1.Properties.ReadOnly = True
            CMemoEdit1.Properties.ReadOnly = True
            CDateEdit2.Properties.ReadOnly = True

            CButton1.Enabled = False
            CButton3.Enabled = False
            CButton4.Enabled = False
            CButton5.Enabled = False
            ' In the locked state, the save button is enabled and four other buttons are disabled.
            ' The unlocked branch does not change the save button, so it keeps whatever state it
            ' had.
            CSaveButton1.Enabled = True
        Else
            ' The unlocked state makes every listed editor editable and enables the four buttons
            ' that the locked state disables.
            edtTaxNo.Properties.ReadOnly = False
            CTextEdit2.Properties.ReadOnly = False
            edtTaxName.Properties.ReadOnly = False
            edtTaxTitle.Properties.ReadOnly = False
            CButtonEditSelectAccounts1.Properties.ReadOnly = False
            CMemoEdit1.Properties.ReadOnly = False
            CDateEdit2.Properties.ReadOnly = False

            CButton1.Enabled = True
            CButton3.Enabled = True
            CButton4.Enabled = True
            CButton5.Enabled = True
        End If
    End Sub

End Class
