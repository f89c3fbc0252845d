' Imports the customer pre-order import batches and their cars, and lets users enrich, split,
' transfer and assign those cars. RefreshData loads the batch heads (IFM_PRE_HEAD) and their cars
' (IFM_PRE_LIST) into one shared DataSet, ds, which is bound to the two grids. Every button
' handler edits rows of ds in place, and the changes stay pending until a handler calls
' UIProxy.UpdateDataSet and then AcceptChanges. Most handlers act on the head row selected in
' grdHead, the car rows selected in grdList, or both. A reload replaces ds completely, so any edit
' that has not been saved is lost.
Imports TMS.GUI.Control
Imports TMS.GUI.LogixConnector
Imports DevExpress.XtraGrid.Columns
Imports System.Web
Imports TMS.Model
Imports QUANEREL.Common

Partial Public Class ucPreOrder
    Inherits CUserControl


    ''' <summary>
    ''' Holds the tables IFM_PRE_HEAD and IFM_PRE_LIST. RefreshData replaces it on every load, and
    ''' the save handlers write it back through UIProxy.UpdateDataSet.
    ''' </summary>
    Private ds As DataSet
	''' <summary>
	''' Business lock date. An order date earlier than this blocks an Excel import, whether the date
	''' comes from the file or from the batch's cars.
	''' </summary>
	Dim lastDate As Date
    ''' <summary>
    ''' Used as PRE_GROUP_NAME when a driver's ORDER_TYPE is "0" in setMyDriver.
    ''' </summary>
    Private myName As String
    ''' <summary>
    ''' Set to True after a save succeeds and to False after it fails. The import and both
    ''' assignment handlers keep it up to date.
    ''' </summary>
    Public b_imp As Boolean
    ''' <summary>
    ''' Slash-separated column names that SetNewCarRow copies from the source car. For example,
    ''' "A/B" copies columns A and B.
    ''' </summary>
    Dim myRemark As String

#Region " Windows 窗体设计器生成的代码 "

    ''' <summary>
    ''' Bound to IFM_PRE_LIST. The captions of gvList's columns must match the Excel headers for the
    ''' import to copy a value into a column's FieldName.
    ''' </summary>
    Friend WithEvents grdList As TMS.GUI.Control.CGridControl
    Friend WithEvents gvList As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' Bound to IFM_PRE_HEAD, and GridView3 colours its FAYUN cells.
    ''' </summary>
    Friend WithEvents grdHead As TMS.GUI.Control.CGridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
