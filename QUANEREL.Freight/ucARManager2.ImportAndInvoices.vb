Imports TMS.Base.CBase
Imports QUANEREL.Common
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports System.IO
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraVerticalGrid.Rows
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports System.Collections.Generic
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraGrid
Imports DevExpress.XtraBars
Imports TMS.GUI.Control
Imports TMS.Base
Imports TMS.GUI.LogixConnector
Imports TMS.Model

Partial Public Class ucARManager2
    Inherits TMS.GUI.Control.CUserControl

    ''' <summary>
    ''' Grid of loaded rows. Its multi-selection, read through CommonHelper.GetMultiSelectedDataRow,
    ''' feeds the invoice, rate-edit and remark actions. The columns of grvTrans drive the Excel
    ''' field mapping in CButton4_Click.
    ''' </summary>
    Friend WithEvents grdTrans As TMS.GUI.Control.CGridControl
    Friend WithEvents grvTrans As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DropDownButton1 As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents DropDownButton2 As DevExpress.XtraEditors.DropDownButton

    ''' <summary>
    ''' Loaded data set. Handlers reach its rows both as Tables(0) and as Tables("IFM_PRE_LIST"). It
    ''' is Nothing until data is loaded, and several handlers exit early in that case.
    ''' </summary>
    Dim ds As DataSet
    ''' <summary>
    ''' Sheet last read by ImpData, kept as a field, and read only by ImpData.
    ''' </summary>
    Dim dtExcel As DataTable


    ''' <summary>
    ''' Read once when the control is created, so a change to this config needs a new instance of
    ''' the control. grdTrans_DoubleClick compares it, uppercased, with "ON".
    ''' </summary>
    Dim b_fen As String = CommonHelper.GetGmConfig(GmConfig.启用分段指令)
    ''' <summary>
    ''' Clears COMPARE_FREIGHT_AP on every row. Each assignment marks the row Modified, so
    ''' ds.HasChanges turns True and the invoice buttons refuse to run until the data is saved or
    ''' reloaded.
    ''' </summary>
    Private Sub BarButtonItem4_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        If ds Is Nothing Then Exit Sub
        For Each dr As DataRow In ds.Tables(0).Rows
            dr("COMPARE_FREIGHT_AP") = DBNull.Value
        Next
    End Sub

    Private Sub DropDownButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DropDownButton1.Click
        DropDownButton1.ShowDropDown()
    End Sub
    ''' <summary>
    ''' Writes one remark to every selected row and straight to IFM_PRE_LIST by SQL, row by row, so
    ''' no later save is needed for it.
    ''' </summary>
    Private Sub btnRemark_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim dr() As DataRow = CommonHelper.GetMultiSelectedDataRow(grdTrans)
        If dr Is Nothing Then
            Exit Sub
        End If
        Dim fm = New frmIdea()
        fm.Text = "结算备注"
        If fm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim strCarID As String
            For Each R In dr
                strCarID = R("CAR_ID").ToString
                R("ACC_REMARK") = fm.ideaText
                If fm.ideaText = "" Then
                    ' An empty remark is stored as NULL rather than an empty string.
                    UIProxy.ExeSql("UPDATE IFM_PRE_LIST SET ACC_REMARK = null WHERE CAR_ID = " & strCarID)
                Else
                    ' Single quotes are doubled so the literal stays valid, for example O'Neil
                    ' becomes 'O''Neil'.
                    UIProxy.ExeSql("UPDATE IFM_PRE_LIST SET ACC_REMARK = '" & R("ACC_REMARK").ToString.Replace("'", "''") & "' WHERE CAR_ID = " & strCarID)
                End If
                ' The database already holds the remark, so the row's pending state is accepted.
                ' This also accepts any other unsaved edit on that row.
                R.AcceptChanges()
            Next
            ShowNormalMsg("备注已更新")
        End If
    End Sub

    ''' <summary>
    ''' Saves the embedded customer-reconciliation template to the chosen path. FileInfo.Create
    ''' overwrites an existing file. A failed write, or a missing resource (which makes bytes
    ''' Nothing so Length throws), ends in the alert.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Dim sf As New SaveFileDialog
        sf.FileName = "客户对账模板.xlsx"
        If sf.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                '读取程序集内置的资源
                Dim manager As System.Resources.ResourceManager
                manager = My.Resources.ResourceManager
                Dim bytes = DirectCast(manager.GetObject("客户对账模板"), Byte())
                '复制模板到本地,用作保存修改信息
                Dim newFile As New FileInfo(sf.FileName)
                Using stream = newFile.Create()
                    stream.Write(bytes, 0, bytes.Length)
                End Using
                ShowNormalMsg("已下载 客户对账模板")
            Catch ex As Exception
                ShowAlertMsg(ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Customer reconciliation: the sheet must have 车架号 and 客户名称 columns and at least one row. It
    ''' is then sent to server operation Charge/CustomerDuiZhang, and the first table of the reply
    ''' is shown in frmDz.
    ''' </summary>
    Private Sub BarButtonItem5_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Dim dt As DataTable = CommonHelper.GetExcelDataTable("1=1")
        If dt Is Nothing Then
            Exit Sub
        End If
        If dt.Columns.Contains("车架号") = False Then
            ShowAlertMsg("导入模板不对，没有找到""车架号""列，请重新下载模板")
            Exit Sub
        End If

        If dt.Columns.Contains("客户名称") = False Then
            ShowAlertMsg("导入模板不对，没有找到""客户名称""列，请重新下载模板")
            Exit Sub
        End If
        If dt.Rows.Count = 0 Then
            ShowAlertMsg("EXCEL行数为0,请检查")
            Exit Sub
        End If

        ' This local ds shadows the field, so the loaded list is left untouched.
        Dim ds As New DataSet
        ds.Merge(dt)
        Dim ds1 = UIProxy.ExecuteDS("Charge", "CustomerDuiZhang", ds)
        Dim fm = New frmDz
        fm.ds = ds1
        fm.grdData.DataSource = fm.ds.Tables(0)
        fm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same download steps as BarButtonItem1, using the carrier-reconciliation template resource.
    ''' </summary>
    Private Sub BarButtonItem6_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        Dim sf As New SaveFileDialog
        sf.FileName = "承运商对账模板.xlsx"
        If sf.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                '读取程序集内置的资源
                Dim manager As System.Resources.ResourceManager
                manager = My.Resources.ResourceManager
                Dim bytes = DirectCast(manager.GetObject("承运商对账模板"), Byte())
                '复制模板到本地,用作保存修改信息
                Dim newFile As New FileInfo(sf.FileName)
                Using stream = newFile.Create()
                    stream.Write(bytes, 0, bytes.Length)
                End Using
                ShowNormalMsg("已下载 承运商对账模板")
            Catch ex As Exception
                ShowAlertMsg(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same download steps, using the freight-import template resource.
    ''' </summary>
    Private Sub BarButtonItem8_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick
        Dim sf As New SaveFileDialog
        sf.FileName = "运费导入模板.xlsx"
        If sf.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                '读取程序集内置的资源
                Dim manager As System.Resources.ResourceManager
                manager = My.Resources.ResourceManager
                Dim bytes = DirectCast(manager.GetObject("运费导入模板"), Byte())
                '复制模板到本地,用作保存修改信息
                Dim newFile As New FileInfo(sf.FileName)
                Using stream = newFile.Create()
                    stream.Write(bytes, 0, bytes.Length)
                End Using
                ShowNormalMsg("已下载 运费导入模板")
            Catch ex As Exception
                ShowAlertMsg(ex.Message)
            End Try
        End If
    End Sub

    Private Sub DropDownButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DropDownButton2.Click
        DropDownButton2.ShowDropDown()
    End Sub

    ''' <summary>
    ''' Carrier-invoice check. It returns "" when the rows pass, otherwise the message of the first
    ''' failed rule. The rules, in order: all rows share GROUP_NAME, every UNIT_RATE_AP is nonzero,
    ''' and no CAR_ID already has AP_ID set in the database. rows must not be empty, because rows(0)
    ''' is read.
    ''' </summary>
    Private Function checkSupply(rows() As DataRow) As String
        Dim r1 = rows(0)
        For Each r In rows
            If r("GROUP_NAME").ToString <> r1("GROUP_NAME").ToString Then
                Return "承运人不相同（" & r("GROUP_NAME").ToString & " 和 " & r1("GROUP_NAME").ToString & "），不能同时生成承运商结算发票。"
            End If
        Next

        For Each r In rows
            ' Val of a blank or non-numeric value is 0, so a missing carrier rate fails here.
            If Val(r("UNIT_RATE_AP").ToString) = 0 Then
                Return "发现有下游开票金额为空，不能生成承运商结算发票。"
            End If
        Next


        ' CAR_IDs are batched into IN lists of at most 991 entries. A query runs when i passes 990
        ' or at the last row. For 2000 rows that gives batches of 991, 991 and 18.
        Dim i As Integer = 0
        Dim counter As Integer = 0
        Dim strID As String = ""
        Dim value As Double
        '检查该车架号是否已经结算过
        For Each r In rows
            i = i + 1
            counter = counter + 1
            strID = strID & "," & r("CAR_ID").ToString
            If i > 990 OrElse counter = rows.Length Then
                i = 0
                ' Drops the leading comma that the concatenation above always adds.
                strID = strID.Remove(0, 1)
                ' Checks the database rather than the loaded rows, so settlement done elsewhere
                ' since loading is still caught.
                value = Val(UIProxy.GetSingleValBySQL("SELECT COUNT(*) FROM IFM_PRE_LIST WHERE CAR_ID IN (" & strID & ") and AP_id is not null "))
                If value > 0 Then
                    Return "存在已结算的车架号，不能再次生成承运商结算发票。"
                End If
                strID = ""
            End If
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Customer-invoice check, with the same order and batching as checkSupply but on CUSTOMER,
    ''' UNIT_RATE and tax_id. It returns "" when the rows pass.
    ''' </summary>
    Private Function checkCustomerOne(rows() As DataRow) As String
        Dim r1 = rows(0)
        For Each r In rows
            If r("CUSTOMER").ToString <> r1("CUSTOMER").ToString Then
                Return "客户名称不相同（" & r("CUSTOMER").ToString & " 和 " & r1("CUSTOMER").ToString & "），不能同时生成结算发票。"
            End If
        Next

        For Each r In rows
            If Val(r("UNIT_RATE").ToString) = 0 Then
                Return "发现有开票金额为空，不能生成结算发票。"
            End If
        Next


        Dim i As Integer = 0
        Dim counter As Integer = 0
        Dim strID As String = ""
        Dim value As Double
        '检查该车架号是否已经结算过
        For Each r In rows
            i = i + 1
            counter = counter + 1
            strID = strID & "," & r("CAR_ID").ToString
            If i > 990 OrElse counter = rows.Length Then
                i = 0
                strID = strID.Remove(0, 1)
                value = Val(UIProxy.GetSingleValBySQL("SELECT COUNT(*) FROM IFM_PRE_LIST WHERE CAR_ID IN (" & strID & ") and tax_id is not null "))
                If value > 0 Then
                    Return "存在已结算的车架号，不能再次生成结算发票。"
                End If
                strID = ""
            End If
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Opens frmTaxEdit on the selected rows, in this order: block on unsaved changes (so the form
    ''' works on saved values), require a selection and loaded data, run checkCustomerOne, then ask
    ''' for confirmation.
    ''' </summary>
    Private Sub CButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccAr.Click
        If ds IsNot Nothing AndAlso ds.HasChanges Then
            ShowAlertMsg("数据有改变，请先保存，或者重新检索一下")
            Exit Sub
        End If

        Dim dr() As DataRow = CommonHelper.GetMultiSelectedDataRow(grdTrans)
        If dr Is Nothing Then
            Exit Sub
        ElseIf dr.Length = 0 Then
            Exit Sub
        End If

        If ds Is Nothing OrElse ds.Tables(0).Rows.Count <= 0 Then
            Exit Sub
        End If

        Dim ss As String
        ss = checkCustomerOne(dr)
        If ss <> "" Then
            ShowAlertMsg(ss)
            Exit Sub
        End If

        If MessageBox.Show("将当前已选中的所有小车生成上游结算发票，是否继续？", "提示", MessageBoxButtons.YesNo) <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        Dim fmTaxEdit1 = New frmTaxEdit
        fmTaxEdit1.rows = dr
        fmTaxEdit1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Exports the grid to Excel through CGridControl.ExportToExcel.
    ''' </summary>
    Private Sub BarButtonItem12_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem12.ItemClick
        Me.grdTrans.ExportToExcel()
    End Sub

    Private Sub BarButtonItem13_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem13.ItemClick
        ImpData()
    End Sub

    ''' <summary>
    ''' Applies freight values from an Excel sheet with a CAR_ID column. 运费收入 goes into UNIT_RATE of
    ''' the first loaded row with that CAR_ID and no TAX_ID. 供应商运费 goes into UNIT_RATE_AP of the
    ''' first such row with no AP_ID. counter counts fields, so one Excel row can add 2.
    ''' </summary>
    Private Sub ImpData()
        dtExcel = CommonHelper.GetExcelDataTable("1=1")
        If dtExcel Is Nothing Then
            Exit Sub
        End If
        Dim index = 0
        Dim counter = 0
        Dim prg = New WaitDialogForm("0/" & dtExcel.Rows.Count, "请稍后")

        Try
            For Each dr As DataRow In dtExcel.Rows
                index += 1
                prg.Caption = index.ToString & "/" & dtExcel.Rows.Count
                ' A freshly read sheet would normally have no deleted rows. The check just skips
                ' any that are marked deleted.
                If dr.RowState = DataRowState.Deleted Then Continue For
                Dim unit_value As Double
                Dim value As Double
                If dtExcel.Columns.Contains("CAR_ID") AndAlso dtExcel.Columns.Contains("运费收入") Then
                    ' Three conditions must hold: an uninvoiced row exists, Val is nonzero, and
                    ' the whole text parses as Double. "12abc" gives Val 12 but fails TryParse, so
                    ' it is skipped. The value written is Val, not the parsed number.
                    If ds.Tables(0).Select("CAR_ID='" & dr("CAR_ID").ToString.Trim & "' AND TAX_ID IS NULL").Length > 0 AndAlso Val(dr("运费收入").ToString) <> 0 AndAlso Double.TryParse(dr("运费收入").ToString, unit_value) Then
                        ds.Tables(0).Select("CAR_ID='" & dr("CAR_ID").ToString.Trim & "' AND TAX_ID IS NULL")(0)("UNIT_RATE") = Val(dr("运费收入").ToString)
                        counter += 1
                    End If
                End If

                If dtExcel.Columns.Contains("CAR_ID") AndAlso dtExcel.Columns.Contains("供应商运费") Then
                    If ds.Tables(0).Select("CAR_ID='" & dr("CAR_ID").ToString.Trim & "' AND AP_ID IS NULL").Length > 0 AndAlso Val(dr("供应商运费").ToString) <> 0 AndAlso Double.TryParse(dr("供应商运费").ToString, value) Then
                        ds.Tables(0).Select("CAR_ID='" & dr("CAR_ID").ToString.Trim & "' AND AP_ID IS NULL")(0)("UNIT_RATE_AP") = Val(dr("供应商运费").ToString)
                        counter += 1
                    End If
                End If
            Next
        Catch ex As Exception
            ShowAlertMsg(ex.Message)
        Finally
            ShowAlertMsg(counter.ToString & "条数据已导入(已加入结算的不会导入)")
            prg.Close()
            prg.Dispose()
        End Try


    End Sub


    ''' <summary>
    ''' Carrier counterpart of CButton1_Click_1. It uses checkSupply and opens frmApEdit on the
    ''' selected rows.
    ''' </summary>
    Private Sub CButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccAp.Click
        If ds IsNot Nothing AndAlso ds.HasChanges Then
            ShowAlertMsg("数据有改变，请先保存，或者重新检索一下")
            Exit Sub
        End If

        Dim dr() As DataRow = CommonHelper.GetMultiSelectedDataRow(grdTrans)
        If dr Is Nothing Then
            Exit Sub
        ElseIf dr.Length = 0 Then
            Exit Sub
        End If

        If ds Is Nothing OrElse ds.Tables(0).Rows.Count <= 0 Then
            Exit Sub
        End If

        Dim ss As String
        ss = checkSupply(dr)
        If ss <> "" Then
            ShowAlertMsg(ss)
            Exit Sub
        End If

        If MessageBox.Show("将当前已选中的所有小车生成下游结算发票，是否继续？", "提示", MessageBoxButtons.YesNo) <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        Dim fmApEdit1 = New frmApEdit
        fmApEdit1.rows = dr
        fmApEdit1.ShowDialog()
    End Sub



    ''' <summary>
    ''' Sets UNIT_RATE on the selected rows whose TAX_ID is empty. An empty editor (Nothing) writes
    ''' DBNull. Rows already invoiced are counted as skipped. Changes stay pending until the user
    ''' saves.
    ''' </summary>
    Private Sub btnEdtAr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdtAr.Click
        Dim rows() As DataRow = CommonHelper.GetMultiSelectedDataRow(grdTrans)
        If rows IsNot Nothing Then
            If rows.Length = 0 Then
                Exit Sub
            End If

            Dim fm = New frmValue
            fm.Text = "请录入运费收入"
            If fm.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim counter As Integer = 0
                Dim jump As Integer = 0
                For Each R In rows
                    If R("TAX_ID").ToString = "" Then
                        If fm.edtValue.EditValue Is Nothing Then
                            R("UNIT_RATE") = DBNull.Value
                        Else
                            R("UNIT_RATE") = fm.edtValue.EditValue
                        End If
                        counter += 1
                    Else
                        jump += 1
                    End If
                Next
                ShowAlertMsg("已写入" & counter.ToString & "条记录，跳过" & jump.ToString & "条记录（已结算就会跳过）,请点击保存")
            End If

        End If
    End Sub

    ''' <summary>
    ''' Updates loaded rows from Excel, matched by CAR_ID. For each grid column whose Caption is an
    ''' Excel header, the first matching Excel row's value is copied into the column's FieldName.
    ''' counter counts changed fields, not rows.
    ''' </summary>
    Private Sub CButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImpBC.Click
        If ds Is Nothing Then Exit Sub
        MessageBox.Show("系统将通过【CAR_ID】列 更新其余字段信息（已结算的运费不会被更新）")
        Dim dt As DataTable = CommonHelper.GetExcelDataTable("1=1")
        If dt Is Nothing Then
            Exit Sub
        End If

        If dt.Columns.Contains("CAR_ID") = False Then
            ShowAlertMsg("没有找到CAR_ID列，不能执行更新")
            Exit Sub
        End If

        Dim counter As Integer = 0

        For Each R As DataRow In ds.Tables("IFM_PRE_LIST").Rows
            If R.RowState <> DataRowState.Deleted Then
                If R("CAR_ID").ToString = "" Then
                    Continue For
                End If
                Dim dr() As DataRow = dt.Select("CAR_ID='" & R("CAR_ID").ToString & "'")
                If dr.Length = 0 Then
                    Continue For
                End If

                For Each col As DevExpress.XtraGrid.Columns.GridColumn In grvTrans.Columns
                    If dt.Columns.Contains(col.Caption) Then
                        Try
                            If col.FieldName = "UNIT_RATE" And R("TAX_ID").ToString <> "" Then
                                ' Inside the column loop, Continue For moves on to the next
                                ' column, so an invoiced rate is left as it is while the row's
                                ' other fields still update.
                                Continue For
                            End If

                            If col.FieldName = "UNIT_RATE_AP" And R("AP_ID").ToString <> "" Then
                                Continue For
                            End If

                            ' Blank Excel cells never clear an existing value.
                            If dr(0)(col.Caption).ToString <> "" Then
                                ' Values are compared as text, so 1500 against "1500" counts as
                                ' unchanged and is not rewritten.
                                If R(col.FieldName).ToString <> dr(0)(col.Caption).ToString Then
                                    R(col.FieldName) = dr(0)(col.Caption)
                                    counter += 1
                                End If
                            End If
                        Catch ex As Exception
                        End Try
                    End If
                Next
            End If
        Next

        MessageBox.Show("本次导入更新了 " & counter.ToString & " 个数据字段，请确认后点击保存")
    End Sub

    ''' <summary>
    ''' Carrier counterpart of btnEdtAr_Click. It writes UNIT_RATE_AP and skips rows that have an
    ''' AP_ID.
    ''' </summary>
    Private Sub btnEdtAp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdtAp.Click
        Dim rows() As DataRow = CommonHelper.GetMultiSelectedDataRow(grdTrans)
        If rows IsNot Nothing Then
            If rows.Length = 0 Then
                Exit Sub
            End If

            Dim fm = New frmValue
            fm.Text = "请录入承运商运费"
            If fm.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim counter As Integer = 0
                Dim jump As Integer = 0
                For Each R In rows
                    If R("AP_ID").ToString = "" Then
                        If fm.edtValue.EditValue Is Nothing Then
                            R("UNIT_RATE_AP") = DBNull.Value
                        Else
                            R("UNIT_RATE_AP") = fm.edtValue.EditValue
                        End If
                        counter += 1
                    Else
                        jump += 1
                    End If
                Next
                ShowAlertMsg("已写入" & counter.ToString & "条记录，跳过" & jump.ToString & "条记录（已结算就会跳过）,请点击保存")
            End If

        End If
    End Sub

    ''' <summary>
    ''' Copies SAN_AMOUNT into UNIT_RATE only for rows with empty UNIT_RATE, no TAX_ID and a
    ''' non-empty SAN_AMOUNT. Only Yes proceeds, and both No and Cancel exit.
    ''' </summary>
    Private Sub BarButtonItem9_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem9.ItemClick
        If ds Is Nothing Then Exit Sub
        If MessageBox.Show("将当前界面的所有散车运费写入运费收入项？(已有运费或已结算的将不会被覆盖)", "提示", MessageBoxButtons.YesNoCancel) <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If
        For Each dr As DataRow In ds.Tables("IFM_PRE_LIST").Rows
            If dr.RowState <> DataRowState.Deleted Then
                If dr("UNIT_RATE").ToString <> "" Then
                    Continue For
                End If
                If dr("TAX_ID").ToString <> "" Then
                    Continue For
                End If
                If dr("SAN_AMOUNT").ToString = "" Then
                    Continue For
                End If
                dr("UNIT_RATE") = dr("SAN_AMOUNT")

            End If
        Next
        ShowNormalMsg("已写入，请确认后保存")
    End Sub

    ''' <summary>
    ''' When the config is ON in any letter case, opens a non-modal frmFenTrans for the focused row.
    ''' It passes VIN_ID, or CAR_ID when VIN_ID is empty.
    ''' </summary>
    Private Sub grdTrans_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdTrans.DoubleClick
        If b_fen.ToUpper = "ON" Then
            Dim dr = CommonHelper.GetSelectDataRow(grdTrans)
            If dr Is Nothing Then
                Exit Sub
            End If
            Dim fm = New frmFenTrans
            If dr("VIN_ID").ToString = "" Then
                fm.vinid = dr("CAR_ID").ToString
            Else
                fm.vinid = dr("VIN_ID").ToString
            End If

            fm.Show()
        End If
    End Sub


End Class
