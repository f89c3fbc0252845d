' Partial form code that loads a tax invoice and its linked lines, then binds them for editing.
' The load handler sets button access and calls LoadData. With no taxID, LoadData builds a new
' invoice from the caller's selected rows in rows or dsRow. It fetches the matching lines in
' batches of CAR_ID values, stamps each with the new invoice's id, and runs the save click
' handler. With a taxID, it loads the invoice and the lines whose TAX_ID matches it, then binds
' both grids.
Imports TMS.GUI.LogixConnector
Imports TMS.Model
Imports QUANEREL.Common
Partial Public Class frmTaxEdit
    Inherits TMS.GUI.Control.CBaseForm

    ''' <summary>
    ''' Enables each action button only when the current user holds its privilege code, and runs
    ''' LoadData last so the grids and combo boxes are set up before data is bound.
    ''' </summary>
    Private Sub frmTaxEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.grdDaoku.InitGrid()

        CApproveButton1.Enabled = UserInfo.HasPrivilege("061001")
        CButton11.Enabled = UserInfo.HasPrivilege("061002")
        CRevokeButton1.Enabled = UserInfo.HasPrivilege("061004")

        CDeleteButton1.Enabled = UserInfo.HasPrivilege("061003")

        Call CommonHelper.InitComboBoxEdit(Me)

        LoadData()
    End Sub
    ''' <summary>
    ''' An empty taxID means a new invoice; any other value reloads that invoice and the lines
    ''' already linked to it.
    ''' </summary>
    Private Sub LoadData()

        If taxID = "" Then
            ' The " AND 1=0 " filter returns no rows, so ds gets the three tables' columns empty,
            ' ready for the new row and merged lines.
            ds = UIProxy.GetDataSet("ACC_TAX_INVOICE", " AND 1=0 ")
            Dim _tmp = CommonHelper.getGridData(grdList1.SQL, " AND 1=0", "IFM_PRE_LIST")
            ds.Merge(_tmp.Tables(0))
            Dim _tmp1 = CommonHelper.getGridData(grdDaoku.SQL, " AND 1=0", "ACC_SHORT_ORDER")
            ds.Merge(_tmp1.Tables(0))
            Dim _row As DataRow = ds.Tables("ACC_TAX_INVOICE").NewRow
            ' The next GetPKID call is a second, separate call, so INVOICE_NO is not built from
            ' this value.
            _row("TAX_INVOICE_ID") = UIProxy.GetPKID
            _row("CREATE_DATE") = UIProxy.GetAppServerDateTime
            _row("CREATE_BY") = TMS.Model.UserInfo.userName
            _row("INVOICE_DATE") = Date.Today
            ' Example: on 2024-03-05 for user "ann", the number starts with "20240305ann",
            ' followed by the id returned from that call.
            _row("INVOICE_NO") = Date.Today.ToString("yyyyMMdd") & UserInfo.userName & UIProxy.GetPKID '单据编号自动生成
            ds.Tables("ACC_TAX_INVOICE").Rows.Add(_row)
            ' The rows array is checked before dsRow, so dsRow is used only when rows is Nothing
            ' or empty; when both are empty the new invoice is bound without being saved.
            If Not rows Is Nothing AndAlso rows.Length > 0 Then
                ' b_db picks the target: False fills IFM_PRE_LIST through grdList1, True fills
                ' ACC_SHORT_ORDER through grdDaoku; the four branches differ only in source rows
                ' and target table.
                If b_db = False Then
                    ' Customer fields come only from the first source row's CUSTOMER short name;
                    ' TITLE is set to the same ACCOUNTS_CNAME as CUSTOMER_NAME.
                    _row("CUSTOMER_CODE") = UIProxy.GetSingleValBySQL("SELECT accounts_code FROM S_ACCOUNTS where accounts_sname = '" + rows(0)("CUSTOMER").ToString.Replace("'", "''") + "'")
                    _row("CUSTOMER_NAME") = UIProxy.GetSingleValBySQL("SELECT ACCOUNTS_CNAME FROM S_ACCOUNTS where accounts_sname = '" + rows(0)("CUSTOMER").ToString.Replace("'", "''") + "'")
                    _row("TITLE") = UIProxy.GetSingleValBySQL("SELECT ACCOUNTS_CNAME FROM S_ACCOUNTS where accounts_sname = '" + rows(0)("CUSTOMER").ToString.Replace("'", "''") + "'")
                    Dim _sql As String = ""
                    ' i counts CAR_IDs in the current batch and resets after each flush, while a
                    ' counts all rows seen so far, so the last partial batch is still flushed.
                    Dim i As Integer = 0
                    Dim a As Integer = 0
                    For Each dr As DataRow In rows
                        _sql = _sql & "," & SqlLiteral(dr("CAR_ID").ToString)
                        i = i + 1
                        a = a + 1
                        ' A batch is flushed once it holds 951 ids or at the final row; for 2000
                        ' rows that gives queries of 951, 951 and 98 ids.
                        If i > 950 Or a = rows.Length Then
                            ' Each id was appended with a leading comma, so only the first
                            ' character is dropped to leave a valid IN list.
                            _sql = _sql.Remove(0, 1)
                            Dim _in = CommonHelper.getGridData(grdList1.SQL, " AND IFM_PRE_LIST.CAR_ID IN (" & _sql & ")", "IFM_PRE_LIST")
                            For Each dr1 As DataRow In _in.Tables(0).Rows
                                ' Every fetched line is linked to the new invoice by copying its
                                ' TAX_INVOICE_ID into TAX_ID before the merge.
                                dr1("TAX_ID") = ds.Tables("ACC_TAX_INVOICE").Rows(0)("TAX_INVOICE_ID")
                            Next
                            ds.Tables("IFM_PRE_LIST").Merge(_in.Tables(0))
                            ' Both the id list and the batch counter must be cleared here, or the
                            ' next query would repeat the previous batch.
                            _sql = ""
                            i = 0
                        End If
                    Next
                    ' Runs the save click handler directly with no sender or event args, right
                    ' after the linked lines are merged.
                    Me.CSaveButton1_Click(Nothing, Nothing)
                Else
                    _row("CUSTOMER_CODE") = UIProxy.GetSingleValBySQL("SELECT accounts_code FROM S_ACCOUNTS where accounts_sname = '" + rows(0)("CUSTOMER").ToString.Replace("'", "''") + "'")
                    _row("CUSTOMER_NAME") = UIProxy.GetSingleValBySQL("SELECT ACCOUNTS_CNAME FROM S_ACCOUNTS where accounts_sname = '" + rows(0)("CUSTOMER").ToString.Replace("'", "''") + "'")
                    _row("TITLE") = UIProxy.GetSingleValBySQL("SELECT ACCOUNTS_CNAME FROM S_ACCOUNTS where accounts_sname = '" + rows(0)("CUSTOMER").ToString.Replace("'", "''") + "'")
                    Dim _sql As String = ""
                    Dim i As Integer = 0
                    Dim a As Integer = 0
                    For Each dr As DataRow In rows
                        _sql = _sql & "," & SqlLiteral(dr("CAR_ID").ToString)
                        i = i + 1
                        a = a + 1
                        If i > 950 Or a = rows.Length Then
                            _sql = _sql.Remove(0, 1)
                            Dim _in = CommonHelper.getGridData(grdDaoku.SQL, " AND ACC_SHORT_ORDER.CAR_ID IN (" & _sql & ")", "ACC_SHORT_ORDER")
                            For Each dr1 As DataRow In _in.Tables(0).Rows
                                dr1("TAX_ID") = ds.Tables("ACC_TAX_INVOICE").Rows(0)("TAX_INVOICE_ID")
                            Next
                            ds.Tables("ACC_SHORT_ORDER").Merge(_in.Tables(0))
                            _sql = ""
                            i = 0
                        End If
                    Next
                    ' Switches to the tab that holds grdDaoku so the ACC_SHORT_ORDER lines just
                    ' added are in view.
                    Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPageDaoduan
                    Me.CSaveButton1_Click(Nothing, Nothing)
                End If
            ElseIf Not dsRow Is Nothing AndAlso dsRow.Tables(0).Rows.Count > 0 Then
                If b_db = False Then
                    _row("CUSTOMER_CODE") = UIProxy.GetSingleValBySQL("SELECT accounts_code FROM S_ACCOUNTS where accounts_sname = '" + dsRow.Tables(0).Rows(0)("CUSTOMER").ToString.Replace("'", "''") + "'")
                    _row("CUSTOMER_NAME") = UIProxy.GetSingleValBySQL("SELECT ACCOUNTS_CNAME FROM S_ACCOUNTS where accounts_sname = '" + dsRow.Tables(0).Rows(0)("CUSTOMER").ToString.Replace("'", "''") + "'")
                    _row("TITLE") = UIProxy.GetSingleValBySQL("SELECT ACCOUNTS_CNAME FROM S_ACCOUNTS where accounts_sname = '" + dsRow.Tables(0).Rows(0)("CUSTOMER").ToString.Replace("'", "''") + "'")
                    Dim _sql As String = ""
                    Dim i As Integer = 0
                    Dim a As Integer = 0
                    ' Same batching as above, reading CAR_ID from every row of the first table in
                    ' dsRow.
                    For Each dr As DataRow In dsRow.Tables(0).Rows
                        _sql = _sql & "," & SqlLiteral(dr("CAR_ID").ToString)
                        i = i + 1
                        a = a + 1
                        ' The end of input is detected by comparing a with dsRow's first-table row
                        ' count.
                        If i > 950 Or a = dsRow.Tables(0).Rows.Count Then
                            _sql = _sql.Remove(0, 1)
                            Dim _in = CommonHelper.getGridData(grdList1.SQL, " AND IFM_PRE_LIST.CAR_ID IN (" & _sql & ")", "IFM_PRE_LIST")
                            For Each dr1 As DataRow In _in.Tables(0).Rows
                                dr1("TAX_ID") = ds.Tables("ACC_TAX_INVOICE").Rows(0)("TAX_INVOICE_ID")
                            Next
                            ds.Tables("IFM_PRE_LIST").Merge(_in.Tables(0))
                            _sql = ""
                            i = 0
                        End If
                    Next
                    Me.CSaveButton1_Click(Nothing, Nothing)
                Else
                    _row("CUSTOMER_CODE") = UIProxy.GetSingleValBySQL("SELECT accounts_code FROM S_ACCOUNTS where accounts_sname = '" + dsRow.Tables(0).Rows(0)("CUSTOMER").ToString.Replace("'", "''") + "'")
                    _row("CUSTOMER_NAME") = UIProxy.GetSingleValBySQL("SELECT ACCOUNTS_CNAME FROM S_ACCOUNTS where accounts_sname = '" + dsRow.Tables(0).Rows(0)("CUSTOMER").ToString.Replace("'", "''") + "'")
                    _row("TITLE") = UIProxy.GetSingleValBySQL("SELECT ACCOUNTS_CNAME FROM S_ACCOUNTS where accounts_sname = '" + dsRow.Tables(0).Rows(0)("CUSTOMER").ToString.Replace("'", "''") + "'")
                    Dim _sql As String = ""
                    Dim i As Integer = 0
                    Dim a As Integer = 0
                    For Each dr As DataRow In dsRow.Tables(0).Rows
                        _sql = _sql & "," & SqlLiteral(dr("CAR_ID").ToString)
                        i = i + 1
                        a = a + 1
                        If i > 950 Or a = dsRow.Tables(0).Rows.Count Then
                            _sql = _sql.Remove(0, 1)
                            Dim _in = CommonHelper.getGridData(grdDaoku.SQL, " AND ACC_SHORT_ORDER.CAR_ID IN (" & _sql & ")", "ACC_SHORT_ORDER")
                            For Each dr1 As DataRow In _in.Tables(0).Rows
                                dr1("TAX_ID") = ds.Tables("ACC_TAX_INVOICE").Rows(0)("TAX_INVOICE_ID")
                            Next
                            ds.Tables("ACC_SHORT_ORDER").Merge(_in.Tables(0))
                            _sql = ""
                            i = 0
                        End If
                    Next
                    Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPageDaoduan
                    Me.CSaveButton1_Click(Nothing, Nothing)
                End If
            End If

        Else
            ' The existing invoice and both line sets are filtered on the same quoted taxID, so
            ' each grid shows only the lines whose TAX_ID points to this invoice.
            ds = UIProxy.GetDataSet("ACC_TAX_INVOICE", " AND TAX_INVOICE_ID = " + SqlLiteral(taxID) + "  ")
            Dim _tmp = CommonHelper.getGridData(grdList1.SQL, " AND IFM_PRE_LIST.TAX_ID = " & SqlLiteral(taxID), "IFM_PRE_LIST")
            ds.Merge(_tmp.Tables(0))
            Dim _tmp1 = CommonHelper.getGridData(grdDaoku.SQL, " AND ACC_SHORT_ORDER.TAX_ID = " & SqlLiteral(taxID), "ACC_SHORT_ORDER")
            ds.Merge(_tmp1.Tables(0))
        End If

        ' Binding comes after both branches so the new and the existing invoice share the same
        ' data setup.
        BindFields(Me, ds)

        ' The grids take the tables inside ds, so lines edited in either grid change the same
        ' DataSet that holds the invoice row.
        Me.grdList1.DataSource = ds.Tables("IFM_PRE_LIST")
        Me.grdDaoku.DataSource = ds.Tables("ACC_SHORT_ORDER")
        GetHx()
        Call SetControlCheckStatus()
    End Sub

    ''' <summary>
    ''' Wraps a value in single quotes and doubles any quote inside it; Nothing becomes '' .
    ''' Example: O'Neil becomes 'O''Neil'.
    ''' </summary>
    Private Shared Function SqlLiteral(ByVal value As String) As String
        Return "'" & If(value, "").Replace("'", "''") & "'"
    End Function

End Class
