Imports Newtonsoft.Json
Imports DevExpress.XtraEditors.Controls

Public Class ucGridSetting

    ''' <summary>
    ''' Stays Nothing until the first LoadData that gets past the type check; each later LoadData
    ''' replaces it with freshly loaded tables.
    ''' </summary>
    Public ds As System.Data.DataSet
    ''' <summary>
    ''' GRID_ORI rows plus one blank row at index 0; ColumnChanged copies caption, table, field and
    ''' data type from here.
    ''' </summary>
    Private dtOri As System.Data.DataTable
    ''' <summary>
    ''' Sorted view of dtOri that the ORI_ID lookup is bound to; RefreshTable narrows it by
    ''' COL_TABLE.
    ''' </summary>
    Private dv As System.Data.DataView
    ''' <summary>
    ''' Business types; LoadData reads BIZ_TABLE from here to fill edtSupport.
    ''' </summary>
    Private dtBiz As System.Data.DataTable

    Private Sub CSearchButton1_Click(sender As System.Object, e As System.EventArgs) Handles CSearchButton1.Click
        LoadData()

    End Sub

    Private Sub ucGridSetting_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        InitControl()
        LoadBizType()
    End Sub
    Private Sub InitControl()
        dtOri = TMS.GUI.LogixConnector.UIProxy.GetDataSet("GRID_ORI", " AND 1=1 ").Tables(0)
        ' The inserted row's columns are DBNull, so choosing it sets ORI_ID to a value whose
        ' ToString is "", and ColumnChanged then clears the copied fields.
        dtOri.Rows.InsertAt(dtOri.NewRow, 0)
        dv = dtOri.DefaultView
        dv.Sort = "COL_TABLE"
        repLookupOri.DataSource = dv
        repLookupOri.ValueMember = "ORI_ID"
    End Sub
    Private Sub LoadData()
        If ds IsNot Nothing Then
            ' Detach before ds is replaced, because the AddHandler at the end of this method
            ' attaches again on every call and would otherwise stack subscriptions.
            RemoveHandler ds.Tables("GRID_CAR").ColumnChanged, AddressOf ColumnChanged
        End If
        If edtType.Text = "" Then
            ShowAlertMsg("请先选择表格类型")
            Exit Sub
        End If
        ' Quotes are doubled for the SQL literal, so a type such as A'B is sent as A''B.
        ds = TMS.GUI.LogixConnector.UIProxy.GetDataSet("GRID_CAR", " and BIZ_TYPE='" & edtType.Text.Replace("'", "''") & "' order by COL_SEQ")
        ' Merge brings GRID_COLOR into the same DataSet, so one UpdateDataSet call saves columns
        ' and colours together.
        ds.Merge(TMS.GUI.LogixConnector.UIProxy.GetDataSet("GRID_COLOR", " and col_id in (select inter_id from grid_car where biz_type='" & edtType.Text.Replace("'", "''") & "' ) order by seq "))
        grdData.DataSource = ds.Tables("GRID_CAR")

        Try
            ' Select returns no rows for an unknown type and indexing (0) throws; the Catch then
            ' leaves edtSupport empty, which RefreshTable treats as no filter.
            edtSupport.Text = dtBiz.Select(" BIZ_TYPE='" & edtType.Text & "' ")(0)("BIZ_TABLE").ToString
        Catch ex As Exception
            edtSupport.Text = ""
        End Try

        AddHandler ds.Tables("GRID_CAR").ColumnChanged, AddressOf ColumnChanged
        showDetail()
        RefreshTable()
    End Sub
    ''' <summary>
    ''' Shows the colours of the focused GRID_CAR row by filtering GRID_COLOR's DefaultView on that
    ''' row's INTER_ID; with no focused row the colour grid is unbound.
    ''' </summary>
    Sub showDetail()
        Dim dr As DataRow
        dr = CommonHelper.GetSelectDataRow(grdData)
        If dr Is Nothing Then
            grdColor.DataSource = Nothing
            Return
        End If
        Dim dv = ds.Tables("GRID_COLOR").DefaultView
        dv.RowFilter = " COL_ID='" & dr("INTER_ID").ToString & "'"
        grdColor.DataSource = dv
    End Sub
    ''' <summary>
    ''' When ORI_ID changes, fills the four descriptive fields from the matching dtOri row, or
    ''' clears them when ORI_ID is blank. The handler is detached while it writes so its own
    ''' assignments do not re-enter it, and Finally re-attaches it even after an error. An ORI_ID
    ''' missing from dtOri makes indexing (0) throw, the error is swallowed, and the other fields
    ''' keep their old values.
    ''' </summary>
    Sub ColumnChanged(sender As Object, e As DataColumnChangeEventArgs)
        RemoveHandler ds.Tables("GRID_CAR").ColumnChanged, AddressOf ColumnChanged
        Try
            If e.Column.ColumnName.ToUpper = "ORI_ID" Then
                If e.Row("ORI_ID").ToString = "" Then
                    e.Row("COL_CAPTION") = DBNull.Value
                    e.Row("COL_TABLE") = DBNull.Value
                    e.Row("COL_FIELD") = DBNull.Value
                    e.Row("DATA_TYPE") = DBNull.Value
                Else
                    Dim dr As DataRow = dtOri.Select("ORI_ID='" & e.Row("ORI_ID").ToString & "'")(0)
                    e.Row("COL_CAPTION") = dr("COL_CAPTION")
                    e.Row("COL_TABLE") = dr("COL_TABLE")
                    e.Row("COL_FIELD") = dr("COL_FIELD")
                    e.Row("DATA_TYPE") = dr("DATA_TYPE")
                End If
            End If
        Catch ex As Exception

        Finally
            AddHandler ds.Tables("GRID_CAR").ColumnChanged, AddressOf ColumnChanged
        End Try

    End Sub
    Private Sub LoadBizType()
        edtType.Properties.Items.Clear()
        dtBiz = TMS.GUI.LogixConnector.UIProxy.GetDataSet("GRID_BIZ_TYPE", " AND 1=1 ").Tables(0)
        Dim dv = dtBiz.DefaultView
        dv.Sort = "BIZ_TYPE"
        ' ToTable copies the rows in the view's sort order, so the type list is alphabetical by
        ' BIZ_TYPE.
        For Each dr As DataRow In dv.ToTable.Rows
            edtType.Properties.Items.Add(dr("BIZ_TYPE").ToString)
        Next
    End Sub
    ''' <summary>
    ''' Reloads the lookup and the type list and reapplies the filter to the new view; ds and its
    ''' unsaved edits are left as they are.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        InitControl()
        LoadBizType()
        RefreshTable()
    End Sub
    Private Sub CAddButton1_Click(sender As System.Object, e As System.EventArgs) Handles CAddButton1.Click
        If edtType.Text = "" Then
            ShowAlertMsg("请先选择表格类型")
            Exit Sub
        End If
        Dim dr As DataRow
        dr = ds.Tables(0).NewRow()
        dr("INTER_ID") = TMS.GUI.LogixConnector.UIProxy.GetPKID()
        dr("COL_WIDTH") = 100
        ' DefaultView hides deleted rows, so with five rows of which one is deleted the new
        ' COL_SEQ is 4 + 1 = 5.
        dr("COL_SEQ") = ds.Tables(0).DefaultView.ToTable.Rows.Count + 1
        dr("BIZ_TYPE") = edtType.Text
        dr("DATA_TYPE") = "文本"
        ds.Tables(0).Rows.Add(dr)
    End Sub
    Private Sub CSaveButton1_Click(sender As System.Object, e As System.EventArgs) Handles CSaveButton1.Click
        ' AcceptChanges only after a successful update marks every row Unchanged, so the next save
        ' does not send them again; on failure the pending changes stay for another try.
        If TMS.GUI.LogixConnector.UIProxy.UpdateDataSet(ds) Then
            ds.AcceptChanges()
            ShowNormalMsg("已保存！")
        Else
            ShowErrorMsg("保存失败")
        End If
    End Sub

    Private Sub CDeleteButton1_Click(sender As System.Object, e As System.EventArgs) Handles CDeleteButton1.Click
        Dim dr As DataRow
        dr = CommonHelper.GetSelectDataRow(grdData)
        If dr Is Nothing Then Return

        ' Rows with either lock flag set to "1" cannot be deleted.
        If dr("B_LOCK").ToString = "1" OrElse dr("B_LOCK2").ToString = "1" Then
            ShowAlertMsg("不能删除")
            Return
        End If

        If MessageBox.Show(String.Format("真的要删除{0}吗?", dr("COL_CAPTION").ToString), "提示", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            ' Delete only marks the row, or drops it at once if it was added since the last
            ' accept; its GRID_COLOR rows are not touched.
            dr.Delete()
        End If
    End Sub

    Private Sub edtType_SelectedValueChanged(sender As System.Object, e As System.EventArgs) Handles edtType.SelectedValueChanged
        LoadData()
    End Sub

    Private Sub GridView1_FocusedColumnChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView1.FocusedColumnChanged

        SetEditable()
    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        SetEditable()
        showDetail()
    End Sub

    ''' <summary>
    ''' Sets the whole view's Editable flag for the focused cell, with later checks overriding
    ''' earlier ones. COL_TABLE and COL_FIELD are read-only once ORI_ID is set, because
    ''' ColumnChanged fills them; B_LOCK freezes ORI_ID and DATA_TYPE, and B_LOCK2 freezes
    ''' COL_CAPTION. Negative row handles, which are not data rows, are skipped.
    ''' </summary>
    Private Sub SetEditable()
        If GridView1.FocusedRowHandle < 0 Then
            Return
        End If

        Dim dr As DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
        If dr Is Nothing Then Return

        If GridView1.GetDataRow(GridView1.FocusedRowHandle)("ORI_ID").ToString <> "" Then
            If GridView1.FocusedColumn.FieldName.ToUpper = "COL_TABLE" OrElse GridView1.FocusedColumn.FieldName.ToUpper = "COL_FIELD" Then
                GridView1.OptionsBehavior.Editable = False
            Else
                GridView1.OptionsBehavior.Editable = True
            End If
        Else
            GridView1.OptionsBehavior.Editable = True
        End If

        If dr("B_LOCK").ToString = "1" AndAlso (GridView1.FocusedColumn.FieldName.ToUpper = "ORI_ID" OrElse GridView1.FocusedColumn.FieldName.ToUpper = "DATA_TYPE") Then
            GridView1.OptionsBehavior.Editable = False
        End If
        If dr("B_LOCK2").ToString = "1" AndAlso (GridView1.FocusedColumn.FieldName.ToUpper = "COL_CAPTION" OrElse GridView1.FocusedColumn.FieldName.ToUpper = "COL_CAPTION") Then
            GridView1.OptionsBehavior.Editable = False
        End If
    End Sub

    Private Sub CButton1_Click(sender As System.Object, e As System.EventArgs) Handles CButton1.Click
        ' The password is appSettings GridSettingPassword, matched ignoring case; with none set the form stays shut.
        Dim pwd As String = System.Configuration.ConfigurationManager.AppSettings("GridSettingPassword")
        If Not String.IsNullOrEmpty(pwd) AndAlso edtPwd.Text.ToLower = pwd.ToLower Then
            ' Opened modeless, and only after the password check above passes.
            Dim f As New frmGridSetting
            f.Show()
        End If

    End Sub

    Private Sub CButton2_Click(sender As System.Object, e As System.EventArgs) Handles CButton2.Click

        Dim dr_main = CommonHelper.GetSelectDataRow(grdData)
        If dr_main Is Nothing Then Return
        Dim dr As DataRow
        ' COL_ID points the new colour at the focused column, so it matches the filter set by
        ' showDetail and appears in the colour grid.
        dr = ds.Tables("GRID_COLOR").NewRow()
        dr("INTER_ID") = TMS.GUI.LogixConnector.UIProxy.GetPKID()
        dr("COL_ID") = dr_main("INTER_ID")
        ds.Tables("GRID_COLOR").Rows.Add(dr)
    End Sub

    Private Sub CButton3_Click(sender As System.Object, e As System.EventArgs) Handles CButton3.Click
        Dim dr As DataRow
        ' The row focused in the colour grid is only marked deleted; it is removed from the
        ' database on save.
        dr = CommonHelper.GetSelectDataRow(grdColor)
        If dr Is Nothing Then Return
        dr.Delete()
    End Sub

    Private Sub btnExp_Click(sender As System.Object, e As System.EventArgs) Handles btnExp.Click

        If edtType.Text = "" Then
            ShowAlertMsg("请先选择表格类型")
            Exit Sub
        End If
        ' Unsaved edits block export, so the uploaded plan matches what is stored.
        If ds.HasChanges Then
            ShowAlertMsg("方案有变，请先保存")
            Exit Sub
        End If

        Dim f As New frmValue
        f.Text = "输入方案代码"
        If f.ShowDialog = DialogResult.OK Then
            Dim myUri As String = VendorUrl("https://www.plan-server.example/tms/server/client/api.php?fun=UploadPlan")
            Dim myHttpWebRequest As System.Net.HttpWebRequest = CType(System.Net.HttpWebRequest.Create(myUri), System.Net.HttpWebRequest)
            Dim sb As New System.Text.StringBuilder()
            Dim xtw As New Xml.XmlTextWriter(New IO.StringWriter(sb))
            ' WriteSchema lets the import side read with ReadSchema and rebuild the same tables
            ' and column types.
            ds.WriteXml(xtw, XmlWriteMode.WriteSchema)
            Dim s As String = sb.ToString()
            ' The XML and each other field are URL-encoded one by one, so the joined body is valid
            ' form data; ContentLength is taken from its UTF-8 byte count.
            s = Net.WebUtility.UrlEncode(s)
            Dim postData As New System.Text.StringBuilder()
            Dim clientName As String = CommonHelper.GetGmConfig(GmConfig.客户名称)
            postData.AppendFormat("CREATE_BY={0}", Net.WebUtility.UrlEncode(clientName))
            postData.Append("&")
            postData.AppendFormat("PLAN_NAME={0}", Net.WebUtility.UrlEncode(edtType.Text))
            postData.Append("&")
            postData.AppendFormat("PLAN_TYPE={0}", Net.WebUtility.UrlEncode("表格"))
            postData.Append("&")
            postData.AppendFormat("PLAN_INFO={0}", s)
            postData.Append("&")
            postData.AppendFormat("MY_NAME={0}", Net.WebUtility.UrlEncode(f.edtValue.Text))
            Dim bsPostData = System.Text.Encoding.UTF8.GetBytes(postData.ToString())
            myHttpWebRequest.Method = "POST"
            myHttpWebRequest.ContentType = "application/x-www-form-urlencoded"
            myHttpWebRequest.ContentLength = bsPostData.Length
            Using myRequestStream As IO.Stream = myHttpWebRequest.GetRequestStream()
                myRequestStream.Write(bsPostData, 0, bsPostData.Length)
            End Using
            Dim Json As New System.Web.Script.Serialization.JavaScriptSerializer()
            Dim result As String
            Using myHttpWebResponse As Net.HttpWebResponse = CType(myHttpWebRequest.GetResponse(), Net.HttpWebResponse)
                Using reader As New IO.StreamReader(myHttpWebResponse.GetResponseStream)
                    result = reader.ReadToEnd()
                End Using
            End Using
            ' Success needs a JSON object whose status is "ok"; a null result or any other status
            ' shows the failure message.
            Dim dznRes As Dictionary(Of String, Object) = Json.DeserializeObject(result)
            If dznRes IsNot Nothing AndAlso dznRes.ContainsKey("status") AndAlso Convert.ToString(dznRes("status")) = "ok" Then
                ShowAlertMsg("已上传")
            Else
                ShowErrorMsg("上传失败")
            End If

        End If
        f.Dispose()

    End Sub

    Private Sub btnImport_Click(sender As System.Object, e As System.EventArgs) Handles btnImport.Click
        If edtType.Text = "" Then
            ShowAlertMsg("请先选择表格类型")
            Exit Sub

        End If
        Dim f As New frmPlan
        f.planType = "表格"
        If f.ShowDialog = DialogResult.OK Then
            Try
                ' The plan chosen in frmPlan is its focused row, a JObject whose PLAN_INFO holds
                ' the XML written by export.
                Dim jObj = CType(f.grvData.GetFocusedRow, Newtonsoft.Json.Linq.JObject)
                Dim setting As New JsonSerializerSettings
                Dim ds As New DataSet
                Dim xmlDoc As New Xml.XmlDocument
                ' With no resolver, external DTDs and entities in the plan XML are not fetched.
                xmlDoc.XmlResolver = Nothing
                xmlDoc.LoadXml(jObj("PLAN_INFO").ToString)
                ' The XML goes through a temp file so ReadXml can read it with its schema; Finally
                ' deletes the file even when reading fails.
                Dim planFile As String = IO.Path.GetTempFileName()
                Try
                    xmlDoc.Save(planFile)
                    ds.ReadXml(planFile, XmlReadMode.ReadSchema)
                Finally
                    IO.File.Delete(planFile)
                End Try

                ' The loop runs backwards because deleting an added row removes it from Rows and
                ' shifts the later indexes. Since ds holds only the current type, this clears that
                ' whole type before the plan is copied in.
                For i = Me.ds.Tables("GRID_CAR").Rows.Count - 1 To 0 Step -1
                    Me.ds.Tables("GRID_CAR").Rows(i).Delete()
                Next
                For i = Me.ds.Tables("GRID_COLOR").Rows.Count - 1 To 0 Step -1
                    Me.ds.Tables("GRID_COLOR").Rows(i).Delete()
                Next
                For Each dr As DataRow In ds.Tables("GRID_CAR").Rows
                    Dim dr_new As DataRow = Me.ds.Tables("GRID_CAR").NewRow
                    ' Each imported column gets a fresh key and the current BIZ_TYPE. ORI_ID is
                    ' not copied, so imported rows have no lookup link.
                    dr_new("INTER_ID") = TMS.GUI.LogixConnector.UIProxy.GetPKID()
                    dr_new("BIZ_TYPE") = Me.edtType.Text
                    For Each dc As DataColumn In ds.Tables("GRID_CAR").Columns
                        If dc.ColumnName.ToUpper = "INTER_ID" OrElse dc.ColumnName.ToUpper = "ORI_ID" OrElse dc.ColumnName.ToUpper = "BIZ_TYPE" Then
                        Else
                            ' Every other column is copied by name, so the plan's columns must
                            ' also exist in GRID_CAR.
                            dr_new(dc.ColumnName) = dr(dc.ColumnName)
                        End If

                        If dc.ColumnName.ToUpper = "INTER_ID" Then
                            ' On reaching the INTER_ID column, the source row's colours are copied
                            ' with new keys and COL_ID set to the new column key. A source column
                            ' with two colours yields two new colour rows pointing at dr_new.
                            Dim b_color = ds.Tables("GRID_COLOR").Select("COL_ID='" & dr(dc.ColumnName).ToString & "'").Length > 0
                            If b_color Then
                                For Each dr_color As DataRow In ds.Tables("GRID_COLOR").Select("COL_ID='" & dr(dc.ColumnName).ToString & "'")
                                    Dim dr_color_new As DataRow = Me.ds.Tables("GRID_COLOR").NewRow
                                    dr_color_new("INTER_ID") = TMS.GUI.LogixConnector.UIProxy.GetPKID
                                    dr_color_new("COL_ID") = dr_new("INTER_ID")
                                    For Each dc_color As DataColumn In ds.Tables("GRID_COLOR").Columns
                                        If dc_color.ColumnName.ToUpper = "INTER_ID" OrElse dc_color.ColumnName.ToUpper = "COL_ID" Then
                                        Else
                                            dr_color_new(dc_color.ColumnName) = dr_color(dc_color.ColumnName)
                                        End If
                                    Next
                                    Me.ds.Tables("GRID_COLOR").Rows.Add(dr_color_new)
                                Next

                            End If
                        End If

                    Next

                    ' The column row is added only after all of its colours have been copied.
                    Me.ds.Tables("GRID_CAR").Rows.Add(dr_new)
                Next
            Catch ex As Exception
                ' Rows already deleted or added before the error stay in ds unsaved until the next
                ' LoadData.
                ShowErrorMsg(ex.Message)
            End Try
        End If
        f.Dispose()

    End Sub

    Private Sub chk1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chk1.CheckedChanged
        RefreshTable()
    End Sub
    ''' <summary>
    ''' When chk1 is checked and edtSupport is not empty, the lookup shows only ORI rows whose
    ''' COL_TABLE is one of the slash-separated names; "T_A/T_B" becomes "COL_TABLE='T_A' or
    ''' COL_TABLE='T_B'". The blank row's COL_TABLE is null, so the filter hides it. "1=1" shows
    ''' every row.
    ''' </summary>
    Sub RefreshTable()
        If chk1.Checked Then
            Dim ss = edtSupport.Text.Trim
            If ss = "" Then
                dv.RowFilter = "1=1"
                Return
            Else
                Dim s = ""
                For Each obj In ss.Split("/"c)
                    If s = "" Then
                        s = "COL_TABLE='" & obj & "'"
                    Else
                        s += " or COL_TABLE='" & obj & "'"
                    End If
                Next
                dv.RowFilter = s
            End If

        Else
            dv.RowFilter = "1=1"
        End If
    End Sub
End Class
