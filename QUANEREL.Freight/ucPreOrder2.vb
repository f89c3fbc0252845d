' Lists import batches (IFM_PRE_HEAD2 rows) in a head grid and their cars (ACC_SHORT_ORDER rows)
' in a detail grid, all kept in the shared DataSet ds that RefreshData reloads and that most
' handlers edit in place before saving it whole through UIProxy.UpdateDataSet. The focused head
' row drives ShowDetail, which filters the car view CurrDv by PRE_ID. The two plan buttons pass
' that filtered view to AutoTrans, which builds IFM_JOB_TRANS rows and hands them to the shared
' frmEdit form; a visibility change of that form reloads the grids. Excel imports either create a
' new batch with its cars (ImportPlan) or update fields of existing cars matched by CAR_ID
' (CButton1_Click), pairing sheet headers with grid column captions. Handlers that add cars need
' ds loaded and a batch focused, so RefreshData has to run first, as the Load handler does.
Imports QUANEREL.Common
Imports TMS.Model
Imports TMS.GUI.LogixConnector
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors

Public Class ucPreOrder2
    ''' <summary>
    ''' Working set with table IFM_PRE_HEAD2 for batches and ACC_SHORT_ORDER for cars; RefreshData
    ''' and btnSearch_Click replace it wholesale, so pending edits are dropped when either runs.
    ''' </summary>
    Dim ds As DataSet
    Dim dtTemp As DataTable
    Dim dtDataImp As DataTable
    ''' <summary>
    ''' Lock date for btnEdit_Click: an original or new order date earlier than this blocks the
    ''' save.
    ''' </summary>
    Dim lastDate As Date
    ''' <summary>
    ''' DefaultView of the car table, filtered by ShowDetail to the focused batch; the plan buttons
    ''' turn it into a table for AutoTrans.
    ''' </summary>
    Dim CurrDv As DataView
    ''' <summary>
    ''' Own carrier group name from config; setMyDriver writes it as the group of trucks whose
    ''' ORDER_TYPE is 0.
    ''' </summary>
    Dim myName As String = GetGmConfig(GmConfig.myGroupName)
    ''' <summary>
    ''' One plan editor reused by every AutoTrans call; AutoTrans re-creates it only when the field
    ''' is Nothing.
    ''' </summary>
    Dim frmEdit As New frmTransEditNew
    Dim dsTrans As DataSet
    Dim dtGroup As DataTable
    Dim dsNewDel As DataSet
    ''' <summary>
    ''' Set by CButton1_Click after its save succeeds or fails; SaveSuccess shows its message only
    ''' while it is True.
    ''' </summary>
    Public b_imp As Boolean = False
    ''' <summary>
    ''' Fills the job type dropdown from code table type 20005 in SEQ_NO order, defaults the start
    ''' date to today and loads the batches of that day.
    ''' </summary>
    Private Sub ucPreOrder_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        QUANEREL.Common.CommonHelper.InitComboBoxEdit(Me)
        Dim ds As DataSet = UIProxy.ExecuteQuery("CommonBiz", "GetData", "S_SYS_CODE", " AND TYPE_CODE='20005' ORDER BY SEQ_NO")
        repJobType.Items.Clear()
        For Each dr As DataRow In ds.Tables(0).Rows
            repJobType.Items.Add(dr("CODE_VALUE").ToString)
        Next
        txtCreateDate.Text = DateTime.Today.ToString("yyyy-MM-dd")
        RefreshData()
    End Sub
    Private Sub btnRefresh_Click(sender As System.Object, e As System.EventArgs) Handles btnRefresh.Click
        RefreshData()
    End Sub
    ''' <summary>
    ''' Builds one filter string, sqlArg, and uses it both for the batch query and, as a subquery,
    ''' for the car query, so the two tables always cover the same batches. A non-empty preid
    ''' replaces the whole filter.
    ''' </summary>
    Private Sub RefreshData(Optional preid As String = "")
        ' Only batches with TEMP_ID 0 are listed; ImportPlan and CButton3_Click create their
        ' batches with that value so they show here.
        Dim sqlArg As String = " AND IFM_PRE_HEAD2.TEMP_ID = 0 "

        If UserInfo.isAdminDataUser Then

        Else
            ' Non-admin users are scoped by the TITLE of their staff record looked up by user
            ' code.
            Dim drStaff As DataRow = TMS.GUI.LogixConnector.UIProxy.GetDataSet("S_STAFF", " and STAFF_CODE='" + SqlText(TMS.Model.UserInfo.userCode) + "'").Tables(0).Rows(0)
            ' The personal title or an empty title limits the list to the user's own batches; the
            ' department title widens it to every creator in the same department; the all-scope
            ' title and admins add no limit.
            If drStaff("TITLE").ToString() = "个人" OrElse drStaff("TITLE").ToString() = "" Then
                sqlArg = sqlArg + " AND IFM_PRE_HEAD2.CREATE_BY='" & SqlText(TMS.Model.UserInfo.userName) & "'"
            ElseIf drStaff("TITLE").ToString() = "部门" Then
                sqlArg = sqlArg + " AND IFM_PRE_HEAD2.CREATE_BY IN (select staff_name from s_staff where department='" & SqlText(drStaff("DEPARTMENT").ToString()) & "')"
            ElseIf drStaff("TITLE").ToString() = "全部" Then

            End If
        End If

        If Not edtCreateBy.Text.Trim() = "" Then
            sqlArg = sqlArg & " AND IFM_PRE_HEAD2.CREATE_BY='" & edtCreateBy.Text.Trim().Replace("'", "''") & "'"
        End If

        ' Dates are compared as yyyy-MM-dd text, which is zero-padded so text order matches day
        ' order. With chkTo checked the range runs from the start date to the end date, or
        ' open-ended if the end date is empty; unchecked it matches the start date only.
        If chkTo.Checked AndAlso Not edtDateTo.Text = "" Then
            sqlArg = sqlArg & " AND TO_CHAR(CREATE_DATE,'yyyy-MM-dd')>='" & SqlText(txtCreateDate.Text) & "' AND TO_CHAR(CREATE_DATE,'yyyy-MM-dd')<='" & SqlText(edtDateTo.Text) & "' "
        ElseIf chkTo.Checked AndAlso edtDateTo.Text = "" Then
            sqlArg = sqlArg & " AND TO_CHAR(CREATE_DATE,'yyyy-MM-dd')>='" & SqlText(txtCreateDate.Text) & "' "
        Else
            sqlArg = sqlArg & " AND TO_CHAR(CREATE_DATE,'yyyy-MM-dd')='" & SqlText(txtCreateDate.Text) & "' "
        End If

        ' A batch id (from OpenTrans) overrides the filter entirely, dropping the TEMP_ID, scope
        ' and date conditions, so that batch shows whatever its date or owner.
        If Not preid = "" Then
            sqlArg = " AND PRE_ID = " & preid
        End If

        ' CUSTOMER is TEMP_NAME, or when that is null the distinct customers of the batch's cars
        ' joined by WM_CONCAT; DAORU is the batch's car count.
        Dim sqlTxt As String = "select nvl(IFM_PRE_HEAD2.TEMP_NAME,(SELECT WM_CONCAT(DISTINCT CUSTOMER) FROM ACC_SHORT_ORDER WHERE ACC_SHORT_ORDER.PRE_ID = IFM_PRE_HEAD2.PRE_ID)) CUSTOMER,IFM_PRE_HEAD2.*, " & _
                    " (select count(*) from ACC_SHORT_ORDER where ACC_SHORT_ORDER.pre_id = IFM_PRE_HEAD2.PRE_ID) AS DAORU from IFM_PRE_HEAD2 where 1=1 " & sqlArg

        ds = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", sqlTxt)
        ' The rename lets the merge below and the lookups by table name across this control find
        ' the batch table.
        ds.Tables(0).TableName = "IFM_PRE_HEAD2"

        ' Loads the cars of exactly the batches selected above and merges them into ds as the
        ' ACC_SHORT_ORDER table.
        ds.Merge(UIProxy.GetDataSet("ACC_SHORT_ORDER", " AND PRE_ID IN (SELECT PRE_ID FROM IFM_PRE_HEAD2 WHERE 1=1 " & sqlArg & ")"))

        grdHead.DataSource = ds.Tables("IFM_PRE_HEAD2")


        ' Rebinds the detail grid, since the old view belonged to the replaced DataSet.
        ShowDetail()
    End Sub
    ''' <summary>
    ''' Doubles single quotes so the value can sit inside a quoted SQL or DataTable.Select literal;
    ''' Nothing gives an empty string.
    ''' </summary>
    Private Shared Function SqlText(value As String) As String
        If value Is Nothing Then
            Return ""
        End If
        Return value.Replace("'", "''")
    End Function
    ''' <summary>
    ''' Text of a plan date, cut to the day when justDate is set, as the grouping copy holds it.
    ''' </summary>
    Private Shared Function PlanDateText(value As Object, justDate As Boolean) As String
        ' Empty values, and any value when justDate is False, pass through as their plain text,
        ' which is how AutoTrans left them in its grouping copy.
        If Not justDate OrElse value.ToString() = "" Then
            Return value.ToString()
        End If
        ' A value that does not convert keeps its own text, matching AutoTrans, which leaves such
        ' plan dates unchanged in the copy.
        Try
            Dim d As DateTime = Convert.ToDateTime(value)
            ' Text of a midnight DateTime, the same text the cut-down PLAN_DATE in the grouping
            ' table gives, so the equality test in AutoTrans lines up.
            Return New Date(d.Year, d.Month, d.Day).ToString()
        Catch ex As Exception
            Return value.ToString()
        End Try
    End Function
    ''' <summary>
    ''' With no focused batch the detail grid is cleared; otherwise it shows the car table's view
    ''' filtered to that batch.
    ''' </summary>
    Private Sub ShowDetail()
        Dim drSelect As DataRow = GetSelectDataRow(grdHead)
        If drSelect Is Nothing Then
            grdList.DataSource = Nothing
            Return
        End If
        ' The DefaultView is shared by the table, so the filter stays on it until the next call
        ' and CurrDv always reflects the last focused batch.
        CurrDv = ds.Tables("ACC_SHORT_ORDER").DefaultView
        grdList.DataSource = CurrDv

        ' PRE_ID is quoted, and the DataView converts the literal to the column type when
        ' comparing.
        CurrDv.RowFilter = " PRE_ID = '" & drSelect!PRE_ID.ToString() & "'"

    End Sub
    ''' <summary>
    ''' Removes a batch only if none of its cars is settled: the first pass looks for any car with
    ''' TAX_ID or AP_ID set and returns before anything is deleted, the second pass deletes the
    ''' cars, then the head row. Rows are only marked deleted; nothing is saved here, and any
    ''' exception leaves the method silently.
    ''' </summary>
    Private Sub DeleteHead(PreID As String)
        Try
            Dim dr As DataRow = ds.Tables("IFM_PRE_HEAD2").Select("PRE_ID='" + PreID & "'")(0)
            If dr Is Nothing Then
                Return
            End If
            ' Rows already marked deleted are skipped, because reading the current value of a
            ' deleted row raises an error.
            For i As Integer = ds.Tables("ACC_SHORT_ORDER").Rows.Count - 1 To 0 Step -1
                If ds.Tables("ACC_SHORT_ORDER").Rows(i).RowState = DataRowState.Deleted Then
                    Continue For
                End If
                If ds.Tables("ACC_SHORT_ORDER").Rows(i)("PRE_ID").ToString() = dr!PRE_ID.ToString() Then
                    If Not ds.Tables("ACC_SHORT_ORDER").Rows(i)("TAX_ID").ToString() = "" OrElse Not ds.Tables("ACC_SHORT_ORDER").Rows(i)("AP_ID").ToString() = "" Then
                        ShowAlertMsg("订单已结算，无法删除。")
                        Return
                    End If
                End If
            Next
            For i As Integer = ds.Tables("ACC_SHORT_ORDER").Rows.Count - 1 To 0 Step -1
                If ds.Tables("ACC_SHORT_ORDER").Rows(i).RowState = DataRowState.Deleted Then
                    Continue For
                End If
                If ds.Tables("ACC_SHORT_ORDER").Rows(i)("PRE_ID").ToString() = dr!PRE_ID.ToString() Then
                    ds.Tables("ACC_SHORT_ORDER").Rows(i).Delete()
                End If
            Next
            dr.Delete()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same settlement check and cascade as DeleteHead, after a confirmation, but then logs and
    ''' saves at once; a car with TAX_ID or AP_ID set stops the whole deletion before any row is
    ''' touched.
    ''' </summary>
    Private Sub btnDeleteHead_Click(sender As System.Object, e As System.EventArgs) Handles btnDel.Click
        Dim drSelect As DataRow = GetSelectDataRow(grdHead)
        If drSelect Is Nothing Then
            Return
        End If
        If System.Windows.Forms.MessageBox.Show("真的要删除这批次导入的车辆吗？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            For i As Integer = ds.Tables("ACC_SHORT_ORDER").Rows.Count - 1 To 0 Step -1
                If ds.Tables("ACC_SHORT_ORDER").Rows(i).RowState = DataRowState.Deleted Then
                    Continue For
                End If
                If ds.Tables("ACC_SHORT_ORDER").Rows(i)("PRE_ID").ToString() = drSelect!PRE_ID.ToString() Then
                    If Not ds.Tables("ACC_SHORT_ORDER").Rows(i)("TAX_ID").ToString() = "" Then
                        ShowAlertMsg("有车辆已结算，无法删除。")
                        Return
                    End If
                    If Not ds.Tables("ACC_SHORT_ORDER").Rows(i)("AP_ID").ToString() = "" Then
                        ShowAlertMsg("有车辆已结算，无法删除。")
                        Return
                    End If
                End If
            Next

            For i As Integer = ds.Tables("ACC_SHORT_ORDER").Rows.Count - 1 To 0 Step -1
                If ds.Tables("ACC_SHORT_ORDER").Rows(i).RowState = DataRowState.Deleted Then
                    Continue For
                End If
                If ds.Tables("ACC_SHORT_ORDER").Rows(i)("PRE_ID").ToString() = drSelect!PRE_ID.ToString() Then
                    ds.Tables("ACC_SHORT_ORDER").Rows(i).Delete()
                End If
            Next
            drSelect.Delete()
            ' Writes the change log from the pending row states before UpdateDataSet; after
            ' AcceptChanges those states are gone.
            SaveChargeLog(ds, "订单导入短驳-删除批次")
            ' On failure the rows stay marked deleted in ds, so a later save still carries the
            ' deletion.
            If UIProxy.UpdateDataSet(ds) Then
                ds.AcceptChanges()
                ShowNormalMsg("删除成功")
            Else
                ShowAlertMsg("删除失败,请刷新后重试")
            End If
        End If

    End Sub
    ''' <summary>
    ''' Imports a sheet as a new batch: every customer name is checked against the customer
    ''' accounts, then one head row and one car per sheet row are added and saved in a single
    ''' UpdateDataSet call.
    ''' </summary>
    Sub ImportPlan()
        Dim nowstr As String = UIProxy.GetAppServerDateTime()
        dtDataImp = GetExcelDataTable("1=1")
        If Not dtDataImp Is Nothing Then
            If dtDataImp.Rows.Count = 0 Then
                ShowAlertMsg("模板没有数据可以导入")
                Exit Sub
            End If

            ' Counts sheet rows for the error message; it is raised before use, so the first data
            ' row is reported as row 3.
            Dim indexx As Integer = 2
            Dim s_accounts As DataTable = UIProxy.GetDataSet("S_ACCOUNTS", " and customer = 1").Tables(0)
            Dim brandon As String = GetGmConfig(GmConfig.checkBrandOn).ToUpper()

            Dim wait As DevExpress.Utils.WaitDialogForm = New DevExpress.Utils.WaitDialogForm("导入中...", "请稍后")
            Try


                Dim accounts As DataTable = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", "select distinct s_accounts.accounts_sname,s_accounts_brand.brand from s_accounts,s_accounts_brand where s_accounts.accounts_id(+) = s_accounts_brand.accounts_id").Tables(0)
                Dim list As ArrayList = New ArrayList
                For Each row As DataRow In dtDataImp.Rows
                    indexx = indexx + 1
                    ' Names already validated are kept in list so each distinct customer is looked
                    ' up once; indexx still advances for skipped rows so later row numbers stay
                    ' right.
                    If list.Contains(row("客户名称").ToString()) Then
                        Continue For
                    End If
                    If s_accounts.Select("ACCOUNTS_SNAME='" + SqlText(row("客户名称").ToString()) + "'").Length = 0 Then
                        System.Windows.Forms.MessageBox.Show("第 " + indexx.ToString() + " 行的 客户名称 [" + row("客户名称").ToString() + "]不在系统维护项（客户简称）中，请仔细检查后重新导入")
                        ' Leaving here runs the Finally block, which closes the wait dialog; no
                        ' rows have been added yet, so nothing needs undoing.
                        Exit Sub
                    Else
                        If Not list.Contains(row("客户名称").ToString()) Then
                            list.Add(row("客户名称").ToString())
                        End If

                    End If
                Next


                ' New batch head with TEMP_ID 0 and the server time, so RefreshData lists it on
                ' that day.
                Dim drTrans As DataRow = ds.Tables("IFM_PRE_HEAD2").NewRow()
                drTrans("PRE_ID") = UIProxy.GetPKID()
                drTrans("CREATE_BY") = UserInfo.userName
                drTrans("CREATE_DATE") = nowstr
                drTrans("TEMP_ID") = 0
                ds.Tables("IFM_PRE_HEAD2").Rows.Add(drTrans)
                Dim pre_id As String = drTrans("PRE_ID").ToString()
                Dim i = 0
                ' Total as text for the progress caption, shown as current/total, for example
                ' 5/40.
                Dim y = dtDataImp.Rows.Count.ToString()
                For Each row As DataRow In dtDataImp.Rows
                    i = i + 1
                    wait.Caption = i.ToString() + "/" + y
                    Dim newdr As DataRow = ds.Tables("ACC_SHORT_ORDER").NewRow()
                    newdr("PRE_ID") = drTrans("PRE_ID")
                    newdr("CAR_ID") = UIProxy.GetPKID()

                    ' Each grid column is filled from the sheet column whose header equals the
                    ' grid column's caption; CAR_ID, CREATE_BY and CREATE_DATE are set by code
                    ' instead. Blank cells become DBNull, text cells are trimmed and other types
                    ' are copied as they are.
                    For Each col As GridColumn In gvList.Columns
                        Try
                            If col.FieldName = "CAR_ID" Then
                                Continue For
                            End If
                            If col.FieldName = "CREATE_BY" Then
                                Continue For
                            End If
                            If col.FieldName = "CREATE_DATE" Then
                                Continue For
                            End If
                            If row.Table.Columns.Contains(col.Caption) Then
                                If row(col.Caption).ToString().Trim = "" Then
                                    newdr(col.FieldName) = DBNull.Value
                                Else
                                    If row.Table.Columns(col.Caption).DataType.Name.ToUpper = "STRING" Then
                                        newdr(col.FieldName) = row(col.Caption).ToString().Trim()
                                    Else
                                        newdr(col.FieldName) = row(col.Caption)
                                    End If

                                End If
                            End If
                        Catch ex As Exception
                            ' Takes back the batch and the cars added so far, so the failed import
                            ' leaves nothing pending for the next save.
                            For Each drAdded As DataRow In ds.Tables("ACC_SHORT_ORDER").Select("PRE_ID='" & pre_id & "'")
                                drAdded.RejectChanges()
                            Next
                            drTrans.RejectChanges()
                            ' Rethrown so the outer handler shows the message and the save below
                            ' is skipped.
                            Throw
                        End Try
                    Next

                    newdr("CREATE_BY") = UserInfo.userName
                    newdr("CREATE_DATE") = nowstr

                    ' The car is added only after all its fields are set.
                    ds.Tables("ACC_SHORT_ORDER").Rows.Add(newdr)
                Next
                wait.Close()

                ' One save writes the new head and all its cars, together with any other pending
                ' edit in ds.
                If UIProxy.UpdateDataSet(ds) Then
                    ds.AcceptChanges()

                    System.Windows.Forms.MessageBox.Show("导入成功，已保存")
                Else
                    ' The added rows stay pending in ds, so the next save retries them.
                    System.Windows.Forms.MessageBox.Show("保存失败，请检查字段录入长度和网络情况，并再次点击[保存]")
                End If

            Catch ex As Exception
                System.Windows.Forms.MessageBox.Show(ex.Message)
            Finally
                wait.Close()
                wait.Dispose()
            End Try

        End If

    End Sub
    ''' <summary>
    ''' Creates dispatch plans (IFM_JOB_TRANS) for cars that have a pre-set truck or driver and no
    ''' TRANS_ID. With b_one each car gets its own plan; otherwise cars are grouped by truck,
    ''' driver, carrier group and plan date and each group becomes one plan. Every plan is pushed
    ''' into frmEdit, which saves them; nothing is saved here.
    ''' </summary>
    Sub AutoTrans(ByVal dt As DataTable, Optional ByVal b_one As Boolean = False)
        ' dt is a copy from CurrDv; accepting its changes means the cars arrive in dsTrans
        ' unchanged, so the TRANS_ID assignments below are their only modifications.
        dt.AcceptChanges()
        Dim dtPlan As DataTable = dt
        If dt.Select("(PRE_TRUCK_NO IS NOT NULL or PRE_DRIVER is not null ) AND TRANS_ID IS NULL").Length > 0 Then
            Dim gmID As String = GetGmConfig(GmConfig.canChoosePol)
            ' When canChoosePol is not ON, plan dates in a grouping copy are cut to the day, so
            ' cars planned at different hours of the same day fall into one group.
            If gmID.ToUpper <> "ON" Then
                dtPlan = dt.Copy()
                For Each dr As DataRow In dtPlan.Rows
                    If dr.RowState = DataRowState.Deleted Then
                        Continue For
                    End If
                    If dr!PLAN_DATE.ToString = "" Then
                        Continue For
                    End If
                    Try
                        Dim dt_JustDate As DateTime = Convert.ToDateTime(dr!PLAN_DATE)
                        Dim dt2 As DateTime = New Date(dt_JustDate.Year, dt_JustDate.Month, dt_JustDate.Day)
                        dr("PLAN_DATE") = dt2
                    Catch ex As Exception

                    End Try
                Next
            End If

            dtPlan.DefaultView.RowFilter = " TRANS_ID IS NULL"
            Dim dtTrans As DataTable
            If b_one Then
                dtTrans = dtPlan.DefaultView.ToTable()
            Else
                ' Distinct rows over the four grouping columns: one row per future plan.
                dtTrans = dtPlan.DefaultView.ToTable(True, "PRE_TRUCK_NO", "PRE_DRIVER", "PRE_GROUP_NAME", "PLAN_DATE")
            End If


            ' Shadows the field of the same name with the same config value.
            Dim myName As String = GetGmConfig(GmConfig.myGroupName)

            ' "1=0" loads only the table schemas; dt (with its uncut plan dates) is then merged in
            ' as the ACC_SHORT_ORDER table, which is why the matching below compares through
            ' PlanDateText.
            dsTrans = UIProxy.GetDataSet("IFM_JOB_TRANS", " AND 1=0")
            dsTrans.Merge(UIProxy.GetDataSet("IFM_TRANS_LINE", " AND 1=0"))
            ' All truck-driver rows are read once and searched in memory for each plan.
            Dim dtTruckDriver As DataTable = UIProxy.GetDataSet("IFM_TRUCK_DRIVER", " AND 1=1 ").Tables(0)
            dsTrans.Merge(dt)
            For Each dr As DataRow In dtTrans.Rows

                ' A group with no truck, driver or carrier group gets no plan.
                If dr!PRE_TRUCK_NO.ToString() = "" AndAlso dr!PRE_DRIVER.ToString() = "" AndAlso dr.Item("PRE_GROUP_NAME").ToString = "" Then
                    Continue For
                End If
                If frmEdit Is Nothing Then
                    frmEdit = New frmTransEditNew()
                End If
                Dim drTrans As DataRow = dsTrans.Tables("IFM_JOB_TRANS").NewRow()
                drTrans("TRANS_ID") = UIProxy.GetPKID()
                Dim transID As String = drTrans("TRANS_ID").ToString()
                drTrans("CREATE_DATE") = UIProxy.GetAppServerDateTime()
                drTrans("CREATE_BY") = UserInfo.userName
                ' The plan date, or the server time when the car has none.
                drTrans("TRANS_DATE") = IIf(dr!PLAN_DATE.ToString() = "", UIProxy.GetAppServerDateTime(), dr!PLAN_DATE)
                Try
                    Dim dtTransDate As DateTime = Convert.ToDateTime(drTrans("TRANS_DATE"))
                    ' A time with hour 0, such as a date-only value, is moved to 12:00:00 of the
                    ' same day; values that do not convert are left as they are.
                    If dtTransDate.Hour = 0 Then
                        Dim dt_JustDate As DateTime = Convert.ToDateTime(drTrans("TRANS_DATE"))
                        drTrans("TRANS_DATE") = New Date(dt_JustDate.Year, dt_JustDate.Month, dt_JustDate.Day, 12, 0, 0)
                    End If
                Catch ex As Exception

                End Try


                Dim arrDel As New ArrayList
                Dim arrPol As New ArrayList

                drTrans("STATUS") = "未发送"


                ' An empty carrier group falls back to the own group; for the own group the
                ' outsourcing id is cleared and, when exactly one own-type (ORDER_TYPE 0) row
                ' matches both truck and driver, its internal number, model and app user are
                ' copied onto the plan.
                drTrans("GROUP_NAME") = dr.Item("PRE_GROUP_NAME").ToString.Trim
                If drTrans("GROUP_NAME").ToString() = "" Then
                    drTrans("GROUP_NAME") = myName
                End If
                If drTrans("GROUP_NAME").ToString() = myName Then
                    drTrans("APP_WAIXIE_ID") = System.DBNull.Value
                End If
                If drTrans("GROUP_NAME").ToString() = myName Then
                    If dtTruckDriver.Select("TRUCK_NO='" & dr!PRE_TRUCK_NO.ToString().Trim() & "' and DRIVER_NAME = '" & dr!PRE_DRIVER.ToString().Trim() & "' and ORDER_TYPE=0").Length = 1 Then
                        Dim drSelected As DataRow = dtTruckDriver.Select("TRUCK_NO='" & dr!PRE_TRUCK_NO.ToString().Trim() & "' and DRIVER_NAME = '" & dr!PRE_DRIVER.ToString().Trim() & "' and ORDER_TYPE=0")(0)
                        drTrans("TRUCK_SEQ") = drSelected!INTER_NO
                        drTrans("TRUCK_MODEL") = drSelected!TRUCK_MODEL
                        drTrans("APP_USER_ID") = drSelected!APP_USER_ID
                    End If

                End If

                drTrans("TRANS_TYPE") = "送店"
                drTrans("TRUCK_NO") = dr!PRE_TRUCK_NO.ToString().Trim()
                drTrans("DRIVER") = dr!PRE_DRIVER.ToString().Trim()

                If b_one Then
                    ' One-car mode: the grouping table is the full car row, so its CAR_ID finds
                    ' the single car to link, and the pick-up time goes into the remark.
                    dsTrans.Tables("ACC_SHORT_ORDER").Select("CAR_ID='" + dr!CAR_ID.ToString() + "'")(0)("TRANS_ID") = drTrans("TRANS_ID")
                    drTrans("REMARK") = IIf(dr!PRE_DATE.ToString().Trim() = "", "", "提车时间：" & dr!PRE_DATE.ToString().Trim())
                Else
                    ' A car joins this plan if its driver, truck, carrier and plan date match.
                    ' Cars already assigned are skipped, so each car goes to the first matching
                    ' plan.
                    For Each drCar As DataRow In dsTrans.Tables("ACC_SHORT_ORDER").Rows
                        If Not drCar!TRANS_ID.ToString = "" Then
                            Continue For
                        End If
                        If drCar("PRE_DRIVER").ToString() = dr("PRE_DRIVER").ToString() AndAlso drCar("PRE_TRUCK_NO").ToString() = dr("PRE_TRUCK_NO").ToString() Then
                            If drCar("PRE_GROUP_NAME").ToString = dr("PRE_GROUP_NAME").ToString Then
                                ' The car's raw plan date is cut the same way as in the grouping
                                ' copy before comparing with the group's date.
                                If PlanDateText(drCar("PLAN_DATE"), gmID.ToUpper <> "ON") = dr("PLAN_DATE").ToString() Then
                                    drCar("TRANS_ID") = transID

                                    ' POL gathers the distinct non-empty loading places,
                                    ' comma-joined with the leading comma stripped: first car A
                                    ' gives ",A" then "A", a second car B gives "A,B". DEL is
                                    ' built the same way.
                                    If Not arrPol.Contains(drCar("POL").ToString()) AndAlso Not drCar("POL").ToString() = "" Then
                                        arrPol.Add(drCar("POL").ToString())
                                        drTrans("POL") = drTrans("POL").ToString() & "," & drCar("POL").ToString()
                                    End If
                                    If drTrans("POL").ToString().StartsWith(",") Then
                                        drTrans("POL") = drTrans("POL").ToString().Remove(0, 1)
                                    End If

                                    If Not arrDel.Contains(drCar("DEL").ToString()) AndAlso Not drCar("DEL").ToString() = "" Then
                                        arrDel.Add(drCar("DEL").ToString())
                                        drTrans("DEL") = drTrans("DEL").ToString() & "," & drCar("DEL").ToString()
                                    End If
                                    If drTrans("DEL").ToString().StartsWith(",") Then
                                        drTrans("DEL") = drTrans("DEL").ToString().Remove(0, 1)
                                    End If
                                End If
                            End If
                        End If
                    Next
                End If
                ' Added after POL and DEL are complete, once per group.
                dsTrans.Tables("IFM_JOB_TRANS").Rows.Add(drTrans)
                Dim dsDel As DataSet = UIProxy.GetDataSet("ACC_SHORT_ORDER_DEL", " AND 1 = 0")

                ' The whole dsTrans, holding every plan built so far, is handed over for each
                ' plan, and the form is rebound at its focused row each time.
                frmEdit.ds = dsTrans
                frmEdit.dsDel = dsDel
                frmEdit.iRow = frmEdit.grvTrans.GetDataSourceRowIndex(frmEdit.grvTrans.FocusedRowHandle)
                frmEdit.grdTrans.DataSource = dsTrans.Tables("IFM_JOB_TRANS")
                If frmEdit.Visible Then
                    frmEdit.BindData(frmEdit.iRow)
                    frmEdit.WindowState = FormWindowState.Normal
                    frmEdit.Focus()
                Else
                    frmEdit.Show()
                    frmEdit.BindData(frmEdit.iRow)
                End If
                ' Removing before adding keeps a single subscription across repeated calls; when
                ' the form is shown or hidden the grids reload.
                RemoveHandler frmEdit.VisibleChanged, AddressOf frmEdit_VisibleChanged
                AddHandler frmEdit.VisibleChanged, AddressOf frmEdit_VisibleChanged
            Next

        Else
            ShowAlertMsg("没有可以创建的派车单")
        End If
    End Sub
    ''' <summary>
    ''' Reloads the grids with the current filters, dropping any unsaved edits in ds.
    ''' </summary>
    Public Sub newFrmClose()
        RefreshData()
    End Sub
    Private Sub frmEdit_VisibleChanged(sender As Object, e As EventArgs)
        newFrmClose()
    End Sub
    ''' <summary>
    ''' Shows the import message only when the last CButton1_Click save succeeded.
    ''' </summary>
    Public Sub SaveSuccess()
        If b_imp = True Then
            ShowNormalMsg("已成功导入")
        End If
    End Sub
    ''' <summary>
    ''' Adds a car carrying only its new id and the focused batch id; it is saved with the next
    ''' save.
    ''' </summary>
    Private Sub btnNewRow_Click(sender As System.Object, e As System.EventArgs)
        Dim drSelect As DataRow = GetSelectDataRow(grdHead)
        If drSelect Is Nothing Then
            Return

        End If
        Dim dr As DataRow = ds.Tables("ACC_SHORT_ORDER").NewRow()
        dr("PRE_ID") = drSelect("PRE_ID")
        dr("CAR_ID") = UIProxy.GetPKID()

        ds.Tables("ACC_SHORT_ORDER").Rows.Add(dr)

    End Sub
    ''' <summary>
    ''' Refuses the whole selection if any car is already on a plan; otherwise marks the rows
    ''' deleted without saving.
    ''' </summary>
    Private Sub btnDelRow_Click(sender As System.Object, e As System.EventArgs)
        Dim drSelects() As DataRow = GetMultiSelectedDataRow(grdList)
        If drSelects Is Nothing Then
            Return
        End If
        For Each dr In drSelects
            If Not dr!TRANS_ID.ToString() = "" Then
                ShowAlertMsg("有车辆已加入派车单，无法删除。")
                Return
            End If
        Next
        For Each dr In drSelects
            dr.Delete()
        Next
    End Sub
    ''' <summary>
    ''' Each change of focused batch re-filters the car list.
    ''' </summary>
    Private Sub GridView3_FocusedRowChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView3.FocusedRowChanged
        ShowDetail()
    End Sub
    ''' <summary>
    ''' The end date takes part in RefreshData's filter only while chkTo is checked.
    ''' </summary>
    Private Sub chkTo_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkTo.CheckedChanged
        If chkTo.Checked Then
            edtDateTo.Enabled = True
        Else
            edtDateTo.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Searches cars by VIN substring; four characters or fewer do nothing. ds is replaced by an
    ''' empty batch table plus the matching cars of any batch, so the detail grid shows all matches
    ''' unfiltered and unsaved edits are dropped.
    ''' </summary>
    Private Sub btnSearch_Click(sender As System.Object, e As System.EventArgs) Handles btnSearch.Click
        If edtVin.Text.Trim.Length <= 4 Then
            Return
        End If
        ds = UIProxy.GetDataSet("IFM_PRE_HEAD2", " and 1=0")

        If edtFilterType.SelectedIndex = 0 Then
            ds.Merge(UIProxy.GetDataSet("ACC_SHORT_ORDER", " AND VIN LIKE '%" + edtVin.Text.Trim.Replace("'", "''") + "%'"))
        End If

        grdHead.DataSource = ds.Tables("IFM_PRE_HEAD2")
        grdList.DataSource = ds.Tables("ACC_SHORT_ORDER")
    End Sub
    ''' <summary>
    ''' Save: checks each added or modified car, filling ORDER_DATE and then requiring VIN,
    ''' customer, brand, destination and loading place, plus the lock date for changed order dates.
    ''' The first failing car stops the whole save.
    ''' </summary>
    Private Sub btnEdit_Click(sender As System.Object, e As System.EventArgs) Handles btnEdit.Click
        If ds Is Nothing Then
            Return
        End If
        Dim s_accounts As DataTable = UIProxy.GetDataSet("S_ACCOUNTS", " and customer = 1").Tables(0)
        Dim brandon As String = GetGmConfig(GmConfig.checkBrandOn).ToUpper()
        For Each drCar As DataRow In ds.Tables("ACC_SHORT_ORDER").Rows
            ' Deleted and unchanged rows need no checks and are saved or skipped as they stand.
            If drCar.RowState = DataRowState.Deleted OrElse drCar.RowState = DataRowState.Unchanged Then
                Continue For
            End If
            Dim vin As String = drCar("VIN").ToString()
            ' A missing order date takes the plan date, else the creation date; this runs before
            ' the other checks, so it stays filled even when the save is rejected.
            If drCar("ORDER_DATE").ToString() = "" Then
                If drCar("PLAN_DATE").ToString() <> "" Then
                    drCar("ORDER_DATE") = drCar("PLAN_DATE")
                Else
                    drCar("ORDER_DATE") = drCar("CREATE_DATE")
                End If

            End If
            If drCar("VIN").ToString() = "" Then
                ShowAlertMsg("车架号不能为空")
                Exit Sub
            End If
            If drCar("CUSTOMER").ToString() = "" Then
                ShowAlertMsg(vin + "客户名称不能为空")
                Exit Sub
            End If
            ' With checkBrandOn set to ON the customer must be the short name of a customer
            ' account.
            If brandon = "ON" Then
                If s_accounts.Select("ACCOUNTS_SNAME='" + SqlText(drCar("CUSTOMER").ToString()) + "'").Length = 0 Then
                    System.Windows.Forms.MessageBox.Show("客户名称[" + drCar("CUSTOMER").ToString() + "]不在系统维护项（客户简称）中，请仔细检查后重新录入")
                    Exit Sub
                End If

            End If
            If drCar("BRAND").ToString() = "" Then
                ShowAlertMsg(vin + "品牌不能为空")
                Exit Sub
            End If
            If drCar("DEL").ToString() = "" Then
                ShowAlertMsg(vin + "目的地不能为空")
                Exit Sub
            End If
            If drCar("POL").ToString() = "" Then
                ShowAlertMsg(vin + "装车地不能为空")
                Exit Sub
            End If
            ' Only modified rows that already had an order date are lock-checked; filling an empty
            ' date is always allowed.
            If drCar.RowState = DataRowState.Modified Then
                If drCar("ORDER_DATE", DataRowVersion.Original).ToString() = "" Then
                    Continue For
                Else
                    Dim datOri As Date = drCar("ORDER_DATE", DataRowVersion.Original)
                    If drCar("ORDER_DATE").ToString() = "" Then
                        System.Windows.Forms.MessageBox.Show("车架号 " + drCar("VIN").ToString() + " 的客户下单日期不能为空")
                        Return
                    Else
                        Dim dat As Date = drCar("ORDER_DATE")
                        ' Both the stored and the new order date must be on or after lastDate;
                        ' moving a date out of or into the locked period is blocked.
                        If datOri < lastDate Then
                            System.Windows.Forms.MessageBox.Show("车架号 " + drCar("VIN").ToString() + " 系统客户下单日期" + drCar("ORDER_DATE").ToString() + "在业务锁定期(" & lastDate & ")前，不可修改")
                            Exit Sub
                        End If
                        If dat < lastDate Then
                            System.Windows.Forms.MessageBox.Show("车架号 " + drCar("VIN").ToString() + " 修改客户下单日期为" + drCar("ORDER_DATE").ToString() + "在业务锁定期(" & lastDate & ")前，不可修改")
                            Exit Sub
                        End If
                    End If
                End If
            End If
        Next

        ' Logs the pending row states, then saves; AcceptChanges runs only after a successful
        ' save.
        SaveChargeLog(ds, "订单导入编辑小车")
        If UIProxy.UpdateDataSet(ds) Then

            ds.AcceptChanges()
            ShowAlertMsg("保存成功")

        Else
            ShowAlertMsg("保存失败，请检查网络，并重试")
        End If
    End Sub
    ''' <summary>
    ''' Plans one car per plan for the cars of the focused batch.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        If ds Is Nothing Then
            ShowAlertMsg("数据有变动，请先保存")
            Exit Sub
        End If
        If System.Windows.Forms.MessageBox.Show("是否做小板车计划（一板一车）?", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            AutoTrans(CurrDv.ToTable(), True)
        End If
    End Sub
    ''' <summary>
    ''' Plans many cars per plan, grouped by truck, driver, carrier group and plan date, for the
    ''' cars of the focused batch.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        If ds Is Nothing Then
            ShowAlertMsg("数据有变动，请先保存")
            Exit Sub
        End If
        If System.Windows.Forms.MessageBox.Show("是否做大板车计划（一板多车），是否继续?", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            AutoTrans(CurrDv.ToTable())
        End If
    End Sub
    Private Sub CButton2_Click(sender As System.Object, e As System.EventArgs) Handles CButton2.Click
        ImportPlan()
    End Sub
    ''' <summary>
    ''' New car in the focused batch with the current user and server time; it is saved with the
    ''' next save.
    ''' </summary>
    Private Sub btnAddRow_Click(sender As System.Object, e As System.EventArgs) Handles btnAddRow.Click
        Dim drSelect As DataRow = GetSelectDataRow(grdHead)
        If drSelect Is Nothing Then
            Return

        End If
        Dim dr As DataRow = ds.Tables("ACC_SHORT_ORDER").NewRow()
        dr("CAR_ID") = UIProxy.GetPKID()
        dr("PRE_ID") = drSelect("PRE_ID")
        dr("CREATE_BY") = UserInfo.userName
        dr("CREATE_DATE") = UIProxy.GetAppServerDateTime()
        ds.Tables("ACC_SHORT_ORDER").Rows.Add(dr)
    End Sub
    ''' <summary>
    ''' Each selected car is checked by BizHelper.canDeleteCar; any returned message stops the whole
    ''' deletion before a row is touched. Rows are only marked deleted until the next save.
    ''' </summary>
    Private Sub btnDelRow_Click_1(sender As System.Object, e As System.EventArgs) Handles btnDelRow.Click
        Dim dr As DataRow
        Dim drSelects() As DataRow = GetMultiSelectedDataRow(grdList)
        If drSelects Is Nothing Then
            Exit Sub
        End If
        If drSelects.Length = 0 Then
            Exit Sub
        End If
        For Each dr In drSelects
            Dim msg As String = BizHelper.canDeleteCar(dr("CAR_ID").ToString())
            If Not msg = "" Then
                ShowAlertMsg(msg)
                Return
            End If
        Next
        Dim num As Integer = drSelects.Length
        For Each dr In drSelects
            dr.Delete()
        Next
        ShowAlertMsg("已删除" + num.ToString() + "行")
    End Sub
    ''' <summary>
    ''' Adds an empty batch with TEMP_ID 0 so it lists under RefreshData once saved; it is not saved
    ''' here.
    ''' </summary>
    Private Sub CButton3_Click_1(sender As System.Object, e As System.EventArgs) Handles CButton3.Click
        Dim dr As DataRow = ds.Tables("IFM_PRE_HEAD2").NewRow()
        dr("PRE_ID") = UIProxy.GetPKID()
        dr("CREATE_BY") = UserInfo.userName
        dr("CREATE_DATE") = UIProxy.GetAppServerDateTime()
        dr("TEMP_ID") = 0
        ds.Tables("IFM_PRE_HEAD2").Rows.Add(dr)
    End Sub
    ''' <summary>
    ''' Adds ten blank cars to the focused batch, each with its own id and server time.
    ''' </summary>
    Private Sub btnAdd10_Click(sender As System.Object, e As System.EventArgs) Handles btnAdd10.Click
        Dim drSelect As DataRow = GetSelectDataRow(grdHead)
        If drSelect Is Nothing Then
            Return
        End If
        For i As Integer = 1 To 10
            Dim dr As DataRow = ds.Tables("ACC_SHORT_ORDER").NewRow()
            dr("CAR_ID") = UIProxy.GetPKID()
            dr("PRE_ID") = drSelect("PRE_ID")
            dr("CREATE_BY") = UserInfo.userName
            dr("CREATE_DATE") = UIProxy.GetAppServerDateTime()
            ds.Tables("ACC_SHORT_ORDER").Rows.Add(dr)
        Next

    End Sub
    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        grdList.ExportToExcel()
    End Sub
    ''' <summary>
    ''' Updates cars of the focused batch from a sheet keyed by CAR_ID; sheet headers are matched to
    ''' grid column captions as in ImportPlan, and sheet rows with an unknown CAR_ID are ignored.
    ''' </summary>
    Private Sub CButton1_Click(sender As System.Object, e As System.EventArgs) Handles CButton1.Click
        Dim dt As DataTable = GetExcelDataTable("1=1")
        If dt Is Nothing Then
            Return
        End If
        If Not dt.Columns.Contains("CAR_ID") Then
            ShowAlertMsg("没有找到CAR_ID列")
            Return
        End If
        Dim iRow As Integer = 0
        Dim iErr As Integer = 0


        Dim sampleColumns As String = ""

        If sampleColumns.Length > 0 Then
            sampleColumns = sampleColumns.Remove(0, 1)
        End If
        Dim drHead As DataRow = GetSelectDataRow(grdHead)
        If drHead Is Nothing Then
            Return
        End If
        Dim preid As String = drHead!PRE_ID.ToString()
        ' PRE_ID is compared unquoted, as a number.
        For Each drCar As DataRow In ds.Tables("ACC_SHORT_ORDER").Select("PRE_ID=" + preid)
            If drCar.RowState = DataRowState.Deleted Then
                Continue For
            End If
            If drCar("CAR_ID").ToString() = "" Then
                Continue For
            End If
            Dim rowxls() As DataRow = dt.Select("CAR_ID='" + drCar("CAR_ID").ToString() + "'")
            If rowxls.Length = 0 Then
                Continue For
            End If
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvList.Columns
                If col.FieldName = "CAR_ID" Then
                Else
                    If dt.Columns.Contains(col.Caption) Then

                        Try
                            ' Only non-empty sheet values that differ from the current text are
                            ' written. iRow counts changed fields, so three cars with two changed
                            ' fields each give 6; a value the column cannot take counts in iErr
                            ' instead.
                            If Not rowxls(0)(col.Caption).ToString() = "" AndAlso Not rowxls(0)(col.Caption).ToString() = drCar(col.FieldName).ToString() Then
                                drCar(col.FieldName) = rowxls(0)(col.Caption)
                                iRow = iRow + 1
                            End If
                        Catch ex As Exception
                            iErr = iErr + 1
                        End Try

                    End If
                End If
            Next

        Next
        Dim errText As String = ""
        If iErr > 0 Then errText = iErr.ToString() + " 个数据字段导入失败，"
        ' Nothing is saved unless the user confirms; the changed fields stay pending in ds either
        ' way.
        If System.Windows.Forms.MessageBox.Show("本次导入更新了 " + iRow.ToString() + " 个数据字段，" + errText + "是否保存？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

            SaveChargeLog(ds, "订单导入短驳-补充信息导入")
            If UIProxy.UpdateDataSet(ds) Then
                ds.AcceptChanges()
                b_imp = True
                ShowNormalMsg("已保存")
            Else
                b_imp = False
                ShowAlertMsg("保存失败，请检查网络情况，并重试")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Slash-separated names of columns that SetNewCarRow copies from the source car to the new
    ''' one.
    ''' </summary>
    Private myRemark As String = ""
    ''' <summary>
    ''' Fills a child car of row: new id, PARENT_ID set to the source CAR_ID, the given loading
    ''' place and destination, and brand, VIN and model copied. UNIT_RATE_AP is set only for a
    ''' non-empty rate, parsed with Val; PLAN_DATE falls back to the server time when the source has
    ''' none.
    ''' </summary>
    Private Sub SetNewCarRow(ByRef rowCar As DataRow, ByRef row As DataRow, pol As String, polcity As String, del As String, delcity As String, driver As String, unitRateAP As String)
        rowCar("CAR_ID") = UIProxy.GetPKID()
        rowCar("PARENT_ID") = row!CAR_ID
        rowCar("CREATE_BY") = UserInfo.userName
        rowCar("CREATE_DATE") = UIProxy.GetAppServerDateTime()
        rowCar("POL") = pol
        rowCar("DEL") = del
        rowCar("BRAND") = row!BRAND
        rowCar("VIN") = row!VIN
        If Not unitRateAP = "" Then
            rowCar("UNIT_RATE_AP") = Val(unitRateAP)
        End If
        If myRemark.Split("/"c).Length > 0 Then
            For Each col As String In myRemark.Split("/"c)
                rowCar(col) = row(col)
            Next
        End If
        rowCar("CAR_MODEL") = row!CAR_MODEL
        rowCar("PLAN_DATE") = IIf(row!PLAN_DATE.ToString() = "", UIProxy.GetAppServerDateTime(), row!PLAN_DATE)
        rowCar("ORDER_DATE") = UIProxy.GetAppServerDateTime()
        rowCar("CREATE_DATE") = UIProxy.GetAppServerDateTime()
        rowCar("CREATE_BY") = UserInfo.userName
    End Sub
    ''' <summary>
    ''' Looks up the first truck-driver row for the driver name. When one is found it sets the truck
    ''' and the group, which is the own group for ORDER_TYPE 0 and the supplier otherwise; when none
    ''' is found the driver name itself becomes the group. PRE_DRIVER is set in every case.
    ''' </summary>
    Private Sub setMyDriver(ByRef rowTrans As DataRow, driver As String, dtTruckDriver As DataTable)

        If Not dtTruckDriver.Select("DRIVER_NAME='" & driver & "'").Length = 0 Then
            Dim dr As DataRow = dtTruckDriver.Select("DRIVER_NAME='" & driver & "'")(0)
            rowTrans("PRE_TRUCK_NO") = dr!TRUCK_NO
            If dr("ORDER_TYPE").ToString() = "0" Then
                rowTrans("PRE_GROUP_NAME") = myName
            Else
                rowTrans("PRE_GROUP_NAME") = dr("SUPPLIER_NAME").ToString()
            End If

        Else
            rowTrans("PRE_GROUP_NAME") = driver

        End If
        rowTrans("PRE_DRIVER") = driver

    End Sub
    ''' <summary>
    ''' Copies every grid column of the selected car except VIN and the car, batch, plan and
    ''' settlement ids into a new car in the focused batch.
    ''' Fields that are not grid columns are not copied.
    ''' </summary>
    Private Sub CButton5_Click(sender As System.Object, e As System.EventArgs) Handles CButton5.Click
        Dim drHead As DataRow = GetSelectDataRow(grdHead)
        If drHead Is Nothing Then
            Return
        End If
        Dim drSelect As DataRow = GetSelectDataRow(grdList)
        If drSelect Is Nothing Then
            Return
        End If
        Dim dr As DataRow = ds.Tables("ACC_SHORT_ORDER").NewRow()
        ' New id and the focused batch's id, which the copy loop below skips, so the copy may land
        ' in a different batch than its source.
        dr("CAR_ID") = UIProxy.GetPKID()
        dr("PRE_ID") = drHead("PRE_ID")
        For Each col As GridColumn In gvList.Columns
            If col.FieldName = "VIN" OrElse col.FieldName = "CAR_ID" OrElse col.FieldName = "PRE_ID" OrElse col.FieldName = "TRANS_ID" OrElse col.FieldName = "TAX_ID" OrElse col.FieldName = "AP_ID" Then
                Continue For
            End If
            dr(col.FieldName) = drSelect(col.FieldName)
        Next
        ' Set after the copy so the new car records the current user and time, not the source
        ' car's.
        dr("CREATE_BY") = UserInfo.userName
        dr("CREATE_DATE") = UIProxy.GetAppServerDateTime()

        ds.Tables("ACC_SHORT_ORDER").Rows.Add(dr)
    End Sub
    ''' <summary>
    ''' Opens the plan modally, then reloads only the given batch, whatever its date or owner.
    ''' </summary>
    Private Sub OpenTrans(transID As String, preid As String)
        Dim frmTrans As New frmTransEdit(transID)
        frmTrans.ShowDialog()
        RefreshData(preid)
    End Sub
    ''' <summary>
    ''' Moves the selected cars to another existing batch and saves at once. Requires no pending
    ''' changes, so the save carries only the move, and requires that the focused batch was created
    ''' by the current user.
    ''' </summary>
    Private Sub CButton6_Click(sender As System.Object, e As System.EventArgs) Handles CButton6.Click
        If ds.HasChanges() Then
            ShowAlertMsg("数据有变动，请先保存")
            Return
        End If
        Dim drHead As DataRow = GetSelectDataRow(grdHead)
        If drHead Is Nothing Then
            Return
        End If
        If Not drHead!CREATE_BY.ToString() = UserInfo.userName Then
            ShowAlertMsg("只能操作自己的批次(可以往自己或别人的批次转)")
            Return
        End If
        Dim drSelect() As DataRow = GetMultiSelectedDataRow(grdList)
        If drSelect Is Nothing Then
            Return
        End If
        If drSelect.Length = 0 Then
            Return
        End If
        Dim frmVal As New frmValue
        frmVal.Text = "请输入批次号"
        If frmVal.ShowDialog() = DialogResult.OK Then
            Dim txt As String = ""
            ' The target batch id is checked by a count query; zero rows means the id does not
            ' exist.
            Dim result As String = UIProxy.GetSingleValBySQL("SELECT COUNT(*) FROM IFM_PRE_HEAD2 WHERE PRE_ID ='" & frmVal.edtValue.Text.Trim().Replace("'", "''") & "'  ")
            If Val(result) = 0 Then
                System.Windows.Forms.MessageBox.Show("该批次号不存在")
                Exit Sub
            End If
            If System.Windows.Forms.MessageBox.Show("选中的数据" & drSelect.Length.ToString() & "行即将转入批次号" & frmVal.edtValue.Text.Trim() & "，确定转入吗？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                For Each dr In drSelect
                    ' The id is stored as a number parsed with Val.
                    dr("PRE_ID") = Val(frmVal.edtValue.Text.Trim())
                Next
                If UIProxy.UpdateDataSet(ds) Then
                    ds.AcceptChanges()
                    ShowAlertMsg("已完成转移")
                Else
                    ShowAlertMsg("转移失败，请检查网络，并重试")
                End If
            End If

        End If
    End Sub
    ''' <summary>
    ''' Opens the car detail form for a car that is already saved; a newly added row has no stored
    ''' record yet, so the user is asked to save first.
    ''' </summary>
    Private Sub CButton8_Click(sender As System.Object, e As System.EventArgs)
        Dim drSelect As DataRow = GetSelectDataRow(grdList)
        If drSelect Is Nothing Then
            Return
        End If
        If drSelect.RowState = DataRowState.Added Then
            ShowAlertMsg("请先保存")
            Return
        End If
        Dim carid As String = drSelect("CAR_ID").ToString()
        If Not carid = "" Then
            Dim frmcar2 As New frmCarEdit2()
            frmcar2.carid = carid
            frmcar2.vin = drSelect("VIN").ToString()
            frmcar2.Show()
        End If
    End Sub
    Private Sub grdList_DoubleClick(sender As Object, e As System.EventArgs) Handles grdList.DoubleClick
        Dim dr As DataRow = GetSelectDataRow(grdList)
        If dr Is Nothing Then
            Return
        End If


    End Sub
End Class
