Imports System.IO
Imports System.Text
Imports System.Web
Partial Public Class frmGridSetting
    Inherits TMS.GUI.Control.CBaseForm

    Private Sub CSearchButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSearchButton1.Click

        ' Reloads every GRID_BIZ_TYPE row into ds, ordered by BIZ_TYPE. The condition 1=1 is
        ' always true, so only the ORDER BY shapes the result. CSaveButton2 later writes back
        ' changes from this same ds.
        ds = TMS.GUI.LogixConnector.UIProxy.GetDataSet("GRID_BIZ_TYPE", " and 1=1 order by BIZ_TYPE")
        grdData.DataSource = ds.Tables(0)
    End Sub


    Private Sub CSearchButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSearchButton2.Click
        ' Replaces ds2 with a fresh GRID_ORI load. CAddButton1, CDeleteButton1 and CSaveButton1
        ' all work on whatever ds2 this search last loaded, so any unsaved edits in the old ds2
        ' are lost.
        ds2 = TMS.GUI.LogixConnector.UIProxy.GetDataSet("GRID_ORI", " AND 1=1 ORDER BY ORI_ID")
        grdData2.DataSource = ds2.Tables(0)
    End Sub

    Private Sub CAddButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAddButton1.Click
        Dim dr As DataRow
        dr = ds2.Tables(0).NewRow
        ' The key is taken from GetPKID as soon as the row is added. CSaveButton1 still fills
        ' ORI_ID on added rows whose ORI_ID is empty.
        dr("ORI_ID") = TMS.GUI.LogixConnector.UIProxy.GetPKID
        ds2.Tables(0).Rows.Add(dr)

    End Sub

    Private Sub CDeleteButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CDeleteButton1.Click
        Dim row As DataRow = GetSelectDataRow(grdData2)
        If row Is Nothing Then Exit Sub
        ' This only marks the row as deleted, and the database delete happens when CSaveButton1
        ' saves. A row that was added and never saved is removed outright instead.
        row.Delete()
    End Sub

    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        For Each dr As DataRow In ds2.Tables(0).Rows
            ' Fields of a Deleted row can't be read in their current version, so these rows are
            ' skipped before ORI_ID is touched.
            If dr.RowState = DataRowState.Deleted Then
                Continue For
            End If
            If dr.RowState = DataRowState.Added AndAlso dr("ORI_ID").ToString = "" Then
                dr("ORI_ID") = TMS.GUI.LogixConnector.UIProxy.GetPKID
            End If
        Next
        If TMS.GUI.LogixConnector.UIProxy.UpdateDataSet(ds2) Then
            ' Changes are accepted only when the update reports success, so after a failed save
            ' the pending rows stay marked and a second save sends them again.
            ds2.AcceptChanges()
            Me.AlertControl1.Show(Me, "", "已保存")

        End If
    End Sub

    Private Sub CSaveButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton2.Click
        ' Follows the same save-then-accept pattern for the GRID_BIZ_TYPE rows loaded by
        ' CSearchButton1.
        If TMS.GUI.LogixConnector.UIProxy.UpdateDataSet(ds) Then
            ds.AcceptChanges()
            Me.AlertControl1.Show(Me, "", "已保存")

        End If
    End Sub

    Private Sub frmGridSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim s As String = GetGmConfig(GmConfig.客户名称)

        ' The title starts with the configured customer name.
        Me.Text = s & " - 建模高级设置"
        initControl()
    End Sub
    Public Sub initControl()
        ' Clearing first lets Load and LinkLabel1 both rebuild the list without duplicating items.
        edtTableName.Properties.Items.Clear()

        With edtTableName.Properties.Items
            .AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() _
                        {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("小车信息表", "IFM_PRE_LIST", -1), _
                         New DevExpress.XtraEditors.Controls.ImageComboBoxItem("派车单主表", "IFM_JOB_TRANS", -1), _
                         New DevExpress.XtraEditors.Controls.ImageComboBoxItem("派车单线路表", "IFM_TRANS_LINE", -1), _
                         New DevExpress.XtraEditors.Controls.ImageComboBoxItem("在途表", "IFM_CAR_ONLINE2", -1), _
                         New DevExpress.XtraEditors.Controls.ImageComboBoxItem("司机信息表", "S_DRIVER", -1), _
                         New DevExpress.XtraEditors.Controls.ImageComboBoxItem("车辆人员信息表", "IFM_TRUCK_DRIVER", -1), _
                         New DevExpress.XtraEditors.Controls.ImageComboBoxItem("车辆基础信息", "S_TRUCK", -1), _
                         New DevExpress.XtraEditors.Controls.ImageComboBoxItem("质损", "IFM_DAMAGE", -1), _
                         New DevExpress.XtraEditors.Controls.ImageComboBoxItem("车辆报销", "S_TRUCK_EXPENSE", -1)})

        End With
        Dim dt As DataTable = TMS.GUI.LogixConnector.UIProxy.GetDataSet("GRID_NEW_TABLE", " AND 1=1 ").Tables(0)
        For Each row As DataRow In dt.Rows
            ' Each custom table from GRID_NEW_TABLE gets the value "ZD_" plus TABLE_NAME, because
            ' CSaveButton4 creates the physical table under that name. For example, TABLE_NAME
            ' ORDERS becomes ZD_ORDERS, which matches FIELD_TABLE in GRID_NEW_FIELD.
            edtTableName.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem(row("TABLE_CNAME").ToString, "ZD_" & row("TABLE_NAME").ToString, -1))

        Next
    End Sub

    Private Sub CSaveButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton3.Click
        ' Saves the GRID_APP rows loaded by CSearchButton3, accepting them only on success.
        If TMS.GUI.LogixConnector.UIProxy.UpdateDataSet(ds3) Then
            ds3.AcceptChanges()
            Me.AlertControl1.Show(Me, "", "已保存")

        End If
    End Sub

    Private Sub CSearchButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSearchButton3.Click

        ds3 = TMS.GUI.LogixConnector.UIProxy.GetDataSet("GRID_APP", " AND 1=1 ")
        grdData3.DataSource = ds3.Tables(0)
    End Sub

    Private Sub CDeleteButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CDeleteButton2.Click
        Dim row As DataRow = GetSelectDataRow(grdData4)
        If row Is Nothing Then Exit Sub
        ' Deleting a field takes effect at once, without the field save button. The column is
        ' dropped, the metadata row is removed, and the grid row is then detached.
        If MessageBox.Show("确定要删除字段" & row("FIELD_CODE").ToString & " ? ", "提示", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            ' A FIELD_CODE that fails IsPlainName skips the column drop, but its metadata row is
            ' still deleted below.
            If IsPlainName(row("FIELD_CODE").ToString) Then
                TMS.GUI.LogixConnector.UIProxy.ExeSql("alter table " & row("FIELD_TABLE").ToString & " drop column " & row("FIELD_CODE").ToString & "")
            End If
            ' FIELD_ID is put into the statement without quotes, as a number.
            TMS.GUI.LogixConnector.UIProxy.ExeSql("DELETE FROM GRID_NEW_FIELD WHERE FIELD_ID= " & row("FIELD_ID").ToString)
            row.Delete()
            ' Accepting a Deleted row detaches it from ds4. As a result, btnNewConfirm and
            ' UpdateDataSet(ds4) never see it and never issue a second delete.
            row.AcceptChanges()
            Me.AlertControl1.Show(Me, "", "已保存")

        End If
    End Sub


    Private Sub CSearchButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSearchButton4.Click
        loadFieldtable()
    End Sub
    Private Sub loadFieldtable()

        ' With no table chosen, every field definition is listed. Either branch replaces ds4, so
        ' unsaved field edits are discarded. The search button and the combo's
        ' SelectedIndexChanged both call this.
        If edtTableName.EditValue Is Nothing Then
            ds4 = TMS.GUI.LogixConnector.UIProxy.GetDataSet("GRID_NEW_FIELD", " AND 1=1 ")
        Else
            ' Quotes are doubled inside the literal. For example, the value ZD_ORDERS gives the
            ' condition " AND FIELD_TABLE='ZD_ORDERS'".
            ds4 = TMS.GUI.LogixConnector.UIProxy.GetDataSet("GRID_NEW_FIELD", " AND FIELD_TABLE='" & edtTableName.EditValue.ToString.Replace("'", "''") & "'")

        End If
        grdData4.DataSource = ds4.Tables(0)
    End Sub

    Private Sub CAddButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAddButton2.Click
        Dim dr As DataRow
        dr = ds4.Tables(0).NewRow
        dr("FIELD_ID") = TMS.GUI.LogixConnector.UIProxy.GetPKID
        ' The new field belongs to the table currently chosen in the combo, and its type starts as
        ' varchar2.
        dr("FIELD_TABLE") = edtTableName.EditValue
        dr("FIELD_TYPE") = "varchar2"
        ds4.Tables(0).Rows.Add(dr)


    End Sub

    Private Sub btnNewConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewConfirm.Click
        ' The first pass checks every added or modified row before any DDL runs. One invalid row
        ' therefore stops the whole save while the schema is still untouched. For example,
        ' FIELD_CODE "MY COL" fails because the space does not match ^[\w$]+$.
        For Each dr As DataRow In ds4.Tables(0).Rows
            If (dr.RowState = DataRowState.Added OrElse dr.RowState = DataRowState.Modified) AndAlso Not (IsPlainName(dr("FIELD_CODE").ToString) AndAlso IsPlainName(dr("FIELD_TYPE").ToString)) Then
                MessageBox.Show("字段无效: " & dr("FIELD_CODE").ToString & " " & dr("FIELD_TYPE").ToString)
                Exit Sub
            End If
        Next
        ' The second pass runs DDL row by row, and only afterwards saves the metadata through
        ' UpdateDataSet.
        For Each dr As DataRow In ds4.Tables(0).Rows
            If dr.RowState = DataRowState.Added Then

                ' DATE takes no length, while other types get FIELD_LENGTH in parentheses. For
                ' example, varchar2 with length 50 gives "alter table T add C varchar2(50)".
                If Not dr("FIELD_TYPE").ToString.ToUpper = "DATE" Then
                    TMS.GUI.LogixConnector.UIProxy.ExeSql("alter table " & dr("FIELD_TABLE").ToString & " add " & dr("FIELD_CODE").ToString & " " & dr("FIELD_TYPE").ToString & "(" & dr("FIELD_LENGTH").ToString & ")")

                Else
                    TMS.GUI.LogixConnector.UIProxy.ExeSql("alter table " & dr("FIELD_TABLE").ToString & " add " & dr("FIELD_CODE").ToString & " " & dr("FIELD_TYPE").ToString)

                End If
                ' The column comment stores FIELD_NAME, with single quotes doubled.
                TMS.GUI.LogixConnector.UIProxy.ExeSql("comment on column " & dr("FIELD_TABLE").ToString & "." & dr("FIELD_CODE").ToString & "  is '" & dr("FIELD_NAME").ToString.Replace("'", "''") & "'")

                Dim stm As String = ""
                ' The nine built-in table names map to fixed display names.
                If dr("FIELD_TABLE").ToString.ToUpper = "IFM_PRE_LIST" Then
                    stm = "小车信息表"
                ElseIf dr("FIELD_TABLE").ToString.ToUpper = "IFM_JOB_TRANS" Then
                    stm = "派车单表"
                ElseIf dr("FIELD_TABLE").ToString.ToUpper = "IFM_TRANS_LINE" Then
                    stm = "派车单线路表"
                ElseIf dr("FIELD_TABLE").ToString.ToUpper = "IFM_CAR_ONLINE2" Then
                    stm = "在途表"
                ElseIf dr("FIELD_TABLE").ToString.ToUpper = "S_DRIVER" Then
                    stm = "司机表"
                ElseIf dr("FIELD_TABLE").ToString.ToUpper = "S_TRUCK" Then
                    stm = "车辆基础信息"
                ElseIf dr("FIELD_TABLE").ToString.ToUpper = "IFM_DAMAGE" Then
                    stm = "质损"
                ElseIf dr("FIELD_TABLE").ToString.ToUpper = "S_TRUCK_EXPENSE" Then
                    stm = "车队报销"
                ElseIf dr("FIELD_TABLE").ToString.ToUpper = "IFM_TRUCK_DRIVER" Then
                    stm = "车辆人员信息表"
                Else
                    ' Any other table is taken to be a custom ZD_ table. Remove(0, 3) strips the
                    ' prefix so TABLE_CNAME can be looked up by the bare name, so ZD_ORDERS is
                    ' looked up as ORDERS.
                    stm = TMS.GUI.LogixConnector.UIProxy.GetSingleValBySQL("select table_cname from grid_new_table where table_name = '" & dr("FIELD_TABLE").ToString.ToUpper.Remove(0, 3).Replace("'", "''") & "'")

                End If

                Dim stm2 As String = ""
                ' This maps the type to a display label. A type other than VARCHAR2, NUMBER or
                ' DATE leaves stm2 empty.
                If dr("FIELD_TYPE").ToString.ToUpper = "VARCHAR2" Then
                    stm2 = "文本"
                ElseIf dr("FIELD_TYPE").ToString.ToUpper = "NUMBER" Then
                    stm2 = "小数"
                ElseIf dr("FIELD_TYPE").ToString.ToUpper = "DATE" Then
                    stm2 = "日期"
                End If
                ' Registers the new column in GRID_ORI, using the pk_id sequence for the key. The
                ' values are positional, so their order must follow GRID_ORI's column order.
                TMS.GUI.LogixConnector.UIProxy.ExeSql("insert into grid_ori values(pk_id.nextval,'" & dr("FIELD_NAME").ToString.Replace("'", "''") & "','" & stm.Replace("'", "''") & "','" & dr("FIELD_CODE").ToString.Replace("'", "''") & "','" & stm2 & "','自定义-" & dr("FIELD_NAME").ToString.Replace("'", "''") & "')")


            ElseIf dr.RowState = DataRowState.Modified Then
                ' The rename runs first, so the modify and comment statements below can already
                ' use the new FIELD_CODE.
                If dr("FIELD_CODE").ToString <> dr("FIELD_CODE", DataRowVersion.Original).ToString Then
                    TMS.GUI.LogixConnector.UIProxy.ExeSql("alter table " & dr("FIELD_TABLE").ToString & " rename column " & dr("FIELD_CODE", DataRowVersion.Original).ToString & " to " & dr("FIELD_CODE").ToString)
                End If

                ' A change to either type or length re-issues the column type, with the same
                ' DATE-without-length rule as for adds.
                If dr("FIELD_TYPE").ToString <> dr("FIELD_TYPE", DataRowVersion.Original).ToString OrElse dr("FIELD_LENGTH").ToString <> dr("FIELD_LENGTH", DataRowVersion.Original).ToString Then
                    If dr("FIELD_TYPE").ToString.ToUpper = "DATE" Then
                        TMS.GUI.LogixConnector.UIProxy.ExeSql("alter table " & dr("FIELD_TABLE").ToString & " modify " & dr("FIELD_CODE").ToString & " " & dr("FIELD_TYPE").ToString)
                    Else
                        TMS.GUI.LogixConnector.UIProxy.ExeSql("alter table " & dr("FIELD_TABLE").ToString & " modify " & dr("FIELD_CODE").ToString & " " & dr("FIELD_TYPE").ToString & "(" & dr("FIELD_LENGTH").ToString & ")")
                    End If

                End If

                If dr("FIELD_NAME").ToString <> dr("FIELD_NAME", DataRowVersion.Original).ToString Then
                    TMS.GUI.LogixConnector.UIProxy.ExeSql("comment on column " & dr("FIELD_TABLE").ToString & "." & dr("FIELD_CODE").ToString & "  is '" & dr("FIELD_NAME").ToString.Replace("'", "''") & "'")
                End If


            ElseIf dr.RowState = DataRowState.Deleted Then
                ' A Deleted row exposes only its Original version, so the table and column names
                ' are read from there.
                TMS.GUI.LogixConnector.UIProxy.ExeSql("alter table " & dr("FIELD_TABLE", DataRowVersion.Original).ToString & " drop column " & dr("FIELD_CODE", DataRowVersion.Original).ToString)

            Else
                ' Here the row is Unchanged, so RejectChanges leaves it as loaded.
                dr.RejectChanges()
            End If

        Next
        If TMS.GUI.LogixConnector.UIProxy.UpdateDataSet(ds4) Then
            ' Metadata changes are accepted only when the update succeeds. The DDL above has
            ' already run by this point.
            ds4.AcceptChanges()
            Me.AlertControl1.Show(Me, "", "已保存")

        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Rebuilds the table list, for example to pick up tables just created with CSaveButton4.
        initControl()
    End Sub

    Private Sub CSearchButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSearchButton5.Click

        ' ds5 holds the GRID_NEW_TABLE rows. CAddButton3, CDeleteButton3 and CSaveButton4 all work
        ' on it.
        ds5 = TMS.GUI.LogixConnector.UIProxy.GetDataSet("GRID_NEW_TABLE", " AND 1=1 ")
        grdTable.DataSource = ds5.Tables(0)
    End Sub

    Private Sub CAddButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAddButton3.Click
        ' Adding is ignored until a search has loaded ds5.
        If ds5 Is Nothing Then Exit Sub
        Dim dr As DataRow
        dr = ds5.Tables(0).NewRow
        dr("INTER_ID") = TMS.GUI.LogixConnector.UIProxy.GetPKID
        ds5.Tables(0).Rows.Add(dr)
    End Sub

    Private Function IsPlainName(ByVal s As String) As Boolean
        ' \w matches letters, digits and underscore, and $ is allowed too. The + rejects an empty
        ' string. For example, "FIELD_1" passes and "A-B" fails.
        Return System.Text.RegularExpressions.Regex.IsMatch(s, "^[\w$]+$")
    End Function

    Private Sub CSaveButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton4.Click
        For Each dr As DataRow In ds5.Tables(0).Rows
            ' Only new table names are checked, and any invalid one stops the save before any
            ' table is created or dropped.
            If dr.RowState = DataRowState.Added AndAlso Not IsPlainName(dr("TABLE_NAME").ToString) Then
                MessageBox.Show("表名无效: " & dr("TABLE_NAME").ToString)
                Exit Sub
            End If
        Next
        For Each dr As DataRow In ds5.Tables(0).Rows
            If dr.RowState = DataRowState.Deleted Then

                Dim s As String = CStr(dr("TABLE_NAME", DataRowVersion.Original))
                If IsPlainName(s) Then
                    ' A deleted entry drops its physical ZD_ table, but only when the stored name
                    ' is plain.
                    TMS.GUI.LogixConnector.UIProxy.ExeSql("drop table ZD_" + s)
                End If
            ElseIf dr.RowState = DataRowState.Modified Then
                ' Edits to existing entries are reverted, so saved tables can't be renamed here.
                ' The row returns to Unchanged, and UpdateDataSet skips it.
                dr.RejectChanges()
            ElseIf dr.RowState = DataRowState.Added Then
                ' Creates the table with a single INTER_ID key column, then adds the comment and
                ' the primary key. For example, ORDERS gives table ZD_ORDERS with constraint
                ' ZDYORDERSIDX.
                TMS.GUI.LogixConnector.UIProxy.ExeSql("create table ZD_" + dr("TABLE_NAME").ToString + "(  INTER_ID NUMBER(12) not null)")
                TMS.GUI.LogixConnector.UIProxy.ExeSql("comment on table ZD_" + dr("TABLE_NAME").ToString + "  is '" + dr("TABLE_CNAME").ToString.Replace("'", "''") + "'")
                TMS.GUI.LogixConnector.UIProxy.ExeSql("alter table ZD_" + dr("TABLE_NAME").ToString + "  add constraint ZDY" + dr("TABLE_NAME").ToString + "IDX primary key (INTER_ID)")

            End If


        Next
        ' As with the other tabs, the rows are accepted only when the update reports success.
        If TMS.GUI.LogixConnector.UIProxy.UpdateDataSet(ds5) Then
            Me.AlertControl1.Show(Me, "", "已保存")
            ds5.AcceptChanges()
        End If

    End Sub

    Private Sub CDeleteButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CDeleteButton3.Click
        Dim row As DataRow = GetSelectDataRow(grdTable)
        If row Is Nothing Then Exit Sub
        ' This only marks the entry; CSaveButton4 drops the table when saving.
        row.Delete()
    End Sub


    Private Sub edtTableName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edtTableName.SelectedIndexChanged
        ' Changing the chosen table reloads ds4 for that table.
        loadFieldtable()
    End Sub

    Private Sub btnUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpload.Click
        ' An upload needs a chosen table and a saved ds4, so the plan sent matches what is stored.
        If edtTableName.Text = "" Then
            MessageBox.Show("请先选择表名")
            Exit Sub
        End If
        If ds4.HasChanges Then
            MessageBox.Show("方案有变，请先保存")
            Exit Sub
        End If

        ' frmValue collects the plan code that is sent as MY_NAME. Nothing is uploaded unless the
        ' dialog returns OK.
        Dim valueForm As New frmValue
        valueForm.Text = "输入方案代码"
        If valueForm.ShowDialog = Windows.Forms.DialogResult.OK Then

            Dim Url As String = VendorUrl("https://www.plan-upload.example/tms/server/client/api.php?fun=UploadPlan")

            Dim request As Net.HttpWebRequest = Net.WebRequest.Create(Url)

            Dim sw As New System.Text.StringBuilder()
            Dim writer As New Xml.XmlTextWriter(New IO.StringWriter(sw))
            ' WriteSchema puts the column definitions next to the rows, so the receiver can
            ' rebuild the table with its types.
            ds4.WriteXml(writer, XmlWriteMode.WriteSchema)
            Dim block As String = sw.ToString()


            Dim strBuff As StringBuilder = New StringBuilder()
            Dim Applicant_Name As String = CommonHelper.GetGmConfig(GmConfig.客户名称)

            ' Each value is URL-encoded so that & or = inside a value can't split a field. For
            ' example, "A&B" is sent as "A%26B".
            strBuff.AppendFormat("CREATE_BY={0}", HttpUtility.UrlEncode(Applicant_Name))
            strBuff.Append("&")
            strBuff.AppendFormat("PLAN_NAME={0}", HttpUtility.UrlEncode(edtTableName.Text))
            strBuff.Append("&")
            strBuff.AppendFormat("PLAN_TYPE={0}", HttpUtility.UrlEncode("自定义表"))
            strBuff.Append("&")
            strBuff.AppendFormat("PLAN_INFO={0}", HttpUtility.UrlEncode(block))
            strBuff.Append("&")
            strBuff.AppendFormat("MY_NAME={0}", HttpUtility.UrlEncode(valueForm.edtValue.Text))

            Dim strParameters As String = strBuff.ToString()

            Dim buffer As Byte() = Encoding.UTF8.GetBytes(strParameters)

            request.Method = "POST"
            request.ContentType = "application/x-www-form-urlencoded"

            ' ContentLength is set from the UTF-8 byte count of the body, which is what is written
            ' below.
            request.ContentLength = buffer.Length()
            Dim requestStream As Stream = request.GetRequestStream()
            ' The Finally closes the request stream even if the write throws, and it must be
            ' closed before GetResponse.
            Try
                requestStream.Write(buffer, 0, buffer.Length)
            Finally
                requestStream.Close()
            End Try

            ' A non-success HTTP status makes GetResponse raise a WebException, and this method
            ' does not catch it.
            Dim response As Net.HttpWebResponse = request.GetResponse()

            Dim jsonSerializer As Script.Serialization.JavaScriptSerializer = New Script.Serialization.JavaScriptSerializer()
            Dim retString As String = ""
            Try
                Using reader As New StreamReader(response.GetResponseStream())
                    retString = reader.ReadToEnd()
                End Using
            Finally
                response.Close()
            End Try

            Dim json As Dictionary(Of String, Object) = jsonSerializer.DeserializeObject(retString)

            ' The upload counts as done only when the reply is a JSON object whose status is "ok".
            ' Any other reply shows the failure message.
            If json IsNot Nothing AndAlso json.ContainsKey("status") AndAlso Convert.ToString(json("status")) = "ok" Then
                Me.AlertControl1.Show(Me, "", "已上传")
            Else
                MessageBox.Show("上传失败")
            End If
        End If
        ' Runs after either dialog result, so the value form is disposed whether or not an upload
        ' happened.
        valueForm.Dispose()
    End Sub


End Class