#End Region


    ''' <summary>
    ''' Fills in fields of the selected batch's cars from an Excel sheet, matching rows by VIN.
    ''' Non-empty cells overwrite the car's values, and the user then confirms a save of the whole
    ''' DataSet.
    ''' </summary>
    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        Dim vinCaption As String
        Dim constVinCaption, constDelCaption, constDatecaption As String
		' Each database caption is looked up in grid_car under the import business type and then
		' mapped to its user-defined header by GetZDYcaption. Only the VIN header and the
		' order-date header are used as column keys below.
		vinCaption = UIProxy.GetSingleValBySQL("select col_caption from  grid_car where biz_type ='订单导入' and col_field = '" & "CUSTOMER" & "'")
        constVinCaption = UIProxy.GetSingleValBySQL("select col_caption from  grid_car where biz_type ='订单导入' and col_field = '" & "BRAND" & "'")
        constDelCaption = UIProxy.GetSingleValBySQL("select col_caption from  grid_car where biz_type ='订单导入' and col_field = '" & "DEL" & "'")
        constDatecaption = UIProxy.GetSingleValBySQL("select col_caption from  grid_car where biz_type ='订单导入' and col_field = '" & "ORDER_DATE" & "'")
        Dim polCaption As String

        Dim vinCaption2 As String = UIProxy.GetSingleValBySQL("select col_caption from  grid_car where biz_type ='订单导入' and col_field = '" & "VIN" & "'")
        Dim constPriCaption As String = UIProxy.GetSingleValBySQL("select col_caption from  grid_car where biz_type ='订单导入' and col_field = '" & "PRE_GROUP_NAME" & "'")
        Dim constTruckNoCaption As String = UIProxy.GetSingleValBySQL("select col_caption from  grid_car where biz_type ='订单导入' and col_field = '" & "PRE_TRUCK_NO" & "'")
        Dim constDriverCaption As String = UIProxy.GetSingleValBySQL("select col_caption from  grid_car where biz_type ='订单导入' and col_field = '" & "PRE_DRIVER" & "'")
        polCaption = UIProxy.GetSingleValBySQL("select col_caption from  grid_car where biz_type ='订单导入' and col_field = '" & "POL" & "'")
        Dim vinCaption_zdy, delCaption_zdy, brandCaption_zdy, dateCaption_zdy As String
        Dim polCaption_zdy As String
        Dim vinCaption2_zdy As String
        Dim constPriCaption_zdy, constTruckNoCaption_zdy, constDriverCaption_zdy As String

        vinCaption_zdy = grdList.GetZDYcaption(vinCaption)
        brandCaption_zdy = grdList.GetZDYcaption(constVinCaption)
        dateCaption_zdy = grdList.GetZDYcaption(constDatecaption)
        delCaption_zdy = grdList.GetZDYcaption(constDelCaption)
        vinCaption2_zdy = grdList.GetZDYcaption(vinCaption2)
        polCaption_zdy = grdList.GetZDYcaption(polCaption)
        constPriCaption_zdy = grdList.GetZDYcaption(constPriCaption)
        constTruckNoCaption_zdy = grdList.GetZDYcaption(constTruckNoCaption)
        constDriverCaption_zdy = grdList.GetZDYcaption(constDriverCaption)

        Dim dtCar As DataTable

        ' A Nothing result ends the handler without any message, for example when no file was
        ' chosen.
        dtCar = QUANEREL.Common.CommonHelper.GetExcelDataTable("1=1")


        If dtCar Is Nothing Then
            Return
        End If

        '校验上传数据
        If Not dtCar.Columns.Contains(vinCaption2_zdy) Then
            ' Without a VIN column no row can be matched, so the import stops before touching ds.
            ShowAlertMsg("没有找到车架号列：" & vinCaption2_zdy)
            Return
        End If
		' The whole file is checked before anything else. A single order date earlier than
		' lastDate rejects the file, and CDate throws on a date cell that cannot be parsed.
		For Each row As DataRow In dtCar.Rows
            If row.Table.Columns.Contains(dateCaption_zdy) AndAlso row(dateCaption_zdy).ToString() <> "" Then
                Dim d As Date = CDate(row(dateCaption_zdy))
                If d < lastDate Then
                    MessageBox.Show("导入数据车架号 " & row(vinCaption2_zdy).ToString() & " 的客户下单日期(" & d & ")在业务锁定期(" & lastDate & ")前，已不可导入，请仔细检查后重新导入")
                    Return
                End If


            End If
        Next
        ' Builds a quoted, comma-joined VIN list, such as ",'V1','V2'", from the file's rows.
        Dim strCar As String = ""
        For Each rowCar As DataRow In dtCar.Rows
            strCar = strCar & ",'" & rowCar(vinCaption2_zdy).ToString & "'"

        Next


        ' Strips the leading comma, so ",'V1','V2'" becomes "'V1','V2'". An empty file leaves the
        ' string empty.
        If strCar.Length > 0 Then
            strCar = strCar.Remove(0, 1)
        End If

        '获取当前批次
        Dim rowHead As DataRow = CommonHelper.GetSelectDataRow(Me.grdHead)
        ' Values are only ever copied into cars of the batch selected in grdHead.
        If rowHead Is Nothing Then
            Return
        End If

        ' PRE_ID is spliced into the Select filter unquoted, which assumes the batch id is
        ' numeric.
        Dim strPreID As String = rowHead("PRE_ID").ToString()

        '获取车辆
        Dim dr() As DataRow = ds.Tables("IFM_PRE_LIST").Select("PRE_ID=" & strPreID)


        '匹配
        Dim rowCar2 As DataRow
        ' count counts the cells copied and countErr counts the cells whose assignment threw, for
        ' example on a type mismatch. Both appear in the confirmation prompt.
        Dim count As Integer = 0
        Dim countErr As Integer = 0
		' Batch rows are also checked against the lock date before any value is copied, so no
		' row is left partly imported.
		For Each rowCar2 In dr
            If rowCar2("ORDER_DATE").ToString() <> "" Then
                Dim d As Date = CDate(rowCar2("ORDER_DATE"))
                If d < lastDate Then
                    MessageBox.Show("系统数据车架号 " & rowCar2("VIN").ToString() & " 的客户下单日期(" & d & ")在业务锁定期(" & lastDate & ")前，不可修改")
                    Return
                End If
            End If
        Next
		' The lock check is repeated inside the copy loop. Because the earlier pass has already
		' returned on any locked row, it cannot fire here.
		For Each rowCar2 In dr
            If rowCar2("ORDER_DATE").ToString() <> "" Then
                Dim d As Date = CDate(rowCar2("ORDER_DATE"))
                If d < lastDate Then
                    MessageBox.Show("系统数据车架号 " & rowCar2("VIN").ToString() & " 的客户下单日期(" & d & ")在业务锁定期(" & lastDate & ")前，不可修改")
                    Return
                End If
            End If
			' Rows marked for deletion are skipped because their values cannot be read.
			If rowCar2.RowState <> DataRowState.Deleted Then

                '开始导
                If rowCar2("VIN").ToString = "" Then
                    ' A car without a VIN cannot be matched to the file.
                    Continue For

                End If
                Dim rowImp() As DataRow = Nothing

                ' The header is bracket-quoted for DataTable.Select, with "\" and "]" escaped. For
                ' example, "VIN]1" becomes "[VIN\]1]".
                Dim vinCol As String = "[" & vinCaption2_zdy.Replace("\", "\\").Replace("]", "\]") & "]"
                ' The VIN's single quotes are doubled to keep the filter literal valid. Only the
                ' first matching file row, rowImp(0), is used.
                rowImp = dtCar.Select(vinCol & "='" & rowCar2("VIN").ToString.Replace("'", "''") & "' and " & vinCol & " is not null ")


                '开始替换
                If rowImp.Length = 0 Then
                    Continue For
                End If
                ' Every grid column whose caption is also a file header is a candidate for
                ' copying.
                For Each col As GridColumn In gvList.Columns
                    If dtCar.Columns.Contains(col.Caption) Then
                        Try
                            ' Blank cells are skipped, so an empty spreadsheet cell never erases
                            ' an existing value. For example, two matched cars with three filled
                            ' cells each give count = 6.
                            If rowImp(0)(col.Caption).ToString <> "" Then
                                rowCar2(col.FieldName) = rowImp(0)(col.Caption)
                                count = count + 1
                            End If
                        Catch ex As Exception
                            ' A failed cell is counted and the loop continues, so one bad value
                            ' does not abort the rest of the row.
                            countErr = countErr + 1

                        End Try
                    End If

                Next
            End If

		Next
        '保存数据
        Dim errText As String = ""
        If countErr > 0 Then errText = countErr.ToString & " 个数据字段导入失败，"
        ' If the user declines, the copied values still remain as unsaved changes in ds.
        If MessageBox.Show("本次导入更新了 " & count.ToString & " 个数据字段，" & errText & "是否保存？", "提示", MessageBoxButtons.YesNo) <> DialogResult.Yes Then
            Return
        End If
		' The change log is written from ds before the update, while its pending changes can still
		' be seen.
		LogHelper.SaveChargeLog(ds, "订单导入-补充信息导入")
		If UIProxy.UpdateDataSet(ds) Then
            ' AcceptChanges runs only after a successful update, so a failed save leaves the
            ' changes pending for a retry.
            ds.AcceptChanges()
            b_imp = True
            ShowNormalMsg("已保存")
        Else
            b_imp = False
            ShowAlertMsg("保存失败，请检查网络情况，并重试")
        End If
    End Sub


    ''' <summary>
    ''' Tints a batch's FAYUN cell pink when its DAORU count (cars) differs from its FAYUN count
    ''' (cars on a trip). For example, 5 cars with 3 on a trip shows pink.
    ''' </summary>
    Private Sub GridView3_RowCellStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridView3.RowCellStyle

        Dim row As DataRow = Me.GridView3.GetDataRow(e.RowHandle)
        If row Is Nothing Then
            Return
        End If

        If e.Column.FieldName.ToUpper = "FAYUN" Then

            ' Val turns empty or non-numeric text into 0, so a blank count compares as zero.
            If Val(row("DAORU").ToString) <> Val(row("FAYUN").ToString) Then

                e.Appearance.BackColor = Color.Pink

            End If
        End If



    End Sub

    ''' <summary>
    ''' Fetches each VIN-bearing car's weight from BizHelper for the selected batch. The results
    ''' stay unsaved in ds until another handler saves.
    ''' </summary>
    Private Sub btnCheckWeight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim rowHead As DataRow = CommonHelper.GetSelectDataRow(Me.grdHead)
        If rowHead Is Nothing Then
            Return
        End If

        Dim dr() As DataRow = ds.Tables("IFM_PRE_LIST").Select("PRE_ID=" & rowHead("PRE_ID").ToString)
        Dim rowCar As DataRow
        Dim weight As String
        For Each rowCar In dr
            If rowCar("VIN").ToString() = "" Then
                Continue For
            End If

            weight = BizHelper.getCarWeightByApi(rowCar("VIN").ToString(), rowCar("CAR_MODEL").ToString())
            ' Only positive results are written, so a failed or zero lookup keeps the existing
            ' CAR_WEIGHT.
            If Val(weight) > 0 Then
                rowCar("CAR_WEIGHT") = Val(weight)
            End If

        Next

    End Sub



    ''' <summary>
    ''' Opens the route page for the selected car in the default browser. The car must already be
    ''' saved, so that its CAR_ID exists on the server.
    ''' </summary>
    Private Sub btnMeters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeters.Click
        Dim rowCar As DataRow = CommonHelper.GetSelectDataRow(Me.grdList)
        If rowCar Is Nothing Then
            Return
        End If

        If rowCar.RowState = DataRowState.Added OrElse rowCar.RowState = DataRowState.Modified Then
            ShowAlertMsg("请先保存")
            Return
        End If

        Dim strUrl As String = CommonHelper.GetGmConfig(GmConfig.BmapApi)
        ' The route page sits beside the map API page, so only the file name in the configured URL
        ' changes.
        strUrl = strUrl.Replace("baiduApi.php", "carLine.php")


        Dim strBase64 As String
        Dim strPara As String = "&carId=" & rowCar("CAR_ID").ToString
        Dim strUrlEnc As String = Web.HttpUtility.UrlEncode(strPara)
        ' The parameter is URL-encoded first and then Base64-encoded as UTF-8 bytes. For example,
        ' carId 123 gives "&carId=123", which becomes "%26carId%3d123" and then a Base64 string
        ' passed as para.
        strBase64 = Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(strUrlEnc))
        strUrl = strUrl & "?para=" & strBase64
        '打开百度连接地址
        System.Diagnostics.Process.Start(strUrl)
    End Sub

    ''' <summary>
    ''' Fills a derived car row from source row. It gets a new id, and its PARENT_ID and VIN_ID
    ''' point at the source CAR_ID. It takes the given ports, cities and rate plus the columns
    ''' listed in myRemark, and stamps ORDER_DATE and the creator with the current user and server
    ''' time.
    ''' </summary>
    Private Sub SetNewCarRow(ByRef rowCar As DataRow, ByRef row As DataRow, ByVal pol As String, ByVal polcity As String, ByVal del As String, ByVal delcity As String, ByVal driver As String, ByVal unitRateAP As String)
        rowCar("CAR_ID") = UIProxy.GetPKID()
        rowCar("PARENT_ID") = row("CAR_ID")
        rowCar("VIN_ID") = row("CAR_ID")
        rowCar("CREATE_BY") = UserInfo.userName
        rowCar("CREATE_DATE") = UIProxy.GetAppServerDateTime
        '赋值
        rowCar("POL") = pol
        rowCar("DEL") = del
        rowCar("TO_CITY") = delcity
        rowCar("FROM_CITY") = polcity
        rowCar("BRAND") = row("BRAND")
        rowCar("VIN") = row("VIN")
        ' An empty rate leaves UNIT_RATE_AP untouched instead of writing 0.
        If unitRateAP <> "" Then
            rowCar("UNIT_RATE_AP") = Val(unitRateAP)
        End If
        If myRemark.Split("/"c).Length > 0 Then
            ' Each name in myRemark must be a column of both rows, otherwise the indexer throws.
            For Each str2 As String In myRemark.Split("/"c)
                rowCar(str2) = row(str2)
            Next
        End If
        rowCar("CAR_MODEL") = row("CAR_MODEL")
        ' A missing plan date falls back to the application server's current time.
        rowCar("PLAN_DATE") = IIf(row("PLAN_DATE").ToString = "", UIProxy.GetAppServerDateTime, row("PLAN_DATE"))

        rowCar("ORDER_DATE") = UIProxy.GetAppServerDateTime()


        rowCar("CREATE_DATE") = UIProxy.GetAppServerDateTime
        rowCar("CREATE_BY") = UserInfo.userName

    End Sub
    ''' <summary>
    ''' Fills a trip row's truck, group and driver for driver, looking the name up in dtTruckDriver.
    ''' A known driver gets the truck number, plus either the own company name (ORDER_TYPE "0") or
    ''' the supplier name. An unknown driver leaves the truck untouched and uses the driver's name
    ''' as the group.
    ''' </summary>
    Private Sub setMyDriver(ByRef rowTrans As DataRow, ByVal driver As String, ByVal dtTruckDriver As DataTable)
        If dtTruckDriver.Select("DRIVER_NAME='" & driver & "'").Length > 0 Then
            Dim rowT As DataRow = dtTruckDriver.Select("DRIVER_NAME='" & driver & "'")(0)
            rowTrans("PRE_TRUCK_NO") = rowT("TRUCK_NO")

            If rowT("ORDER_TYPE").ToString = "0" Then
                rowTrans("PRE_GROUP_NAME") = myName
            Else
                rowTrans("PRE_GROUP_NAME") = rowT("SUPPLIER_NAME").ToString
            End If
        Else
            rowTrans("PRE_GROUP_NAME") = driver
        End If
        rowTrans("PRE_DRIVER") = driver

    End Sub

    ''' <summary>
    ''' Adds an unsaved copy of the selected car to the selected batch. It copies every grid column
    ''' except VIN and the id and link columns, so the copy starts without a VIN, trip, tax or AP
    ''' link.
    ''' </summary>
    Private Sub CButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton5.Click
		Dim rowHead As DataRow = CommonHelper.GetSelectDataRow(Me.grdHead)
        If rowHead Is Nothing Then
            Return
        End If
		Dim rowList As DataRow = CommonHelper.GetSelectDataRow(Me.grdList)
        If rowList Is Nothing Then
            Return
        End If
        '新增一行
        Dim newRow As DataRow = ds.Tables("IFM_PRE_LIST").NewRow()
		newRow("CAR_ID") = UIProxy.GetPKID()
		newRow("PRE_ID") = rowHead("PRE_ID")
		' VIN_ID points at the new row's own CAR_ID, which makes the copy a standalone car.
		newRow("VIN_ID") = newRow("CAR_ID")
		For Each col As GridColumn In gvList.Columns
            If col.FieldName <> "VIN" AndAlso col.FieldName <> "CAR_ID" AndAlso col.FieldName <> "VIN_ID" AndAlso col.FieldName <> "PRE_ID" AndAlso col.FieldName <> "TRANS_ID" AndAlso col.FieldName <> "TAX_ID" AndAlso col.FieldName <> "AP_ID" Then
                newRow(col.FieldName) = rowList(col.FieldName)
            End If
			
		Next
		newRow("CREATE_BY") = UserInfo.userName
		newRow("CREATE_DATE") = UIProxy.GetAppServerDateTime
		newRow("TRANS_BY") = UserInfo.userName
		newRow("TRANS_BY_DATE") = UIProxy.GetAppServerDateTime
        ds.Tables("IFM_PRE_LIST").Rows.Add(newRow)


    End Sub
    ''' <summary>
    ''' Opens the trip editor modally and then reloads only batch preid. Any unsaved edits in ds are
    ''' discarded by that reload.
    ''' </summary>
    Private Sub OpenTrans(ByVal transID As String, ByVal preid As String)
        Dim frm As frmTransEdit = New frmTransEdit(transID)
        frm.ShowDialog()

        RefreshData(preid)
    End Sub

    ''' <summary>
    ''' Loads the batches (IFM_PRE_HEAD, with DAORU = cars, FAYUN = cars on a trip) imported on
    ''' txtCreateDate (up to edtDateTo when chkTo is on) by edtCreateBy, or only batch preid, and
    ''' their cars (IFM_PRE_LIST).
    ''' </summary>
    Private Sub RefreshData(Optional ByVal preid As String = "")
        ' Parameter names are numbered from args.Count before each Add, so they stay aligned with
        ' their values. With a range and a creator set, for example, the placeholders are @p0 =
        ' from, @p1 = to and @p2 = creator.
        Dim sqlArg As String
        Dim args As New List(Of Object)
        If preid <> "" Then
            sqlArg = " AND PRE_ID = @p0" : args.Add(Val(preid))
        Else
            ' Dates are compared as 'yyyy-MM-dd' strings, which sort the same way as the dates
            ' themselves. The txtCreateDate text must therefore use that format.
            sqlArg = " AND TO_CHAR(CREATE_DATE,'yyyy-MM-dd')" & If(chkTo.Checked, ">=", "=") & "@p0" : args.Add(txtCreateDate.Text)
            If chkTo.Checked AndAlso edtDateTo.Text <> "" Then sqlArg &= " AND TO_CHAR(CREATE_DATE,'yyyy-MM-dd')<=@p" & args.Count : args.Add(edtDateTo.Text)
            If edtCreateBy.Text.Trim <> "" Then sqlArg &= " AND CREATE_BY=@p" & args.Count : args.Add(edtCreateBy.Text.Trim)
        End If
        ds = UIProxy.GetDataSetBySql("SELECT IFM_PRE_HEAD.*,(SELECT COUNT(*) FROM IFM_PRE_LIST WHERE IFM_PRE_LIST.PRE_ID=IFM_PRE_HEAD.PRE_ID) DAORU," &
            "(SELECT COUNT(*) FROM IFM_PRE_LIST WHERE IFM_PRE_LIST.PRE_ID=IFM_PRE_HEAD.PRE_ID AND IFM_PRE_LIST.TRANS_ID IS NOT NULL) FAYUN FROM IFM_PRE_HEAD WHERE 1=1" & sqlArg, args.ToArray())
        ' The table is renamed so that grdHead, Merge and the handlers can find it by name.
        ds.Tables(0).TableName = "IFM_PRE_HEAD"
        ' The cars are filtered by the same sqlArg and args through a subquery, so exactly the
        ' cars of the loaded batches come back.
        ds.Merge(UIProxy.GetDataSet("IFM_PRE_LIST", " AND PRE_ID IN (SELECT PRE_ID FROM IFM_PRE_HEAD WHERE 1=1" & sqlArg & ")", args.ToArray()))
        grdHead.DataSource = ds.Tables("IFM_PRE_HEAD")
        grdList.DataSource = ds.Tables("IFM_PRE_LIST")
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        RefreshData()
    End Sub

    ''' <summary>
    ''' Moves the selected cars into another existing batch and saves at once. It refuses while ds
    ''' has pending changes, so that only the transfer is committed.
    ''' </summary>
    Private Sub CButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton6.Click
        If ds.HasChanges() Then
            ShowAlertMsg("数据有变动，请先保存")
            Return
        End If

        Dim rowHead As DataRow = CommonHelper.GetSelectDataRow(Me.grdHead)
        If rowHead Is Nothing Then
            Return
        End If

        ' Only the creator of the source batch may move its cars, but the target batch may belong
        ' to anyone.
        If rowHead("CREATE_BY").ToString <> TMS.Model.UserInfo.userName Then
            ShowAlertMsg("只能操作自己的批次(可以往自己或别人的批次转)")
            Return
        End If

        Dim rows() As DataRow = CommonHelper.GetMultiSelectedDataRow(Me.grdList)
        If rows Is Nothing Then

            Return

        End If
        If rows.Length = 0 Then
            Return
        End If

        Dim frm As frmValue
        frm = New frmValue
        frm.Text = "请输入批次号"

        If frm.ShowDialog() <> DialogResult.OK Then
            Return
        End If

        Dim PRE_ID As String = ""


        '检查批次号
        Dim strCount As String = UIProxy.GetSingleValBySQL("SELECT COUNT(*) FROM IFM_PRE_HEAD WHERE PRE_ID ='" & frm.edtValue.Text.Trim.Replace("'", "''") & "'  ")

        ' The batch number is checked against the database before any row changes. The quotes in
        ' the entered text are doubled.
        If Val(strCount) = 0 Then
            MessageBox.Show("该批次号不存在")
            Return
        End If


        If MessageBox.Show("选中的数据" & rows.Length.ToString() & "行即将转入批次号" & frm.edtValue.Text.Trim & "，确定转入吗？", "提示", MessageBoxButtons.YesNo) <> DialogResult.Yes Then
            Return
        End If

        For Each row As DataRow In rows

            ' Val parses the entered batch number. The head's DAORU and FAYUN counts do not change
            ' until the next reload.
            row("PRE_ID") = Val(frm.edtValue.Text.Trim)

        Next
        If Not UIProxy.UpdateDataSet(ds) Then
            ShowAlertMsg("保存失败，请检查网络情况，并重试")
            Return
        End If

        ds.AcceptChanges()
        ShowAlertMsg("已完成转移")


    End Sub

    ''指派给……
    Private Sub CButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton4.Click
        ' Sets TRANS_BY to the chosen user on the selected cars. The assignment stays in ds even
        ' if the user declines to save.
        Dim rows() As DataRow = CommonHelper.GetMultiSelectedDataRow(Me.grdList)
        If rows Is Nothing Then

            Return

        End If
        If rows.Length = 0 Then
            Return
        End If
        '选择用户
        Dim frm As frmSelectUser
        frm = New frmSelectUser

        If frm.ShowDialog() <> DialogResult.OK Then
            Return
        End If

        If frm.SelectedUser = "" Then
            Return
        End If
        '修改领取人
        For Each row As DataRow In rows
            row("TRANS_BY") = frm.SelectedUser
            row("TRANS_BY_DATE") = UIProxy.GetAppServerDateTime()
        Next
        If MessageBox.Show("已指派给" & frm.SelectedUser & "，是否保存？", "提示", MessageBoxButtons.YesNo) <> DialogResult.Yes Then
            Return
        End If
        LogHelper.SaveChargeLog(ds, "订单导入-" & "指派给" & frm.SelectedUser)
        If UIProxy.UpdateDataSet(ds) Then
            ds.AcceptChanges()
            b_imp = True
            ShowNormalMsg("已保存")
        Else
            b_imp = False
            ShowAlertMsg("保存失败，请检查网络情况，并重试")
        End If

    End Sub

    Private Sub CButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton7.Click
        ' Takes the assignment back to the current user, but only for the selected cars the user
        ' created, or for all of them when the user is an admin data user. Other rows are left as
        ' they are without any message.
        Dim rows() As DataRow = CommonHelper.GetMultiSelectedDataRow(Me.grdList)
        If rows Is Nothing Then

            Return

        End If
        If rows.Length = 0 Then
            Return
        End If


        '修改领取人
        For Each row As DataRow In rows
            If row("CREATE_BY").ToString = UserInfo.userName OrElse UserInfo.isAdminDataUser Then
                row("TRANS_BY") = UserInfo.userName
                row("TRANS_BY_DATE") = UIProxy.GetAppServerDateTime()
            End If
        Next
        If MessageBox.Show("已撤销指派，是否保存？", "提示", MessageBoxButtons.YesNo) <> DialogResult.Yes Then
            Return
        End If
        LogHelper.SaveChargeLog(ds, "订单导入-" & "撤销指派")
        If UIProxy.UpdateDataSet(ds) Then
            ds.AcceptChanges()
            b_imp = True
            ShowNormalMsg("已保存")
        Else
            b_imp = False
            ShowAlertMsg("保存失败，请检查网络情况，并重试")
        End If

    End Sub

    Private Sub CButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton8.Click
        ' Opens the car editor without blocking. Rows that have never been saved are refused,
        ' while modified rows are allowed.
        Dim rowCar As DataRow = CommonHelper.GetSelectDataRow(Me.grdList)
        If rowCar Is Nothing Then
            Return
        End If
        If rowCar.RowState = DataRowState.Added Then
            ShowAlertMsg("请先保存")
            Return
        End If

        Dim carID As String = rowCar("CAR_ID").ToString
        If carID <> "" Then
            Dim frm As New frmCarEdit2
            frm.carid = carID
            frm.vin = rowCar("VIN").ToString
            frm.Show()
        End If

    End Sub

    Private Sub grdList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdList.DoubleClick

        Dim row As DataRow = CommonHelper.GetSelectDataRow(Me.grdList)
        If row Is Nothing Then
            Return
        End If

    End Sub



    Private Sub CButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton9.Click
        ' Opens the EDI form modally. The grids are not reloaded when it closes.
        Dim frm As New frmEDI
        frm.ShowDialog()
    End Sub
End Class
