' Makes new loose-car order rows from the row selected in grdList, either one plain copy or a
' batch. A batch can also clone the source's child segment rows into ds2. The file also
' batch-writes ZAITU_NO and saves ds and then ds2, and on a failed save dumps unsaved added rows
' to XML, which can later be reloaded into the grid. The shared class state is ds (table 0 bound
' to grdList), ds2 (table IFM_PRE_LIST for segments), currID and groupBy. Rows added by the copy
' handlers exist only in memory until a save such as CButton11_Click sends ds.GetChanges.
Imports QUANEREL.Common
Imports TMS.GUI.LogixConnector
Imports TMS.GUI.Control.Util
Imports DevExpress.XtraGrid.Views.Grid
Imports TMS.Model
Imports QUANEREL.Report

Partial Public Class ucSan
    Inherits TMS.GUI.Control.CUserControl

    '20230703 对已关结的无在途号的单子，保存时保存到文件，提供加载方法
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Nothing is copied when no row is selected. The new row gets a fresh key and the current
        ' user, then takes its customer, route, pricing and driver fields from the selected row.
        ' The server times put into PLAN_DATE and ORDER_DATE are overwritten below by the source
        ' row's values, so only CREATE_DATE keeps the server time.
        Dim drCur As DataRow = GetSelectDataRow(grdList)
        If drCur Is Nothing Then Exit Sub
        Dim dr As DataRow = ds.Tables(0).NewRow
        dr("CAR_ID") = UIProxy.GetPKID
        ' VIN_ID reuses the new CAR_ID, and segment rows made in LinkLabel4_LinkClicked point
        ' their VIN_ID and PARENT_ID at this value.
        dr("VIN_ID") = dr("CAR_ID")
        dr("CREATE_BY") = UserInfo.userName
        dr("TRANS_BY") = UserInfo.userName
        dr("SALES") = UserInfo.userName
        dr("CREATE_DATE") = UIProxy.GetAppServerDateTime
        dr("PLAN_DATE") = UIProxy.GetAppServerDateTime
        dr("ORDER_DATE") = UIProxy.GetAppServerDateTime
        ' B_SAN = 1 is the flag that RefreshGroup and the price-history query filter on, so
        ' without it the new row would not show in those lists.
        dr("B_SAN") = 1
        dr("CUSTOMER") = drCur("CUSTOMER")
        dr("BRAND") = drCur("BRAND")
        dr("CAR_MODEL") = drCur("CAR_MODEL")
        dr("POL") = drCur("POL")
        dr("FROM_CITY") = drCur("FROM_CITY")
        dr("DEL") = drCur("DEL")
        dr("TO_CITY") = drCur("TO_CITY")
        dr("PLAN_DATE") = drCur("PLAN_DATE")
        dr("ORDER_DATE") = drCur("ORDER_DATE")
        dr("SK_TYPE") = drCur("SK_TYPE")
        dr("UNIT_RATE") = drCur("UNIT_RATE")
        dr("BX_AMOUNT") = drCur("BX_AMOUNT")
        dr("UNIT_RATE_AP") = drCur("UNIT_RATE_AP")
        dr("SP_REMARK") = drCur("SP_REMARK")
        dr("OTHER_AMOUNT") = drCur("OTHER_AMOUNT")
        dr("JC_REMARK") = drCur("JC_REMARK")
        dr("CON_NAME") = drCur("CON_NAME")
        dr("KEYS") = drCur("KEYS")
        dr("B_HS") = drCur("B_HS")
        dr("CAR_PRICE") = drCur("CAR_PRICE")
        dr("OTHER_REMARK") = drCur("OTHER_REMARK")
        dr("B_KP") = drCur("B_KP")
        dr("KP_RATE") = drCur("KP_RATE")
        dr("KP_TYPE") = drCur("KP_TYPE")
        dr("DB_DRIVER") = drCur("DB_DRIVER")
        dr("PRE_DRIVER") = drCur("PRE_DRIVER")
        ' The row is only added to the in-memory table. This handler makes no save call.
        ds.Tables(0).Rows.Add(dr)
    End Sub

    Public Sub RefreshGroup()
        Dim dt As DataTable
        Dim whereString As String = ""
        ' An empty groupBy means no creator filter. Otherwise single quotes are doubled before
        ' being placed in the literal, so a'b becomes 'a''b'.
        If groupBy = "" Then
            whereString = ""
        Else
            whereString = " and create_by ='" & Replace(groupBy, "'", "''") & "' "
        End If
        ' Counts top-level rows (parent_id is null) from the last 30 days, grouped by month-day
        ' text. car_num is the row count and wwj counts rows whose fjzt is not the finished value,
        ' so 5 rows with 2 finished give car_num 5, wwj 3. The order by resolves to the MM-dd text
        ' alias, so days sort as strings descending.
        Dim SqlStr As String = "select " & _
                               "to_char(create_date,'MM-dd') create_date," & _
                               "count(*) car_num," & _
                               "sum(case when fjzt = '完结' then 0 else 1 end) wwj " & _
                               "from ifm_pre_list   " & _
                               " where create_date+30>sysdate " & whereString & " and b_san = 1 and parent_id is null  " & _
                               " group by to_char(create_date,'MM-dd') " & _
                               " order by create_date desc "
        dt = (GetDataBySql(SqlStr, "t")).Tables(0)
        grdNum.DataSource = dt
    End Sub
    Private Sub CButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton7.Click
        Dim drCur As DataRow = GetSelectDataRow(grdList)
        If drCur Is Nothing Then Exit Sub

        ' The button caption doubles as the toggle state: the hide caption means the grid is
        ' showing, so one click hides it and returns before any query runs.
        If CButton7.Text = "隐藏历史运价" Then
            CButton7.Text = "显示历史运价"
            grdPrice.Visible = False
            Exit Sub
        End If

        CButton7.Text = "隐藏历史运价"
        grdPrice.Visible = True
        Dim dsAll As DataSet
        ' History for the same POL/DEL pair is read from the edit boxes, not from drCur. Rows
        ' without a unit_rate and the selected car itself (by CAR_ID) are excluded, newest order
        ' first.
        dsAll = GetDataBySql("SELECT ORDER_DATE,VIN,CAR_MODEL,UNIT_RATE FROM IFM_PRE_LIST WHERE B_SAN = 1 AND POL = '" & Replace(edtPol.Text, "'", "''") & "' and DEL = '" & Replace(edtDel.Text, "'", "''") & "' and parent_id is null   and  unit_rate is not null and car_id <>" & drCur("CAR_ID").ToString & "  order by order_date desc", "t")
        grdPrice.DataSource = dsAll.Tables(0)

    End Sub

    ''' <summary>
    ''' Applies one entered value to ZAITU_NO on every selected row, then saves. Cancelling the
    ''' dialog or selecting nothing changes nothing.
    ''' </summary>
    Private Sub CButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton11.Click
        Dim dr As DataRow()
        Dim frm As frmValue
        dr = GetMultiSelectedDataRow(grdList)
        If dr Is Nothing Then Exit Sub
        If dr.Length = 0 Then Exit Sub
        frm = New frmValue
        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            For Each row As DataRow In dr
                row("ZAITU_NO") = frm.edtValue.Text
            Next
            LogHelper.SaveChargeLog(ds, "订单管理-散车在途")
            ' ds is sent first, and ds2 is sent only if that succeeds. AcceptChanges after each
            ' success stops the same rows from being sent again. If ds2 then fails, ds stays
            ' committed and only a warning is shown.
            If UIProxy.UpdateDataSet(ds.GetChanges) Then
                SaveLog()
                ds.AcceptChanges()
                If UIProxy.UpdateDataSet(ds2) Then
                    ds2.AcceptChanges()
                    ShowAlert("保存成功")
                Else
                    MessageBox.Show("请注意，分段数据保存失败！")
                End If
            Else
                ' On failure a copy of ds is walked from the last index down, so removing a row
                ' never shifts rows not yet visited. Only Added rows are kept, since those exist
                ' nowhere else. The file name is the user name followed by yyyyMMdd_HHmmss, which
                ' is the folder LinkLabel5_LinkClicked opens by default.
                Dim dsErr As System.Data.DataSet = ds.Copy
                For i As Integer = dsErr.Tables(0).Rows.Count - 1 To 0 Step -1
                    If dsErr.Tables(0).Rows(i).RowState <> DataRowState.Added Then
                        dsErr.Tables(0).Rows.Remove(dsErr.Tables(0).Rows(i))
                    End If
                Next
                If dsErr.Tables(0).Rows.Count > 0 Then
                    Dim filePath As String = System.IO.Path.Combine(Application.StartupPath & "\散车保存备份", UserInfo.userName & DateTime.Now.ToString("yyyyMMdd_HHmmss") & ".xml")
                    SaveDataSetToFile(dsErr, filePath)
                End If
                MessageBox.Show("请注意，保存失败！请检查录入字段是否有超长，修改的数据如果已被其他同事更改，也会保存失败，可刷新后重新修改；如有新增数据可先导出excel，重新进入模块后重试")
            End If
        End If
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        RefreshGroup()
    End Sub

    Private Sub CButtonEdit1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles CButtonEdit1.ButtonClick
        ' Button kind 3 fills in the fixed damage text and kind 2 clears the field. Any other kind
        ' leaves the text unchanged.
        If e.Button.Kind = CType(3, DevExpress.XtraEditors.Controls.ButtonPredefines) Then
            CButtonEdit1.Text = "发现质损"
        ElseIf e.Button.Kind = CType(2, DevExpress.XtraEditors.Controls.ButtonPredefines) Then
            CButtonEdit1.Text = ""
        End If
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        Dim drCur As DataRow = GetSelectDataRow(grdList)
        If drCur Is Nothing Then Exit Sub
        ' currID is stored on the class so the segment query below can look up children of the
        ' source row.
        currID = drCur("CAR_ID").ToString()
        Dim frm As New frmMutiCopy
        frm.edtVinOri.Text = drCur("VIN").ToString()
        frm.edtCustomer.Text = drCur("CUSTOMER").ToString()
        frm.edtBrand.Text = drCur("CAR_MODEL").ToString()
        If frm.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        ' The caption starts at 0/N, where N is the requested count text.
        Dim wd As New DevExpress.Utils.WaitDialogForm("0/" & frm.edtCarNum.Text, "请稍后")
        Try
            Dim dsFen As New DataSet
            ' The source's segments are fetched once, before the loop, and reused for every copy.
            If frm.chkFen.Checked Then
                dsFen = UIProxy.GetDataSet("IFM_PRE_LIST", " and PARENT_ID=" & currID)
            End If

            Dim i As Integer
            ' Val turns the count text into a number, so non-numeric text gives 0 and no rows. The
            ' i-th VIN is the i-th line of edtVin split on carriage return, trimmed to drop the
            ' line feed. If there are fewer lines than the count, indexing throws into the Catch
            ' below, and rows added before that remain in ds.
            For i = 0 To Val((frm.edtCarNum.Text)) - 1
                Dim dr As DataRow
                dr = ds.Tables(0).NewRow
                dr("CAR_ID") = UIProxy.GetPKID
                dr("VIN_ID") = dr("CAR_ID")
                dr("CREATE_BY") = UserInfo.userName
                dr("TRANS_BY") = UserInfo.userName
                dr("SALES") = UserInfo.userName
                dr("CREATE_DATE") = UIProxy.GetAppServerDateTime
                dr("PLAN_DATE") = UIProxy.GetAppServerDateTime
                dr("ORDER_DATE") = UIProxy.GetAppServerDateTime
                dr("B_SAN") = 1
                dr("VIN") = frm.edtVin.Text.Trim.Split(Chr(13))(i).ToString().Trim()
                dr("CUSTOMER") = drCur("CUSTOMER")
                dr("BRAND") = drCur("BRAND")
                dr("CAR_MODEL") = drCur("CAR_MODEL")
                dr("POL") = drCur("POL")
                dr("FROM_CITY") = drCur("FROM_CITY")
                dr("DEL") = drCur("DEL")
                dr("TO_CITY") = drCur("TO_CITY")
                dr("PLAN_DATE") = drCur("PLAN_DATE")
                dr("ORDER_DATE") = drCur("ORDER_DATE")
                dr("SK_TYPE") = drCur("SK_TYPE")
                dr("UNIT_RATE") = drCur("UNIT_RATE")
                dr("BX_AMOUNT") = drCur("BX_AMOUNT")
                dr("UNIT_RATE_AP") = drCur("UNIT_RATE_AP")
                dr("SP_REMARK") = drCur("SP_REMARK")
                dr("OTHER_AMOUNT") = drCur("OTHER_AMOUNT")
                dr("JC_REMARK") = drCur("JC_REMARK")
                dr("KEYS") = drCur("KEYS")
                dr("CON_NAME") = drCur("CON_NAME")
                dr("B_HS") = drCur("B_HS")
                dr("CAR_PRICE") = drCur("CAR_PRICE")
                dr("OTHER_REMARK") = drCur("OTHER_REMARK")
                dr("B_KP") = drCur("B_KP")
                dr("KP_RATE") = drCur("KP_RATE")
                dr("KP_TYPE") = drCur("KP_TYPE")
                dr("DB_DRIVER") = drCur("DB_DRIVER")
                dr("PRE_DRIVER") = drCur("PRE_DRIVER")
                ds.Tables(0).Rows.Add(dr)
                ' The caption shows i before it advances, so the last pass reads N-1/N.
                wd.Caption = i.ToString & "/" & frm.edtCarNum.Text
                If frm.chkFen.Checked Then
                    For Each drFen As DataRow In dsFen.Tables(0).Rows
                        ' Each source segment becomes a child row with its own new CAR_ID, and
                        ' with PARENT_ID and VIN_ID set to the new parent's CAR_ID. SEQ_NO, route,
                        ' brand and payable rate come from the segment, VIN, dates and model from
                        ' the new parent, and CUSTOMER from the GmConfig setting.
                        Dim drNew As DataRow = ds2.Tables("IFM_PRE_LIST").NewRow
                        drNew("VIN_ID") = dr("CAR_ID")
                        drNew("CAR_ID") = UIProxy.GetPKID
                        drNew("PARENT_ID") = dr("CAR_ID")
                        drNew("SEQ_NO") = drFen("SEQ_NO")
                        drNew("POL") = drFen("POL")
                        drNew("DEL") = drFen("DEL")
                        drNew("BRAND") = drFen("BRAND")
                        drNew("UNIT_RATE_AP") = drFen("UNIT_RATE_AP")

                        drNew("VIN") = dr("VIN")
                        drNew("ORDER_DATE") = dr("ORDER_DATE")
                        drNew("PLAN_DATE") = dr("PLAN_DATE")
                        drNew("B_SAN") = dr("B_SAN")
                        drNew("CAR_MODEL") = dr("CAR_MODEL")
                        drNew("CUSTOMER") = GetGmConfig(GmConfig.CUS_JIAJU)
                        drNew("CREATE_BY") = UserInfo.userName
                        drNew("TRANS_BY") = UserInfo.userName
                        drNew("CREATE_DATE") = UIProxy.GetAppServerDateTime

                        ds2.Tables("IFM_PRE_LIST").Rows.Add(drNew)
                    Next
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Finally closes the wait dialog whether the loop completed or threw.
            wd.Close()
            wd.Dispose()
        End Try
    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        Dim drCur As DataRow = GetSelectDataRow(grdList)
        If drCur Is Nothing Then Exit Sub
        Dim sqlTpl As String
        ' The SQL is a template stored in grid_biz_type. Its [CAR_ID] placeholder is replaced by
        ' the selected row's key, and the single value it returns goes to the clipboard. An empty
        ' template or empty result exits without any message.
        sqlTpl = UIProxy.GetSingleValBySQL("SELECT BIZ_SQL FROM grid_biz_type WHERE BIZ_TYPE ='散车复制剪贴板'")
        If String.IsNullOrEmpty(sqlTpl) Then Exit Sub
        sqlTpl = sqlTpl.Replace("[CAR_ID]", drCur("CAR_ID").ToString())
        Dim val As String = UIProxy.GetSingleValBySQL(sqlTpl)
        If String.IsNullOrEmpty(val) Then Exit Sub
        Clipboard.SetText(val)
        AlertControl1.Show(ParentForm, "提示", "已复制到剪贴板")
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        Using ofd As New OpenFileDialog()
            ofd.Title = "请选择 DataSet XML 文件"
            ofd.Filter = "XML 文件 (*.xml)|*.xml|所有文件 (*.*)|*.*"
            ofd.FilterIndex = 1
            ofd.InitialDirectory = Application.StartupPath & "\散车保存备份" ' 设置默认初始目录
            If ofd.ShowDialog() = DialogResult.OK Then
                Dim filePath As String = ofd.FileName
                ' LoadDataSetFromFile has already shown its own message when it returns Nothing,
                ' so this branch adds a second warning in that case.
                Dim loadedDs = LoadDataSetFromFile(filePath)

                If loadedDs IsNot Nothing AndAlso loadedDs.Tables.Count > 0 Then
                    ' Rebinding the grid and replacing ds means later saves work on the loaded
                    ' rows. ds2 is left as it was.
                    grdList.DataSource = loadedDs.Tables(0)
                    ds = loadedDs
                    MessageBox.Show("加载成功", "成功", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    MessageBox.Show("数据为空或文件错误，请检查文件内容。", "提示", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            End If
        End Using


    End Sub

    ''' <summary>
    ''' Returns Nothing after showing a message when the file is missing or reading fails, so
    ''' callers must test for Nothing. The local ds shadows the class field, which this function
    ''' never touches.
    ''' </summary>
    Public Function LoadDataSetFromFile(ByVal filePath As String) As DataSet
        Dim ds As New DataSet()
        Try
            ' 检查文件是否存在
            If (Not System.IO.File.Exists(filePath)) Then
                MessageBox.Show("文件不存在！", "错误", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return Nothing
            End If

            ' 加载DataSet从文件
            Dim settings As New System.Xml.XmlReaderSettings()
            ' Prohibiting DTDs and clearing the resolver stops the reader from processing DTDs or
            ' fetching external resources while loading the file.
            settings.DtdProcessing = System.Xml.DtdProcessing.Prohibit
            settings.XmlResolver = Nothing
            Using reader As System.Xml.XmlReader = System.Xml.XmlReader.Create(filePath, settings)
                ' ReadSchema applies any schema written inline with the data, so tables and column
                ' types are rebuilt from the file before its rows are loaded.
                ds.ReadXml(reader, XmlReadMode.ReadSchema)
            End Using
            Return ds

        Catch ex As Exception
            ' 处理加载错误
            MessageBox.Show("加载失败：" & ex.Message, "异常", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return Nothing
        End Try
    End Function
End Class
