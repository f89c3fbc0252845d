' Loads the records named by the caller-supplied rows into grd1 and their child rows (PARENT_ID in
' the same ID list) into grd2, then lets the user add, delete and save child rows and open invoice
' forms for them. ds holds the parent records and ds2 the child rows. Every add or delete goes
' into ds2 and is persisted by UIProxy.UpdateDataSet, followed by AcceptChanges only on success.
' The two invoice buttons refuse to run while ds2 has unsaved changes, validate the grd2
' selection, then pass the rows to frmApEdit or frmTaxEdit.
Imports TMS.GUI.LogixConnector
Imports TMS.Model

Public Class frmFen

    ''' <summary>
    ''' Records whose CAR_ID is in the VIN_ID list of rows; bound to grd1 and used as the source for
    ''' new child rows.
    ''' </summary>
    Dim ds As DataSet = New DataSet
    ''' <summary>
    ''' Must be assigned before the form loads, since Load iterates it to build the ID list.
    ''' </summary>
    Public rows() As DataRow
    ''' <summary>
    ''' Child rows whose PARENT_ID is in the same ID list; every save and delete in this form writes
    ''' through this set.
    ''' </summary>
    Dim ds2 As DataSet = New DataSet

    Private Sub frmTruckStaff_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim vins As String = ""

        QUANEREL.Common.CommonHelper.InitComboBoxEdit(edtCustomer.Parent)

        ' Builds a comma list; VIN_IDs 5 and 8 give ",5,8", and the leading comma is then removed
        ' to give "5,8". Values are inserted unquoted into the IN clauses.
        For Each dr As DataRow In rows
            vins = vins & "," & dr("VIN_ID").ToString
        Next

        ' Skips Remove when rows is empty, which would fail on an empty string.
        If vins.Length > 0 Then
            vins = vins.Remove(0, 1)
        End If

        ds = UIProxy.GetDataSet("IFM_PRE_LIST", " AND CAR_ID IN (" & vins & ")")
        grd1.DataSource = ds.Tables(0)


        ' The SQL order puts rows with null SEQ_NO first as -99; the view is then sorted by SEQ_NO
        ' on the client as well.
        ds2 = UIProxy.GetDataSet("IFM_PRE_LIST", " AND PARENT_ID IN (" & vins & ") order by nvl(SEQ_NO,-99) ")
        ' Binds the DefaultView rather than the table so the sort set below applies to the grid.
        grd2.DataSource = ds2.Tables(0).DefaultView
        ds2.Tables(0).DefaultView.Sort = "SEQ_NO"

    End Sub
    Private Sub ShowAlert(ByVal msg As String)
        AlertControl1.Show(Me, "", msg)
    End Sub

    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCloseButton1.Click
        Me.Close()
    End Sub

    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        ' AcceptChanges runs only after a successful update, so a failed save keeps rows pending
        ' for retry and keeps HasChanges true, which blocks both invoice buttons.
        If UIProxy.UpdateDataSet(ds2) = True Then
            ds2.AcceptChanges()
            ShowAlert("保存成功")
        End If
    End Sub

    ''' <summary>
    ''' Clears every entry field so the next batch starts blank.
    ''' </summary>
    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        edtPol.Text = ""
        edtDel.Text = ""
        edtDriver.Text = ""
        edtgroupName.Text = ""
        edtUnitRateAp.Text = ""
        edtPol.Focus()

        edtCustomer.Text = ""
        edtAr.Text = ""
    End Sub

    ''' <summary>
    ''' Adds one ds2 row per selected grd1 row, using the typed POL/DEL, group, driver and AP rate,
    ''' and saves straight away.
    ''' </summary>
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        Dim rows() As DataRow = QUANEREL.Common.CommonHelper.GetMultiSelectedDataRow(grd1)
        If rows Is Nothing Then Return

        If rows.Length = 0 Then
            Return
        End If

        If edtPol.Text.Trim() = "" OrElse edtDel.Text.Trim() = "" Then
            MessageBox.Show("装车地，目的地必填")
            Return
        End If
        Dim nr As DataRow
        For Each r As DataRow In rows
            nr = ds2.Tables("IFM_PRE_LIST").NewRow()
            ' New key from GetPKID; VIN_ID and PARENT_ID both take the parent's CAR_ID, which is
            ' what Load filters on and what SEQ_NO counts.
            nr("CAR_ID") = UIProxy.GetPKID
            nr("VIN_ID") = r("CAR_ID")

            nr("PARENT_ID") = r("CAR_ID")
            nr("BRAND") = r("BRAND")
            nr("VIN") = r("VIN")
            nr("ORDER_DATE") = r("ORDER_DATE")
            nr("PLAN_DATE") = r("PLAN_DATE")
            nr("B_SAN") = r("B_SAN")
            nr("CREATE_DATE") = UIProxy.GetAppServerDateTime
            nr("CREATE_BY") = UserInfo.userName
            nr("CAR_MODEL") = r("CAR_MODEL")

            nr("CUSTOMER") = QUANEREL.Common.CommonHelper.GetGmConfig(QUANEREL.Common.GmConfig.Customer)
            nr("POL") = edtPol.Text.Trim()
            nr("FROM_CITY") = edtPol.Text.Trim()
            nr("DEL") = edtDel.Text.Trim()
            ' Counts ds2 rows already under this parent and adds one; a parent with two child rows
            ' gets 3. Rows added earlier in this loop are already in the table and are counted.
            nr("SEQ_NO") = Val(ds2.Tables("IFM_PRE_LIST").Compute("COUNT(CAR_ID)", "VIN_ID=" & r("CAR_ID").ToString)) + 1
            nr("TO_CITY") = edtDel.Text.Trim()

            nr("PRE_GROUP_NAME") = edtgroupName.Text.Trim()
            nr("GROUP_NAME") = edtgroupName.Text.Trim()
            nr("PRE_DRIVER") = edtDriver.Text.Trim()
            ' A blank or zero rate is stored as DBNull, which checkSupply later treats as empty
            ' and rejects.
            nr("UNIT_RATE_AP") = IIf(Val(edtUnitRateAp.Text) = 0, DBNull.Value, Val(edtUnitRateAp.EditValue))
            ds2.Tables("IFM_PRE_LIST").Rows.Add(nr)
        Next
        ' One save for the whole batch; on failure the added rows stay pending in ds2.
        If UIProxy.UpdateDataSet(ds2) = True Then
            ds2.AcceptChanges()
            Me.ShowAlert("保存成功")
        End If
    End Sub


    ''' <summary>
    ''' Deletes the selected grd2 rows, but refuses the whole batch if any row already has an AP_ID.
    ''' </summary>
    Private Sub CButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton2.Click
        Dim rows() As DataRow = QUANEREL.Common.CommonHelper.GetMultiSelectedDataRow(grd2)
        If rows Is Nothing Then Return
        If rows.Length = 0 Then Return

        For Each row As DataRow In rows
            ' All rows are checked before any is deleted, so one blocked row leaves the selection
            ' untouched.
            If row("AP_ID").ToString() <> "" Then
                MessageBox.Show("车架号 " + row("VIN").ToString() + " 已下游结算，不能删除")
                Return
            End If
        Next

        ' Delete only marks rows; the database delete happens in UpdateDataSet.
        For i As Integer = rows.Length - 1 To 0 Step -1
            rows(i).Delete()
        Next

        If UIProxy.UpdateDataSet(ds2) = True Then
            ds2.AcceptChanges()
            MessageBox.Show("删除成功")
        End If
    End Sub

    ''' <summary>
    ''' Adds child rows that copy route and customer from the parent, carry the upstream rate from
    ''' edtAr and a fixed remark, and saves them.
    ''' </summary>
    Private Sub CButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton3.Click
        Dim rows() As DataRow = QUANEREL.Common.CommonHelper.GetMultiSelectedDataRow(grd1)
        If rows Is Nothing Then Return
        If rows.Length = 0 Then Return

        ' Non-numeric text gives Val 0, so it is rejected just like an explicit zero.
        If edtAr.Text.Trim() = "" OrElse Val(edtAr.Text) = 0 Then
            MessageBox.Show("上游分段运费必填")
            Return
        End If

        Dim nr As DataRow
        For Each r As DataRow In rows
            nr = ds2.Tables("IFM_PRE_LIST").NewRow()
            nr("CAR_ID") = UIProxy.GetPKID
            nr("VIN_ID") = r("CAR_ID")

            nr("PARENT_ID") = r("CAR_ID")
            nr("BRAND") = r("BRAND")
            nr("VIN") = r("VIN")
            nr("B_SAN") = r("B_SAN")
            nr("ORDER_DATE") = r("ORDER_DATE")
            nr("PLAN_DATE") = r("PLAN_DATE")
            nr("CREATE_DATE") = UIProxy.GetAppServerDateTime
            nr("CREATE_BY") = UserInfo.userName
            nr("CAR_MODEL") = r("CAR_MODEL")
            ' A typed customer overrides the parent's customer for every new row.
            If edtCustomer.Text <> "" Then
                nr("CUSTOMER") = edtCustomer.Text
            Else
                nr("CUSTOMER") = r("CUSTOMER")
            End If
            nr("POL") = r("POL")
            nr("FROM_CITY") = r("FROM_CITY")
            nr("DEL") = r("DEL")
            ' Fixed 0, so these rows sort before btnNew rows, which start at 1, but after rows
            ' with null SEQ_NO.
            nr("SEQ_NO") = 0
            nr("TO_CITY") = r("TO_CITY")

            nr("ACC_REMARK") = "上游分段"

            ' The configured customer value goes into PRE_GROUP_NAME here, whereas btnNew writes
            ' it into CUSTOMER.
            nr("PRE_GROUP_NAME") = QUANEREL.Common.CommonHelper.GetGmConfig(QUANEREL.Common.GmConfig.Customer)
            nr("UNIT_RATE") = Val(edtAr.EditValue)

            ds2.Tables("IFM_PRE_LIST").Rows.Add(nr)
        Next

        If UIProxy.UpdateDataSet(ds2) = True Then
            ds2.AcceptChanges()
            Me.ShowAlert("保存成功")
        End If
    End Sub
    Private Sub CButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton4.Click
        ' Requires a saved state so the rows handed on match what the database check reads.
        If ds2.HasChanges = True Then
            MessageBox.Show("数据有改变，请先保存，或者重新检索一下")
            Exit Sub
        End If

        Dim rows() As DataRow = QUANEREL.Common.CommonHelper.GetMultiSelectedDataRow(grd2)
        If rows Is Nothing Then Return
        If rows.Length = 0 Then Return

        If ds Is Nothing OrElse ds.Tables(0).Rows.Count = 0 Then
            Exit Sub
        End If

        Dim error_msg As String = checkSupply(rows)
        If error_msg <> "" Then
            MessageBox.Show(error_msg)
            Exit Sub
        End If

        If MessageBox.Show("将当前已选中的所有小车生成下游结算发票，是否继续？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            Dim app As New frmApEdit
            app.rows = rows
            app.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Returns "" when the rows can share one invoice, else the first failing message: differing
    ''' group names, an empty UNIT_RATE_AP, or any CAR_ID already having AP_ID in the database. rows
    ''' must hold at least one row.
    ''' </summary>
    Private Function checkSupply(ByVal rows() As DataRow) As String
        Dim groupname As String = "GROUP_NAME"
        Dim r As DataRow = rows(0)
        ' GROUP_NAME wins when present; PRE_GROUP_NAME is used only when GROUP_NAME is absent.
        If r.Table.Columns.Contains("GROUP_NAME") Then
        ElseIf r.Table.Columns.Contains("PRE_GROUP_NAME") Then
            groupname = "PRE_GROUP_NAME"
        End If
        For Each row As DataRow In rows
            If row(groupname).ToString() <> r(groupname).ToString() Then
                Return "承运人不相同（" + row(groupname).ToString() + " 和 " + r(groupname).ToString() + "），不能同时生成承运商结算发票。"
            End If
        Next

        For Each row As DataRow In rows
            If row("UNIT_RATE_AP").ToString() = "" Then
                Return "发现有下游开票金额为空，不能生成承运商结算发票（系统检测可以为0，但不能空着）。"
            End If
        Next

        ' i counts IDs in the current batch and ai counts overall; a query runs when a batch
        ' passes 990 IDs or at the last row. For 2000 rows, queries run after rows 991, 1982 and
        ' 2000, so each IN list stays below 1000 entries.
        Dim i As Integer = 0
        Dim ai As Integer = 0
        Dim is_id As String = ""
        For Each row As DataRow In rows
            i = i + 1
            ai = ai + 1
            is_id = is_id + "," + row("CAR_ID").ToString()

            If i > 990 OrElse ai = rows.Length Then
                i = 0
                is_id = is_id.Remove(0, 1)
                ' Any count above zero stops the check at the first batch that finds one.
                Dim count As Double = Val(UIProxy.GetSingleValBySQL("SELECT COUNT(*) FROM IFM_PRE_LIST WHERE CAR_ID IN (" + is_id + ") and AP_id is not null "))
                If count > 0 Then
                    Return "发现清单中有已结算的车架号，不能再次生成承运商结算发票。"
                End If
                is_id = ""
            End If
        Next
        Return ""
    End Function
    ''' <summary>
    ''' Same flow as CButton4, but validated by checkCustomerOne and opening frmTaxEdit.
    ''' </summary>
    Private Sub CButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton5.Click
        If ds2.HasChanges = True Then
            MessageBox.Show("数据有改变，请先保存，或者重新检索一下")
            Exit Sub
        End If

        Dim rows() As DataRow = QUANEREL.Common.CommonHelper.GetMultiSelectedDataRow(grd2)
        If rows Is Nothing Then Return
        If rows.Length = 0 Then Return

        If ds Is Nothing OrElse ds.Tables(0).Rows.Count = 0 Then
            Exit Sub
        End If

        Dim error_msg As String = checkCustomerOne(rows)
        If error_msg <> "" Then
            MessageBox.Show(error_msg)
            Exit Sub
        End If

        If MessageBox.Show("将当前已选中的所有小车生成上游结算发票，是否继续？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            Dim app As New frmTaxEdit
            app.rows = rows
            app.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Same three checks as checkSupply, applied to CUSTOMER, UNIT_RATE and tax_id; rows must hold
    ''' at least one row.
    ''' </summary>
    Private Function checkCustomerOne(ByVal rows() As DataRow) As String
        Dim r As DataRow = rows(0)
        For Each row As DataRow In rows
            If row("CUSTOMER").ToString() <> r("CUSTOMER").ToString() Then
                Return "客户名称不相同（" + row("CUSTOMER").ToString() + " 和 " + r("CUSTOMER").ToString() + "），不能同时生成结算发票。"
            End If
        Next

        For Each row As DataRow In rows
            If row("UNIT_RATE").ToString() = "" Then
                Return "发现有开票金额为空，不能生成结算发票（系统检测可以为0，但不能空着）。"
            End If
        Next

        ' Same batching as checkSupply: a query per 991 IDs, plus one for the remainder at the
        ' last row.
        Dim i As Integer = 0
        Dim ai As Integer = 0
        Dim is_id As String = ""
        For Each row As DataRow In rows
            i = i + 1
            ai = ai + 1
            is_id = is_id + "," + row("CAR_ID").ToString()

            If i > 990 OrElse ai = rows.Length Then
                i = 0
                is_id = is_id.Remove(0, 1)
                Dim count As Double = Val(UIProxy.GetSingleValBySQL("SELECT COUNT(*) FROM IFM_PRE_LIST WHERE CAR_ID IN (" + is_id + ") and tax_id is not null "))
                If count > 0 Then
                    Return "存在已结算的车架号，不能再次生成结算发票。"
                End If
                is_id = ""
            End If
        Next
        Return ""
    End Function

End Class
