Imports TMS.GUI.Control
Imports TMS.GUI.LogixConnector
Imports TMS.Model
Imports QUANEREL.Common
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports TMS.Model.CommonType
Imports DevExpress.XtraBars
Imports System.IO
Imports DevExpress.XtraGrid.Views.Grid
Public Class ucARManager
    Inherits TMS.GUI.Control.CUserControl

    Dim ds, ds2 As DataSet
    Dim myname As String = CommonHelper.GetGmConfig(GmConfig.PROJECT_NAME)
    Dim gridColor As String = CommonHelper.GetGmConfig(GmConfig.GRID_COLOR)
    Dim czDate As Date

    ''' <summary>czDate = the closing date GM_APPROVE.CZ_LAST_DATE (Date.MinValue when none is set).</summary>
    Private Sub getCZdate()
        Dim s As String = TMS.GUI.LogixConnector.UIProxy.GetSingleValBySQL("SELECT MAX(CZ_LAST_DATE) FROM GM_APPROVE")
        czDate = If(IsDate(s), CDate(s), Date.MinValue)
    End Sub
    Dim lastDate As Date
    Private Sub ucCarManager_Load(sender As Object, e As EventArgs) Handles Me.Load
        If gridColor.ToUpper = "OFF" Then
            grdTrans.RowStyleField = ""
            grdTrans.ShowOdd = True
            btnFen.Visible = False
            btnLog.Visible = False
        End If

        btnImpBC.Enabled = UserInfo.HasPrivilege("050205")
        btnEdtAp.Enabled = UserInfo.HasPrivilege("050201")
        btnEdtAr.Enabled = UserInfo.HasPrivilege("050201")
        BarButtonItem9.Enabled = UserInfo.HasPrivilege("050201")
        grvTrans.OptionsBehavior.Editable = UserInfo.HasPrivilege("050201")
        CSaveButton1.Enabled = UserInfo.HasPrivilege("050201")
        CSaveButton1.Enabled = UserInfo.HasPrivilege("050201")
        btnAccAr.Enabled = UserInfo.HasPrivilege("050203")
        btnAccAp.Enabled = UserInfo.HasPrivilege("050204")
        DropDownButton1.Enabled = UserInfo.HasPrivilege("050202")


        CommonHelper.InitSearchPanel("车辆收入表", FlowLayoutPanel1)
        CommonHelper.InitComboBoxEdit(Me)
    End Sub

    Private Sub RefreshData()

        Dim lastDataSourceIndex As Integer
        Dim lastTopRow As Integer

        Dim iSlimit As String = GetSlimit()
        If iSlimit = "" Then
            ShowAlertMsg("请至少选择一项查询条件")
            Exit Sub
        End If
        lastDataSourceIndex = Me.grvTrans.GetFocusedDataSourceRowIndex
        lastTopRow = Me.grvTrans.TopRowIndex
        ds = CommonHelper.getGridData(grdTrans.SQL, iSlimit, "IFM_PRE_LIST")
        If ds.Tables(0).Rows.Count = 0 Then
            grdTrans.DataSource = Nothing
            Exit Sub
        End If
        If chkZhen.Checked AndAlso ds.Tables(0).Rows.Count <= 999 Then
            Dim allId As String = ""
            For Each dr As DataRow In ds.Tables(0).Rows
                allId &= "," & dr("VIN_ID").ToString

            Next
            If allId.Length > 0 Then
                allId = allId.Remove(0, 1)
            End If
            Dim newSsql As String = " AND IFM_PRE_LIST.VIN_ID IN (" & allId & ")"
            ds = CommonHelper.getGridData(grdTrans.SQL, newSsql, "IFM_PRE_LIST")
        End If
        grdTrans.DataSource = ds.Tables(0)
        Me.grvTrans.ExpandAllGroups()

        grvTrans.FocusedRowHandle = grvTrans.GetRowHandle(lastDataSourceIndex)
        grvTrans.TopRowIndex = lastTopRow
    End Sub

    Private Function GetSlimit() As String
        Dim slimit As String

        slimit = CommonHelper.getSearchPnlSlimit(FlowLayoutPanel1)


        Return slimit
    End Function

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        RefreshData()
        Dim czDateStr As String = TMS.GUI.LogixConnector.UIProxy.GetDataSet("GM_APPROVE", " AND 1=1 ").Tables(0).Rows(0)("CZ_LAST_DATE").ToString
        getCZdate()
    End Sub
    Private Sub miLook_Click(sender As Object, e As EventArgs) Handles miLook.Click
        Dim row As DataRow = CommonHelper.GetSelectDataRow(grdTrans)
        If row Is Nothing Then Return
        Dim ID As String = row.Item("CAR_ID").ToString()
        Dim finddlg As New frmCarAttachment2
        finddlg.ItemId = ID
        finddlg.ShowDialog()

    End Sub

    Private Sub miAuto_Click(sender As Object, e As EventArgs) Handles miAuto.Click
        Dim row As DataRow = CommonHelper.GetSelectDataRow(grdTrans)
        If row Is Nothing Then Return
        If ds.HasChanges Then
            ShowAlertMsg("请先保存")
            Return
        End If
        Dim ID As String = row.Item("CAR_ID").ToString()

        Dim Vin As String = row.Item("VIN").ToString()
        Dim finddlg As New frmCarAttachment
        finddlg.VIN = Vin
        finddlg.ItemId = ID
        finddlg.ShowDialog()
    End Sub

    Private Sub miMenul_Click(sender As Object, e As EventArgs) Handles miMenul.Click
        Dim row As DataRow = CommonHelper.GetSelectDataRow(grdTrans)
        If row Is Nothing Then Return
        Dim ID As String = row.Item("CAR_ID").ToString()
        Dim op As New OpenFileDialog
        If op.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim filePath As String = op.FileName
            Dim fileName As String = Path.GetFileName(filePath)
            Dim pkId As String = UIProxy.GetPKID()
            Dim attName As String = Path.GetFileNameWithoutExtension(fileName)
            Dim attType As String = Path.GetExtension(fileName).TrimStart("."c)

            If (UIProxy.UploadFile(filePath, "\Attachment\" & pkId & "." & attType)) Then
                If (UIProxy.ExecuteNonQuerySQL("CommonBiz", "ExeSql", "insert into ifm_car_attachment values('" & pkId & "','" & ID & "','" & attName.Replace("'", "''") & "','" & attType.Replace("'", "''") & "')")) Then
                    MessageBox.Show("上传完成", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    MessageBox.Show("数据库写入失败", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            Else
                MessageBox.Show("上传失败", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If


        End If
    End Sub

    Private Sub CButton2_Click(sender As Object, e As EventArgs) Handles CSaveButton1.Click
        LogHelper.SaveChargeLog(ds, "车辆收入表保存")
        If UIProxy.UpdateDataSet(ds) Then
            ds.AcceptChanges()
            ShowNormalMsg("已保存")
        End If

    End Sub
    Private Sub CResetButton1_Click(sender As Object, e As EventArgs) Handles CResetButton1.Click
        CommonHelper.resetSearchPnl(FlowLayoutPanel1)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        If ds IsNot Nothing AndAlso ds.HasChanges Then
            ShowAlertMsg("数据有改变，请先保存，或者重新检索一下")
            Exit Sub
        End If
        Dim selRows As DataRow() = CommonHelper.GetMultiSelectedDataRow(grdTrans)
        If selRows Is Nothing Then Exit Sub
        If selRows.Length = 0 Then Exit Sub
        If ds IsNot Nothing Then
            If ds.Tables(0).Rows.Count > 0 AndAlso MessageBox.Show("将标记当前选中的所有小车，是否继续？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

                Dim dlg As New frmValue
                dlg.Text = "输入对账编号"

                If dlg.ShowDialog = System.Windows.Forms.DialogResult.OK Then

                    For Each dr As DataRow In selRows
                        If dr.RowState <> DataRowState.Deleted Then
                            dr.Item("CHECK_FREIGHT") = dlg.edtValue.Text.Trim
                        End If
                    Next
                    LogHelper.SaveChargeLog(ds, "车辆收入表对账")
                    If UIProxy.UpdateDataSet(ds) Then
                        ds.AcceptChanges()
                        ShowNormalMsg("已标记")
                    Else
                        ShowErrorMsg("操作失败，请刷新后重试")
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        If ds Is Nothing Then Exit Sub
        For Each dr As DataRow In ds.Tables(0).Rows
            dr.Item("COMPARE_FREIGHT") = DBNull.Value
        Next
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        If ds Is Nothing Then Exit Sub
        For Each dr As DataRow In ds.Tables(0).Rows
            dr.Item("COMPARE_FREIGHT_AP") = DBNull.Value
        Next
    End Sub

    Private Sub DropDownButton1_Click(sender As Object, e As EventArgs) Handles DropDownButton1.Click
        DropDownButton1.ShowDropDown()
    End Sub

    Private Sub btnRemark_Click(sender As Object, e As EventArgs)
        Dim selRows As DataRow() = CommonHelper.GetMultiSelectedDataRow(grdTrans)
        If selRows Is Nothing Then Exit Sub


        Dim dlg As New frmIdea
        dlg.Text = "结算备注"
        If dlg.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            Dim id As String
            For Each dr As DataRow In selRows
                id = dr("CAR_ID").ToString
                dr("ACC_REMARK") = dlg.ideaText
                If dlg.ideaText = "" Then
                    UIProxy.ExeSql("UPDATE IFM_PRE_LIST SET ACC_REMARK = null WHERE CAR_ID = " & id)
                Else
                    UIProxy.ExeSql("UPDATE IFM_PRE_LIST SET ACC_REMARK = '" & dr("ACC_REMARK").ToString.Replace("'", "''") & "' WHERE CAR_ID = " & id)
                End If
                dr.AcceptChanges()
            Next
            ShowNormalMsg("备注已更新")
        End If
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Dim saveFile As New SaveFileDialog
        saveFile.FileName = "客户对账模板.xlsx"
        If saveFile.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                Dim barray As Byte() = My.Resources.ResourceManager.GetObject("客户对账模板")
                Dim fInfo As New IO.FileInfo(saveFile.FileName)
                Using sw As IO.Stream = fInfo.Create
                    sw.Write(barray, 0, barray.Length)
                End Using
                ShowNormalMsg("已下载 客户对账模板")
            Catch ex As Exception
                ShowErrorMsg(ex.Message)
            End Try
        End If
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Dim dt As DataTable = CommonHelper.GetExcelDataTable("1=1")
        If dt Is Nothing Then Exit Sub
        '现在做校验了
        If Not dt.Columns.Contains("车架号") Then
            ShowAlertMsg("导入模板不对，没有找到""车架号""列，请重新下载模板")
            Exit Sub
        End If
        If Not dt.Columns.Contains("客户名称") Then
            ShowAlertMsg("导入模板不对，没有找到""客户名称""列，请重新下载模板")
            Exit Sub
        End If
        If dt.Rows.Count = 0 Then
            ShowAlertMsg("EXCEL行数为0,请检查")
            Exit Sub
        End If
        Dim exds As New DataSet
        exds.Merge(dt)


        '取得对比数据
        Dim backds As DataSet = Me.CustomerDuiZhang(exds)
        Dim dlg As New frmDz
        dlg.ds = backds
        dlg.grdData.DataSource = dlg.ds.Tables(0)
        dlg.ShowDialog()
    End Sub

    Public Function CustomerDuiZhang(dsImp As DataSet) As DataSet

        dsImp.AcceptChanges()
        Dim dt As DataTable = dsImp.Tables(0)
        dt.Columns.Add("系统车架号匹配")
        dt.Columns.Add("系统开票金额", GetType(Double))
        dt.Columns.Add("差额开票金额")
        dt.Columns.Add("系统不含税价", GetType(Double))
        dt.Columns.Add("差额不含税价")
        dt.Columns.Add("系统含税价", GetType(Double))
        dt.Columns.Add("差额含税价")
        dt.Columns.Add("CAR_ID")
        dt.Columns.Add("CHECK_FREIGHT")
        dt.Columns.Add("结算状态")
        dt.Columns.Add("核对异常备注")

        For Each dr As DataRow In dt.Rows
            Dim customer As String = dr("客户名称").ToString.Trim
            Dim workNo As String = dr("客户运单号").ToString.Trim
            Dim vin As String = dr("车架号").ToString.Trim

            Dim workNoStr As String = ""
            Dim vinStr As String = ""
            Dim cusStr As String = ""

            If workNo <> "" Then
                workNoStr = " AND WORK_NO = '" & workNo.Replace("'", "''") & "' "
            Else
                workNoStr = ""
            End If
            If vin <> "" Then
                vinStr = " AND VIN = '" & vin.Replace("'", "''") & "' "
            Else
                vinStr = ""
            End If
            If customer <> "" Then
                cusStr = " AND CUSTOMER = '" & customer.Replace("'", "''") & "' "
            Else
                cusStr = ""
            End If
            Dim resTax As String = ""
            Dim reVin As String = ""
            Dim reError As String = ""
            Dim backds As DataSet = CommonHelper.GetDataBySql("select * from ifm_pre_list where parent_id is null and tax_id is null  " & workNoStr & vinStr & cusStr, "t")

            If backds.Tables(0).Rows.Count = 1 Then
                reVin = "车架号唯一"
                resTax = "未结算"
                writeImpRow(dr, backds.Tables(0).Rows(0), reVin, resTax, reError)
            ElseIf backds.Tables(0).Rows.Count > 1 Then
                reVin = "车架号不唯一（存在" & backds.Tables(0).Rows.Count.ToString & "台）"
                reError = "车架号不唯一（存在" & backds.Tables(0).Rows.Count.ToString & "台）"
                writeImpRow(dr, Nothing, reVin, resTax, reError)
            ElseIf backds.Tables(0).Rows.Count = 0 Then

                Dim backds2 As DataSet = CommonHelper.GetDataBySql("select * from ifm_pre_list where parent_id is null and tax_id is null  " & vinStr & cusStr, "t")
                If backds2.Tables(0).Rows.Count = 0 Then
                    '没有结算好的，之后再按已结算的
                    Dim backds3 As DataSet = CommonHelper.GetDataBySql("select * from ifm_pre_list where parent_id is null and tax_id is not null  " & workNoStr & vinStr & cusStr, "t")
                    If backds3.Tables(0).Rows.Count = 0 Then
                        reVin = "车架号不存在"
                        reError = "车架号不存在"
                        writeImpRow(dr, Nothing, reVin, resTax, reError)
                    ElseIf backds3.Tables(0).Rows.Count = 1 Then
                        reVin = "车架号唯一"
                        resTax = "系统内已结算"
                        reError = "系统内已结算"
                        writeImpRow(dr, backds3.Tables(0).Rows(0), reVin, resTax, reError)
                    ElseIf backds3.Tables(0).Rows.Count > 1 Then
                        reVin = "车架号不唯一（存在" & backds3.Tables(0).Rows.Count.ToString & "台）"
                        resTax = "系统内已结算"
                        reError = "车架号不唯一（存在" & backds3.Tables(0).Rows.Count.ToString & "台），系统内已结算"
                        writeImpRow(dr, Nothing, reVin, resTax, reError)
                    End If
                ElseIf backds2.Tables(0).Rows.Count = 1 Then
                    backds = backds2
                    reVin = "车架号唯一"
                    resTax = "未结算"
                    reError = "运单号不匹配"
                    writeImpRow(dr, backds2.Tables(0).Rows(0), reVin, resTax, reError)
                ElseIf backds2.Tables(0).Rows.Count > 1 Then
                    reVin = "车架号不唯一（存在" & backds2.Tables(0).Rows.Count.ToString & "台）"
                    reError = "车架号不唯一（存在" & backds2.Tables(0).Rows.Count.ToString & "台）,运单号均不匹配"
                    writeImpRow(dr, Nothing, reVin, resTax, reError)

                End If
            End If

        Next

        dsImp.AcceptChanges()
        Return dsImp
    End Function
    Private Sub writeImpRow(ByRef drImp As DataRow, drCar As DataRow, resVin As String, reTax As String, resError As String)
        drImp.Item("系统车架号匹配") = resVin
        If drCar IsNot Nothing Then

            drImp.Item("系统开票金额") = drCar.Item("UNIT_RATE")
            If Val(drImp.Item("开票金额").ToString) <> 0 Then
                drImp.Item("差额开票金额") = Val(drImp.Item("开票金额").ToString) - Val(drCar.Item("UNIT_RATE").ToString)
                If Val(drImp.Item("系统开票金额").ToString) = 0 Then
                    resError = resError & " 系统开票金额为空 "
                End If


            End If

            drImp.Item("系统不含税价") = drCar.Item("PRICE_BHS")
            If Val(drImp.Item("不含税价").ToString) <> 0 Then
                drImp.Item("差额不含税价") = Val(drImp.Item("不含税价").ToString) - Val(drCar.Item("PRICE_BHS").ToString)
                If Val(drImp.Item("系统不含税价").ToString) = 0 Then
                    resError = resError & " 系统不含税价为空 "
                End If

            End If

            drImp.Item("系统含税价") = drCar.Item("PRICE_HS")
            If Val(drImp.Item("含税价").ToString) <> 0 Then
                drImp.Item("差额含税价") = Val(drImp.Item("含税价").ToString) - Val(drCar.Item("PRICE_HS").ToString)
                If Val(drImp.Item("系统含税价").ToString) = 0 Then
                    resError = resError & " 系统含税价为空 "
                End If
            End If
        End If

        drImp.Item("结算状态") = reTax
        drImp.Item("核对异常备注") = resError
        If reTax = "未结算" AndAlso drCar IsNot Nothing Then
            drImp.Item("CAR_ID") = drCar.Item("CAR_ID")
            drImp.Item("CHECK_FREIGHT") = drCar.Item("CHECK_FREIGHT")
        End If
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        Dim saveFile As New SaveFileDialog
        saveFile.FileName = "承运商对账模板.xlsx"
        If saveFile.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                Dim barray As Byte() = My.Resources.ResourceManager.GetObject("承运商对账模板")
                Dim fInfo As New IO.FileInfo(saveFile.FileName)
                Using sw As IO.Stream = fInfo.Create
                    sw.Write(barray, 0, barray.Length)
                End Using
                ShowNormalMsg("已下载 承运商对账模板")
            Catch ex As Exception
                ShowErrorMsg(ex.Message)
            End Try
        End If
    End Sub



    Private Sub BarButtonItem8_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem8.ItemClick
        Dim saveFile As New SaveFileDialog
        saveFile.FileName = "运费导入模板.xlsx"
        If saveFile.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                Dim barray As Byte() = My.Resources.ResourceManager.GetObject("运费导入模板")
                Dim fInfo As New IO.FileInfo(saveFile.FileName)
                Using sw As IO.Stream = fInfo.Create
                    sw.Write(barray, 0, barray.Length)
                End Using
                ShowNormalMsg("已下载 运费导入模板")
            Catch ex As Exception
                ShowErrorMsg(ex.Message)
            End Try
        End If
    End Sub
    Private Function checkSupplyDs(ds As DataSet) As String
        '检查一堆车来源是否相同
        Dim tmpDrWz As DataRow = ds.Tables(0).Rows(0)
        Dim frName As String = "GROUP_NAME"
        If tmpDrWz.Table.Columns.Contains("GROUP_NAME") Then
        ElseIf tmpDrWz.Table.Columns.Contains("PRE_GROUP_NAME") Then
            frName = "PRE_GROUP_NAME"
        End If
        For Each dr As DataRow In ds.Tables(0).Rows
            If dr.Item(frName).ToString <> tmpDrWz.Item(frName).ToString Then
                Return "承运人不相同（" & dr.Item(frName).ToString & " 和 " & tmpDrWz.Item(frName).ToString & "），不能同时生成承运商结算发票。"

            End If
        Next

        '检查一堆车是否都有了
        For Each dr As DataRow In ds.Tables(0).Rows
            If dr.Item("UNIT_RATE_AP").ToString = "" Then
                Return "发现有下游开票金额为空，不能生成承运商结算发票（系统检测可以为0，但不能空着）。"
            End If
        Next

        Dim num As Integer = 0
        Dim tolIndex As Integer = 0
        Dim forStr As String = ""
        For Each dr As DataRow In ds.Tables(0).Rows
            num = num + 1
            tolIndex = tolIndex + 1
            forStr = forStr & "," & dr.Item("CAR_ID").ToString
            If num > 990 OrElse tolIndex = ds.Tables(0).Rows.Count Then         '1000个一查看结算过没
                num = 0
                forStr = forStr.Remove(0, 1)
                Dim checkAr As Double = Val(UIProxy.GetSingleValBySQL("SELECT COUNT(*) FROM IFM_PRE_LIST WHERE CAR_ID IN (" & forStr & ") and AP_id is not null "))
                If checkAr > 0 Then
                    Return "发现清单中有已结算的车架号，不能再次生成承运商结算发票。"
                End If
                forStr = ""
            End If
        Next
        Return ""
    End Function

    Private Function checkSupply(rows() As DataRow) As String
        '检查一堆车来源是否相同
        Dim tmpDrWz As DataRow = rows(0)
        Dim frName As String = "GROUP_NAME"
        If tmpDrWz.Table.Columns.Contains("GROUP_NAME") Then
        ElseIf tmpDrWz.Table.Columns.Contains("PRE_GROUP_NAME") Then
            frName = "PRE_GROUP_NAME"
        End If
        For Each dr As DataRow In rows
            If dr.Item(frName).ToString <> tmpDrWz.Item(frName).ToString Then
                Return "承运人不相同（" & dr.Item(frName).ToString & " 和 " & tmpDrWz.Item(frName).ToString & "），不能同时生成承运商结算发票。"

            End If
        Next

        '检查一堆车是否都有了
        For Each dr As DataRow In rows
            If dr.Item("UNIT_RATE_AP").ToString = "" Then
                Return "发现有下游开票金额为空，不能生成承运商结算发票（系统检测可以为0，但不能空着）。"
            End If
        Next

        Dim num As Integer = 0
        Dim tolIndex As Integer = 0
        Dim forStr As String = ""
        For Each dr As DataRow In rows
            num = num + 1
            tolIndex = tolIndex + 1
            forStr = forStr & "," & dr.Item("CAR_ID").ToString
            If num > 990 OrElse tolIndex = rows.Length Then         '1000个一查看结算过没
                num = 0
                forStr = forStr.Remove(0, 1)
                Dim checkAr As Double = Val(UIProxy.GetSingleValBySQL("SELECT COUNT(*) FROM IFM_PRE_LIST WHERE CAR_ID IN (" & forStr & ") and AP_id is not null "))
                If checkAr > 0 Then
                    Return "发现清单中有已结算的车架号，不能再次生成承运商结算发票。"
                End If
                forStr = ""
            End If
        Next
        Return ""
    End Function

    Private Function checkCustomerOneDs(ds As DataSet) As String
        '检查一堆车来源是否相同
        Dim tmpDrWz As DataRow = ds.Tables("IFM_PRE_LIST").Rows(0)

        For Each dr As DataRow In ds.Tables("IFM_PRE_LIST").Rows
            If dr.Item("CUSTOMER").ToString <> tmpDrWz.Item("CUSTOMER").ToString Then
                Return "客户名称不相同（" & dr.Item("CUSTOMER").ToString & " 和 " & tmpDrWz.Item("CUSTOMER").ToString & "），不能同时生成结算发票。"

            End If
        Next

        '检查一堆车是否都有了
        For Each dr As DataRow In ds.Tables("IFM_PRE_LIST").Rows
            If dr.Item("UNIT_RATE").ToString = "" Then
                Return "发现有开票金额为空，不能生成结算发票（系统检测可以为0，但不能空着）。"
            End If
        Next

        Dim num As Integer = 0
        Dim tolIndex As Integer = 0
        Dim forStr As String = ""
        For Each dr As DataRow In ds.Tables("IFM_PRE_LIST").Rows
            num = num + 1
            tolIndex = tolIndex + 1
            forStr = forStr & "," & dr.Item("CAR_ID").ToString
            If num > 990 OrElse tolIndex = ds.Tables("IFM_PRE_LIST").Rows.Count Then         '1000个一查看结算过没
                num = 0
                forStr = forStr.Remove(0, 1)
                Dim checkAr As Double = Val(UIProxy.GetSingleValBySQL("SELECT COUNT(*) FROM IFM_PRE_LIST WHERE CAR_ID IN (" & forStr & ") and tax_id is not null "))
                If checkAr > 0 Then
                    Return "存在已结算的车架号，不能再次生成结算发票。"
                End If
                forStr = ""
            End If
        Next
        Return ""
    End Function

    Private Function checkCustomerOne(rows() As DataRow) As String
        '检查一堆车来源是否相同
        Dim tmpDrWz As DataRow = rows(0)
        For Each dr As DataRow In rows
            If dr.Item("CUSTOMER").ToString <> tmpDrWz.Item("CUSTOMER").ToString Then
                Return "客户名称不相同（" & dr.Item("CUSTOMER").ToString & " 和 " & tmpDrWz.Item("CUSTOMER").ToString & "），不能同时生成结算发票。"

            End If
        Next
        '检查一堆车是否都有了
        For Each dr As DataRow In rows
            If dr.Item("UNIT_RATE").ToString = "" Then
                Return "发现有开票金额为空，不能生成结算发票（系统检测可以为0，但不能空着）。"
            End If
        Next
        Dim num As Integer = 0
        Dim tolIndex As Integer = 0
        Dim forStr As String = ""
        For Each dr As DataRow In rows
            num = num + 1
            tolIndex = tolIndex + 1
            forStr = forStr & "," & dr.Item("CAR_ID").ToString
            If num > 990 OrElse tolIndex = rows.Length Then         '1000个一查看结算过没
                num = 0
                forStr = forStr.Remove(0, 1)
                Dim checkAr As Double = Val(UIProxy.GetSingleValBySQL("SELECT COUNT(*) FROM IFM_PRE_LIST WHERE CAR_ID IN (" & forStr & ") and tax_id is not null "))
                If checkAr > 0 Then
                    Return "存在已结算的车架号，不能再次生成结算发票。"
                End If
                forStr = ""
            End If
        Next
        Return ""
    End Function
    Private Sub CButton1_Click_1(sender As Object, e As EventArgs) Handles btnAccAr.Click
        If ds IsNot Nothing AndAlso ds.HasChanges Then
            ShowAlertMsg("数据有改变，请先保存，或者重新检索一下")
            Exit Sub
        End If
        Dim selRows As DataRow() = CommonHelper.GetMultiSelectedDataRow(grdTrans)
        If selRows Is Nothing Then Exit Sub
        If selRows.Length = 0 Then Exit Sub
        If ds IsNot Nothing Then
            If ds.Tables(0).Rows.Count > 0 Then
                Dim checkRes As String = checkCustomerOne(selRows)
                If checkRes <> "" Then
                    ShowAlertMsg(checkRes)
                    Exit Sub
                End If
                If MessageBox.Show("将当前已选中的所有小车生成上游结算发票，是否继续？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                    Dim dlg As New frmTaxEdit
                    dlg.rows = selRows

                    dlg.ShowDialog()
                End If

            End If
        End If

    End Sub

    Private Sub BarButtonItem12_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem12.ItemClick
        grdTrans.ExportToExcel()
    End Sub

    Private Sub BarButtonItem13_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem13.ItemClick
        ImpData()
    End Sub
    Dim dtExcel As DataTable

    Public b_imp As Boolean = False '工作平台是否自动导入

    Private Sub ImpData()

        dtExcel = CommonHelper.GetExcelDataTable("1=1")
        If dtExcel Is Nothing Then Exit Sub

        Dim num As Integer = 0
        Dim num2 As Integer = 0
        Dim ShowWaitDialog3 As New DevExpress.Utils.WaitDialogForm("0/" & dtExcel.Rows.Count, "请稍后")
        Try
            Dim tsValue As Double
            For Each dr As DataRow In dtExcel.Rows
                num = num + 1
                ShowWaitDialog3.Caption = num.ToString & "/" & dtExcel.Rows.Count
                If dr.RowState <> DataRowState.Deleted Then
                    If dtExcel.Columns.Contains("CAR_ID") AndAlso dtExcel.Columns.Contains("运费收入") Then
                        If ds.Tables(0).Select("CAR_ID='" & (dr.Item("CAR_ID").ToString.Trim) & "' AND TAX_ID IS NULL").Length > 0 AndAlso Val(dr.Item("运费收入").ToString) <> 0 AndAlso Double.TryParse(dr.Item("运费收入").ToString, tsValue) Then
                            ds.Tables(0).Select("CAR_ID='" & (dr.Item("CAR_ID").ToString.Trim) & "' AND TAX_ID IS NULL")(0).Item("UNIT_RATE") = Val(dr.Item("运费收入").ToString)

                            Dim txtdr As DataRow = ds.Tables(0).Select("CAR_ID='" & (dr.Item("CAR_ID").ToString.Trim) & "' AND TAX_ID IS NULL")(0)
                            If ds.Tables("IFM_PRE_LIST").Columns.Contains("TRANS_DATE") AndAlso Not IsDBNull(txtdr.Item("TRANS_DATE")) AndAlso txtdr.Item("TRANS_DATE") >= czDate AndAlso txtdr.Item("ESTIMATE_VALUE").ToString = "" Then
                                txtdr.Item("ESTIMATE_VALUE") = Val(dr.Item("运费收入").ToString)
                            End If

                            num2 = num2 + 1
                        End If


                    End If
                    If dtExcel.Columns.Contains("CAR_ID") AndAlso dtExcel.Columns.Contains("供应商运费") Then
                        If ds.Tables(0).Select("CAR_ID='" & (dr.Item("CAR_ID").ToString.Trim) & "' AND AP_ID IS NULL").Length > 0 AndAlso Val(dr.Item("供应商运费").ToString) <> 0 AndAlso Double.TryParse(dr.Item("供应商运费").ToString, tsValue) Then
                            ds.Tables(0).Select("CAR_ID='" & (dr.Item("CAR_ID").ToString.Trim) & "' AND AP_ID IS NULL")(0).Item("UNIT_RATE_AP") = Val(dr.Item("供应商运费").ToString)
                            Dim txtdr As DataRow = ds.Tables(0).Select("CAR_ID='" & (dr.Item("CAR_ID").ToString.Trim) & "' AND AP_ID IS NULL")(0)
                            If ds.Tables("IFM_PRE_LIST").Columns.Contains("TRANS_DATE") AndAlso Not IsDBNull(txtdr.Item("TRANS_DATE")) AndAlso txtdr.Item("TRANS_DATE") >= czDate AndAlso txtdr.Item("ESTIMATE_VALUE2").ToString = "" Then
                                txtdr.Item("ESTIMATE_VALUE2") = Val(dr.Item("供应商运费").ToString)
                            End If
                            num2 = num2 + 1
                        End If
                    End If


                End If
            Next

        Catch ex As Exception
            ShowErrorMsg(ex.Message)
        Finally
            ShowAlertMsg(num2.ToString & "条数据已导入(已加入结算的不会导入)")
            ShowWaitDialog3.Close()
            ShowWaitDialog3.Dispose()
        End Try


    End Sub

    Private Sub CButton3_Click(sender As Object, e As EventArgs) Handles btnAccAp.Click


        If ds IsNot Nothing AndAlso ds.HasChanges Then
            ShowAlertMsg("数据有改变，请先保存，或者重新检索一下")
            Exit Sub
        End If
        Dim selRows As DataRow() = CommonHelper.GetMultiSelectedDataRow(grdTrans)
        If selRows Is Nothing Then Exit Sub
        If selRows.Length = 0 Then Exit Sub
        If ds IsNot Nothing Then
            If ds.Tables(0).Rows.Count > 0 Then
                Dim checkRes As String = checkSupply(selRows)
                If checkRes <> "" Then
                    ShowAlertMsg(checkRes)
                    Exit Sub
                End If
                If MessageBox.Show("将当前已选中的所有小车生成下游结算发票，是否继续？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                    Dim dlg As New frmApEdit
                    dlg.rows = selRows

                    dlg.ShowDialog()
                End If

            End If
        End If
    End Sub

    Private Sub btnEdtAr_Click(sender As Object, e As EventArgs) Handles btnEdtAr.Click
        Dim selRows As DataRow() = CommonHelper.GetMultiSelectedDataRow(grdTrans)
        If selRows Is Nothing Then Exit Sub
        If selRows.Length = 0 Then Exit Sub
        Dim dlg As New frmValue
        dlg.Text = "请录入运费收入"
        If dlg.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            Dim num As Integer = 0
            Dim num2 As Integer = 0
            For Each dr As DataRow In selRows
                If dr.Item("TAX_ID").ToString = "" Then '未结算
                    If dlg.edtValue.EditValue Is Nothing Then
                        dr.Item("UNIT_RATE") = DBNull.Value

                    Else
                        dr.Item("UNIT_RATE") = dlg.edtValue.EditValue
                        If ds.Tables("IFM_PRE_LIST").Columns.Contains("TRANS_DATE") AndAlso Not IsDBNull(dr.Item("TRANS_DATE")) AndAlso dr.Item("TRANS_DATE") >= czDate AndAlso dr.Item("ESTIMATE_VALUE").ToString = "" Then
                            dr.Item("ESTIMATE_VALUE") = dlg.edtValue.EditValue
                        End If

                    End If

                    num = num + 1
                Else


                    num2 = num2 + 1
                End If
            Next
            ShowAlertMsg("已写入" & num.ToString & "条记录，跳过" & num2.ToString & "条记录（已结算就会跳过）,请点击保存")
        End If
    End Sub


    Private Sub CButton4_Click(sender As Object, e As EventArgs) Handles btnImpBC.Click
        If ds Is Nothing Then Exit Sub
        Dim dlg As New frmImpBy
        If dlg.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            Dim dt As DataTable = CommonHelper.GetExcelDataTable("1=1")
            If dt Is Nothing Then Exit Sub

            If dlg.edtCarid.Checked Then
                If Not dt.Columns.Contains("CAR_ID") Then
                    ShowAlertMsg("没有找到CAR_ID列，不能执行更新")
                    Exit Sub
                End If
                Dim i As Integer = 0
                Dim errNum As Integer = 0
                For Each dr As DataRow In ds.Tables("IFM_PRE_LIST").Rows
                    If dr.RowState <> DataRowState.Deleted Then
                        If dr.Item("CAR_ID").ToString = "" Then Continue For
                        Dim selRow() As DataRow = dt.Select("CAR_ID='" & dr.Item("CAR_ID").ToString & "'")
                        If selRow.Length = 0 Then Continue For
                        For Each gridColumn As GridColumn In Me.grvTrans.Columns
                            If dt.Columns.Contains(gridColumn.Caption) Then
                                Try
                                    If gridColumn.FieldName.ToUpper = "CAR_ID" Then
                                        Continue For
                                    ElseIf gridColumn.FieldName.ToUpper = "CREATE_DATE" Then
                                        Continue For
                                    ElseIf gridColumn.FieldName = "UNIT_RATE" And Not dr.Item("TAX_ID").ToString = "" Then
                                        Continue For
                                    ElseIf gridColumn.FieldName = "UNIT_RATE_AP" And Not dr.Item("AP_ID").ToString = "" Then
                                        Continue For
                                    ElseIf ds.Tables("IFM_PRE_LIST").Columns.Contains("TRANS_DATE") AndAlso Not IsDBNull(dr.Item("TRANS_DATE")) AndAlso dr.Item("TRANS_DATE") < czDate Then
                                        If (gridColumn.FieldName = "PRICE_HS" OrElse gridColumn.FieldName = "PRICE_BHS" OrElse gridColumn.FieldName = "ESTIMATE_VALUE" OrElse gridColumn.FieldName = "ESTIMATE_VALUE2") Then
                                            Continue For
                                        End If
                                    End If

                                    If selRow(0).Item(gridColumn.Caption).ToString <> "" AndAlso dr.Item(gridColumn.FieldName).ToString <> selRow(0).Item(gridColumn.Caption).ToString Then
                                        dr.Item(gridColumn.FieldName) = selRow(0).Item(gridColumn.Caption)
                                        i = i + 1
                                    End If
                                Catch ex As Exception
                                    errNum = errNum + 1
                                End Try
                            End If


                        Next
                    End If
                Next
                MessageBox.Show("本次导入更新了 " & i.ToString & " 个数据字段(已结算和预估产值锁定的信息不可更新，请确认后点击保存" & If(errNum > 0, "；" & errNum.ToString & " 个字段值无法写入", ""))

            ElseIf dlg.edtVin.Checked Then
                If Not dt.Columns.Contains("车架号") Then
                    ShowAlertMsg("没有找到【车架号】列，不能执行更新")
                    Exit Sub
                End If
                Dim i As Integer = 0
                Dim errNum As Integer = 0
                For Each dr As DataRow In ds.Tables("IFM_PRE_LIST").Rows
                    If dr.RowState <> DataRowState.Deleted Then
                        If dr.Item("VIN").ToString = "" Then Continue For
                        Dim selRow() As DataRow = dt.Select("车架号='" & dr.Item("VIN").ToString & "'")
                        If selRow.Length = 0 Then Continue For
                        For Each gridColumn As GridColumn In Me.grvTrans.Columns
                            If dt.Columns.Contains(gridColumn.Caption) Then
                                Try
                                    If gridColumn.FieldName.ToUpper = "VIN" Then
                                        Continue For
                                    ElseIf gridColumn.FieldName.ToUpper = "CREATE_DATE" Then
                                        Continue For
                                    ElseIf gridColumn.FieldName = "UNIT_RATE" And Not dr.Item("TAX_ID").ToString = "" Then
                                        Continue For
                                    ElseIf gridColumn.FieldName = "UNIT_RATE_AP" And Not dr.Item("AP_ID").ToString = "" Then
                                        Continue For
                                    ElseIf ds.Tables("IFM_PRE_LIST").Columns.Contains("TRANS_DATE") AndAlso Not IsDBNull(dr.Item("TRANS_DATE")) AndAlso dr.Item("TRANS_DATE") < czDate Then
                                        If (gridColumn.FieldName = "PRICE_HS" OrElse gridColumn.FieldName = "PRICE_BHS" OrElse gridColumn.FieldName = "ESTIMATE_VALUE" OrElse gridColumn.FieldName = "ESTIMATE_VALUE2") Then
                                            Continue For
                                        End If
                                    End If
                                    If selRow(0).Item(gridColumn.Caption).ToString <> "" AndAlso dr.Item(gridColumn.FieldName).ToString <> selRow(0).Item(gridColumn.Caption).ToString Then
                                        dr.Item(gridColumn.FieldName) = selRow(0).Item(gridColumn.Caption)
                                        i = i + 1
                                    End If
                                Catch ex As Exception
                                    errNum = errNum + 1
                                End Try
                            End If


                        Next
                    End If
                Next
                MessageBox.Show("本次导入更新了 " & i.ToString & " 个数据字段(已结算和预估产值锁定的信息不可更新)，请确认后点击保存" & If(errNum > 0, "；" & errNum.ToString & " 个字段值无法写入", ""))
            ElseIf dlg.edtWorkNo.Checked Then
                If Not dt.Columns.Contains("客户运单号") Then
                    ShowAlertMsg("没有找到【客户运单号】列，不能执行更新")
                    Exit Sub
                End If
                Dim i As Integer = 0
                Dim errNum As Integer = 0
                For Each dr As DataRow In ds.Tables("IFM_PRE_LIST").Rows
                    If dr.RowState <> DataRowState.Deleted Then
                        If dr.Item("WORK_NO").ToString = "" Then Continue For
                        Dim selRow() As DataRow = dt.Select("客户运单号='" & dr.Item("WORK_NO").ToString & "'")
                        If selRow.Length = 0 Then Continue For
                        For Each gridColumn As GridColumn In Me.grvTrans.Columns
                            If dt.Columns.Contains(gridColumn.Caption) Then
                                Try
                                    If gridColumn.FieldName.ToUpper = "WORK_NO" Then
                                        Continue For
                                    ElseIf gridColumn.FieldName.ToUpper = "CREATE_DATE" Then
                                        Continue For
                                    ElseIf gridColumn.FieldName = "UNIT_RATE" And Not dr.Item("TAX_ID").ToString = "" Then
                                        Continue For
                                    ElseIf gridColumn.FieldName = "UNIT_RATE_AP" And Not dr.Item("AP_ID").ToString = "" Then
                                        Continue For
                                    ElseIf ds.Tables("IFM_PRE_LIST").Columns.Contains("TRANS_DATE") AndAlso Not IsDBNull(dr.Item("TRANS_DATE")) AndAlso dr.Item("TRANS_DATE") < czDate Then
                                        If (gridColumn.FieldName = "PRICE_HS" OrElse gridColumn.FieldName = "PRICE_BHS" OrElse gridColumn.FieldName = "ESTIMATE_VALUE" OrElse gridColumn.FieldName = "ESTIMATE_VALUE2") Then
                                            Continue For
                                        End If
                                    End If
                                    If selRow(0).Item(gridColumn.Caption).ToString <> "" AndAlso dr.Item(gridColumn.FieldName).ToString <> selRow(0).Item(gridColumn.Caption).ToString Then
                                        dr.Item(gridColumn.FieldName) = selRow(0).Item(gridColumn.Caption)
                                        i = i + 1
                                    End If
                                Catch ex As Exception
                                    errNum = errNum + 1
                                End Try
                            End If


                        Next
                    End If
                Next
                MessageBox.Show("本次导入更新了 " & i.ToString & " 个数据字段(已结算和预估产值锁定的信息不可更新)，请确认后点击保存" & If(errNum > 0, "；" & errNum.ToString & " 个字段值无法写入", ""))
            ElseIf dlg.edtVinWorkNo.Checked Then
                If Not dt.Columns.Contains("客户运单号") Then
                    ShowAlertMsg("没有找到【客户运单号】列，不能执行更新")
                    Exit Sub
                End If

                If Not dt.Columns.Contains("车架号") Then
                    ShowAlertMsg("没有找到【车架号】列，不能执行更新")
                    Exit Sub
                End If
                Dim i As Integer = 0
                Dim errNum As Integer = 0
                For Each dr As DataRow In ds.Tables("IFM_PRE_LIST").Rows
                    If dr.RowState <> DataRowState.Deleted Then
                        If dr.Item("WORK_NO").ToString = "" AndAlso dr.Item("VIN").ToString = "" Then Continue For
                        Dim selRow() As DataRow
                        Dim selVin As String = "车架号='" & dr.Item("VIN").ToString & "'"
                        If dr.Item("VIN").ToString = "" Then
                            selVin = "车架号 is null "
                        End If
                        Dim selWorkNo As String = "客户运单号='" & dr.Item("WORK_NO").ToString & "'"
                        If dr.Item("WORK_NO").ToString = "" Then
                            selWorkNo = "客户运单号 is null "
                        End If
                        selRow = dt.Select(selWorkNo & " and " & selVin)
                        If selRow.Length = 0 Then Continue For
                        For Each gridColumn As GridColumn In Me.grvTrans.Columns
                            If dt.Columns.Contains(gridColumn.Caption) Then
                                Try
                                    If gridColumn.FieldName.ToUpper = "WORK_NO" Then
                                        Continue For
                                    ElseIf gridColumn.FieldName.ToUpper = "VIN" Then
                                        Continue For
                                    ElseIf gridColumn.FieldName.ToUpper = "CREATE_DATE" Then
                                        Continue For
                                    ElseIf gridColumn.FieldName = "UNIT_RATE" And Not dr.Item("TAX_ID").ToString = "" Then
                                        Continue For
                                    ElseIf gridColumn.FieldName = "UNIT_RATE_AP" And Not dr.Item("AP_ID").ToString = "" Then
                                        Continue For
                                    ElseIf ds.Tables("IFM_PRE_LIST").Columns.Contains("TRANS_DATE") AndAlso Not IsDBNull(dr.Item("TRANS_DATE")) AndAlso dr.Item("TRANS_DATE") < czDate Then
                                        If (gridColumn.FieldName = "PRICE_HS" OrElse gridColumn.FieldName = "PRICE_BHS" OrElse gridColumn.FieldName = "ESTIMATE_VALUE" OrElse gridColumn.FieldName = "ESTIMATE_VALUE2") Then
                                            Continue For
                                        End If
                                    End If
                                    If selRow(0).Item(gridColumn.Caption).ToString <> "" AndAlso dr.Item(gridColumn.FieldName).ToString <> selRow(0).Item(gridColumn.Caption).ToString Then
                                        dr.Item(gridColumn.FieldName) = selRow(0).Item(gridColumn.Caption)
                                        i = i + 1
                                    End If
                                Catch ex As Exception
                                    errNum = errNum + 1
                                End Try
                            End If


                        Next
                    End If
                Next
                MessageBox.Show("本次导入更新了 " & i.ToString & " 个数据字段(已结算和预估产值锁定的信息不可更新)，请确认后点击保存" & If(errNum > 0, "；" & errNum.ToString & " 个字段值无法写入", ""))

            End If

        End If
    End Sub

    Private Sub btnEdtAp_Click(sender As Object, e As EventArgs) Handles btnEdtAp.Click
        Dim selRows As DataRow() = CommonHelper.GetMultiSelectedDataRow(grdTrans)
        If selRows Is Nothing Then Exit Sub
        If selRows.Length = 0 Then Exit Sub
        Dim dlg As New frmValue
        dlg.Text = "请录入承运商运费"
        If dlg.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            Dim num As Integer = 0
            Dim num2 As Integer = 0
            For Each dr As DataRow In selRows
                If dr.Item("AP_ID").ToString = "" Then '未结算
                    If dlg.edtValue.EditValue Is Nothing Then
                        dr.Item("UNIT_RATE_AP") = DBNull.Value
                    Else
                        dr.Item("UNIT_RATE_AP") = dlg.edtValue.EditValue
                        If ds.Tables("IFM_PRE_LIST").Columns.Contains("TRANS_DATE") AndAlso Not IsDBNull(dr.Item("TRANS_DATE")) AndAlso dr.Item("TRANS_DATE") >= czDate AndAlso dr.Item("ESTIMATE_VALUE2").ToString = "" Then
                            dr.Item("ESTIMATE_VALUE2") = dlg.edtValue.EditValue
                        End If
                    End If
                    num = num + 1
                Else

                    num2 = num2 + 1
                End If
            Next
            ShowAlertMsg("已写入" & num.ToString & "条记录，跳过" & num2.ToString & "条记录（已结算就会跳过）,请点击保存")
        End If
    End Sub


    Private Sub BarButtonItem14_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem14.ItemClick
        If ds Is Nothing Then Exit Sub
        If MessageBox.Show("将当前界面的所有散车运费写入运费收入项？(已有运费或已结算的将不会被覆盖)", "提示", MessageBoxButtons.YesNoCancel) = Windows.Forms.DialogResult.Yes Then
            For Each dr As DataRow In ds.Tables("IFM_PRE_LIST").Rows
                If dr.RowState <> DataRowState.Deleted Then
                    If dr.Item("UNIT_RATE").ToString <> "" Then Continue For
                    If dr.Item("TAX_ID").ToString <> "" Then Continue For
                    If dr.Item("SAN_AMOUNT").ToString = "" Then Continue For
                    dr.Item("UNIT_RATE") = dr.Item("SAN_AMOUNT")
                End If
            Next
            ShowNormalMsg("已写入，请确认后保存")
        End If
    End Sub

    Private Sub CButton1_Click(sender As Object, e As EventArgs) Handles btnFen.Click
        Dim selRows As DataRow() = CommonHelper.GetMultiSelectedDataRow(grdTrans)
        If selRows Is Nothing Then Exit Sub
        If selRows.Length = 0 Then Exit Sub
        If selRows.Length > 999 Then
            MessageBox.Show("选择行数不得超过999条，请重新操作")
            Exit Sub
        End If
        Dim dlg As New frmFen
        dlg.rows = selRows
        dlg.ShowDialog()
    End Sub

    Private Sub CButton2_Click_1(sender As Object, e As EventArgs)
        For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
            grvTrans.ExpandMasterRow(i, "子订单")
        Next
    End Sub

    Private Sub CButton3_Click_1(sender As Object, e As EventArgs) Handles btnLog.Click
        Dim selRows As DataRow() = CommonHelper.GetMultiSelectedDataRow(grdTrans)
        If selRows Is Nothing Then Exit Sub
        If selRows.Length = 0 Then Exit Sub
        Dim frmLogShow As New frmVinLog
        Dim allId As String = ""
        For Each dr As DataRow In selRows
            allId &= "," & dr("CAR_ID").ToString
        Next
        allId = allId.Remove(0, 1)
        frmLogShow.carids = allId
        frmLogShow.Show()
    End Sub


    Private Sub CButton1_Click_2(sender As Object, e As EventArgs) Handles CButton1.Click
        Dim selRows As DataRow() = CommonHelper.GetMultiSelectedDataRow(grdTrans)
        If selRows Is Nothing Then Exit Sub
        If selRows.Length = 0 Then Exit Sub
        Dim dlg As New frmColorSelect

        If dlg.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            For Each dr As DataRow In selRows
                Select Case dlg.selColor
                    Case arVinColor.blue
                        dr.Item("AR_VIN_COLOR") = "blue"
                    Case arVinColor.green
                        dr.Item("AR_VIN_COLOR") = "green"
                    Case arVinColor.orange
                        dr.Item("AR_VIN_COLOR") = "orange"
                    Case arVinColor.purple
                        dr.Item("AR_VIN_COLOR") = "purple"
                    Case arVinColor.red
                        dr.Item("AR_VIN_COLOR") = "red"
                    Case arVinColor.white
                        dr.Item("AR_VIN_COLOR") = ""
                End Select
            Next
            ShowAlertMsg("已标记颜色，请点击【保存】确认")
        End If
    End Sub


    Private Sub grvTrans_RowCellStyle(sender As Object, e As RowCellStyleEventArgs) Handles grvTrans.RowCellStyle
        If e.Column.FieldName = "VIN" Then
            Dim thisColor As String = grvTrans.GetDataRow(e.RowHandle).Item("AR_VIN_COLOR").ToString
            If thisColor = "" Then
                e.Appearance.BackColor = System.Drawing.Color.Transparent
            ElseIf thisColor = "blue" Then
                e.Appearance.BackColor = System.Drawing.Color.FromArgb(121, 187, 255)
            ElseIf thisColor = "green" Then
                e.Appearance.BackColor = System.Drawing.Color.FromArgb(149, 211, 117)
            ElseIf thisColor = "orange" Then
                e.Appearance.BackColor = System.Drawing.Color.FromArgb(238, 190, 119)
            ElseIf thisColor = "purple" Then
                e.Appearance.BackColor = System.Drawing.Color.FromArgb(215, 186, 243)
            ElseIf thisColor = "red" Then
                e.Appearance.BackColor = System.Drawing.Color.FromArgb(248, 152, 152)
            End If
        End If


    End Sub
End Class
