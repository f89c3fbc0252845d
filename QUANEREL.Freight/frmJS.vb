''' <summary>
''' Edits one header row of IFM_JS and its detail rows in IFM_JS_INFO, all held in the shared
''' DataSet ds that the Load handler builds and that every handler reads at Rows(0). A blank jsid on
''' load creates a new header; a preset jsid loads an existing one. Detail rows come from a vehicle
''' picker, and save, mileage-confirm and approve actions push the whole DataSet through
''' UIProxy.UpdateDataSet and then call AcceptChanges. Setting the approver locks the detail grids
''' through SetCanEdit, while delete runs direct SQL after checking the approval stamp, the mileage
''' stamp and the creator.
''' </summary>
Public Class frmJS
    ''' <summary>
    ''' The caller sets this before showing the form to open an existing record; left blank, Load
    ''' creates a new one and fills it with the generated key.
    ''' </summary>
    Public jsid As String = ""
    Dim ds As DataSet
    Private Sub frmWaixie_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If jsid = "" Then
            ' The " and 1=0" filter returns no rows but keeps the table schema, so NewRow gets the
            ' proper columns.
            ds = TMS.GUI.LogixConnector.UIProxy.GetDataSet("IFM_JS", " and 1=0")

            Dim dr As DataRow = ds.Tables(0).NewRow
            dr("JS_ID") = TMS.GUI.LogixConnector.UIProxy.GetPKID
            jsid = dr("JS_ID").ToString

            ' The number is the eight-digit yyyyMMdd date followed by the new key, so key 57 gives
            ' the day's date digits then "57".
            dr("JS_NO") = Date.Today.ToString("yyyyMMdd") & jsid

            dr("CREATE_DATE") = TMS.GUI.LogixConnector.UIProxy.GetAppServerDateTime
            dr("CREATE_BY") = TMS.Model.UserInfo.userName
            ds.Tables(0).Rows.Add(dr)

            ' The empty detail table is merged in so that IFM_JS_INFO exists for the grid binding
            ' and for rows added later.
            ds.Merge(TMS.GUI.LogixConnector.UIProxy.GetDataSet("IFM_JS_INFO", " and 1=0"))

        Else
            ds = TMS.GUI.LogixConnector.UIProxy.GetDataSet("IFM_JS", " and JS_ID=" & jsid)

            ds.Merge(TMS.GUI.LogixConnector.UIProxy.GetDataSet("IFM_JS_INFO", " and JS_ID=" & jsid & "  ORDER BY PLAN_DATE "))

            ' A loaded record keeps its driver; LinkLabel1 also checks this flag, so the driver
            ' picker is blocked too.
            edtDriver.Properties.ReadOnly = True

        End If

        grd1.DataSource = ds.Tables("IFM_JS")
        grd3.DataSource = ds.Tables("IFM_JS")
        grdBX.DataSource = ds.Tables("IFM_JS")
        grd4.DataSource = ds.Tables("IFM_JS")
        grd5.DataSource = ds.Tables("IFM_JS")
        BindFields(Me, ds)
        grdList.DataSource = ds.Tables("IFM_JS_INFO")

        ' DBNull.ToString gives "", so only a stored approver locks the grids when the form opens.
        If ds.Tables("IFM_JS").Rows(0)("APPROVE_BY").ToString <> "" Then
            SetCanEdit(False)
        End If

    End Sub

    Private Sub CButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If ds.Tables("IFM_JS").Rows(0)("DRIVER").ToString = "" Then
            MessageBox.Show("请先填写司机姓名")
            Exit Sub

        End If

        Dim fm As New frmSelectCarForJS
        If fm.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim dr As DataRow
            For Each row As DataRow In fm.SelRows
                dr = ds.Tables("IFM_JS_INFO").NewRow
                dr("INTER_ID") = TMS.GUI.LogixConnector.UIProxy.GetPKID
                ' Using jsid ties each detail to the header, even before a new header has been
                ' saved.
                dr("JS_ID") = jsid
                dr("VIN") = row("VIN")
                dr("CAR_ID") = row("CAR_ID")
                dr("CUSTOMER") = row("CUSTOMER")
                dr("BRAND") = row("BRAND")
                dr("CAR_MODEL") = row("CAR_MODEL")
                dr("FROM_CITY") = row("FROM_CITY")
                dr("TO_CITY") = row("TO_CITY")
                dr("PLAN_DATE") = row("PLAN_DATE")
                dr("DEL") = row("DEL")
                ' The picker's UNIT_RATE becomes the detail's AR, and each selected vehicle counts
                ' as one car.
                dr("AR") = row("UNIT_RATE")
                dr("CAR_NUM") = 1
                ' Rows are only added in memory; they reach the database on the next save.
                ds.Tables("IFM_JS_INFO").Rows.Add(dr)
            Next
        End If
    End Sub

    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCloseButton1.Click
        ' A new record always has changes, because its header row was added on load, so closing
        ' prompts until it is saved.
        If ds.HasChanges Then
            ' Only Yes closes; No and Cancel both leave the form open.
            If MessageBox.Show("数据有修改，未保存，确定关闭吗？", "提示", MessageBoxButtons.YesNoCancel) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If

    End Sub

    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        If ds.Tables("IFM_JS").Rows(0)("DRIVER").ToString = "" Then
            MessageBox.Show("请先填写司机姓名")
            Exit Sub

        End If

        ' Grids are recalculated and saved twice. The alert shows only when both updates succeed.
        grd1.DoCalcAllRowsNoDlg()
        grdBX.DoCalcAllRowsNoDlg()
        grd3.DoCalcAllRowsNoDlg()
        grd4.DoCalcAllRowsNoDlg()
        grd5.DoCalcAllRowsNoDlg()
        grdList.DoCalcAllRowsNoDlg()

        ' If the first update fails, nothing is shown and all pending changes stay in ds.
        If TMS.GUI.LogixConnector.UIProxy.UpdateDataSet(ds) Then
            ' AcceptChanges marks every row unchanged, so the second update sends only what the
            ' repeated recalculation altered.
            ds.AcceptChanges()
            grd1.DoCalcAllRowsNoDlg()
            grdBX.DoCalcAllRowsNoDlg()
            grd3.DoCalcAllRowsNoDlg()
            grd4.DoCalcAllRowsNoDlg()
            grd5.DoCalcAllRowsNoDlg()
            grdList.DoCalcAllRowsNoDlg()
            If Not TMS.GUI.LogixConnector.UIProxy.UpdateDataSet(ds) Then
                MessageBox.Show("保存失败，请重新保存。")
                Exit Sub
            End If
            ds.AcceptChanges()

            AlertControl1.Show(Me, "", "保存成功")

        End If

    End Sub

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        If ds.Tables("IFM_JS").Rows(0)("DRIVER").ToString = "" Then
            MessageBox.Show("请先填写司机姓名")
            Exit Sub

        End If

        ' UpdateDataSet sends the whole DataSet, so any pending header or detail edits are saved
        ' together with the mileage stamp.
        ds.Tables("IFM_JS").Rows(0)("METERS_BY") = TMS.Model.UserInfo.userName
        ds.Tables("IFM_JS").Rows(0)("METERS_DATE") = TMS.GUI.LogixConnector.UIProxy.GetAppServerDateTime

        If TMS.GUI.LogixConnector.UIProxy.UpdateDataSet(ds) Then
            ds.AcceptChanges()
            AlertControl1.Show(Me, "", "里程已确认")

        End If
    End Sub

    Private Sub CButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelInfo.Click

        ' A null or empty selection does nothing.
        Dim drs() As DataRow = QUANEREL.Common.CommonHelper.GetMultiSelectedDataRow(grdList)
        If Not drs Is Nothing Then
            If drs.Length = 0 Then
                Exit Sub
            Else
                ' Delete drops rows that were added but never saved; other rows are marked Deleted
                ' and removed from the database on the next save.
                For i = drs.Length - 1 To 0 Step -1
                    drs(i).Delete()
                Next
            End If
        Else
            Exit Sub
        End If
    End Sub

    Private Sub CButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton2.Click
        If ds.Tables("IFM_JS").Rows(0)("DRIVER").ToString = "" Then
            MessageBox.Show("请先填写司机姓名")
            Exit Sub

        End If

        ' Clearing both stamps lets the delete button work again, as long as the record is
        ' unapproved and the current user created it.
        ds.Tables("IFM_JS").Rows(0)("METERS_BY") = DBNull.Value
        ds.Tables("IFM_JS").Rows(0)("METERS_DATE") = DBNull.Value

        If TMS.GUI.LogixConnector.UIProxy.UpdateDataSet(ds) Then
            ds.AcceptChanges()
            AlertControl1.Show(Me, "", "里程已取消确认")

        End If
    End Sub

    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click
        ' Delete is refused if the record is approved, if mileage is confirmed, or if the current
        ' user did not create it, checked in that order.
        If ds.Tables("IFM_JS").Rows(0)("APPROVE_BY").ToString <> "" Then
            MessageBox.Show("已审核，不能删除")
            Exit Sub
        End If
        If ds.Tables("IFM_JS").Rows(0)("METERS_BY").ToString <> "" Then
            MessageBox.Show("已确认里程，不能删除")
            Exit Sub
        End If
        If ds.Tables("IFM_JS").Rows(0)("CREATE_BY").ToString <> TMS.Model.UserInfo.userName Then
            MessageBox.Show("不是本人制作，不能删除")
            Exit Sub
        End If

        If MessageBox.Show("确定删除该结算单吗？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            ' Details are deleted before the header, directly by SQL and outside ds, and the form
            ' then closes with no save.
            TMS.GUI.LogixConnector.UIProxy.ExeSql("DELETE FROM IFM_JS_INFO WHERE JS_ID =" & ds.Tables("IFM_JS").Rows(0)("JS_ID").ToString)
            TMS.GUI.LogixConnector.UIProxy.ExeSql("DELETE FROM IFM_JS WHERE JS_ID =" & ds.Tables("IFM_JS").Rows(0)("JS_ID").ToString)
            Me.Close()
        End If
    End Sub

    Private Sub CButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton5.Click
        If ds.Tables("IFM_JS").Rows(0)("DRIVER").ToString = "" Then
            MessageBox.Show("请先填写司机姓名")
            Exit Sub

        End If

        ' Approval stores the user and server time, then locks the grids and the detail buttons.
        ds.Tables("IFM_JS").Rows(0)("APPROVE_BY") = TMS.Model.UserInfo.userName
        ds.Tables("IFM_JS").Rows(0)("APPROVE_DATE") = TMS.GUI.LogixConnector.UIProxy.GetAppServerDateTime

        If TMS.GUI.LogixConnector.UIProxy.UpdateDataSet(ds) Then
            ds.AcceptChanges()
            AlertControl1.Show(Me, "", "财务已审核")
            SetCanEdit(False)

        End If
    End Sub

    Private Sub CButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton7.Click
        If ds.Tables("IFM_JS").Rows(0)("DRIVER").ToString = "" Then
            MessageBox.Show("请先填写司机姓名")
            Exit Sub

        End If

        ' Clearing the approval stamp unlocks editing through SetCanEdit(True).
        ds.Tables("IFM_JS").Rows(0)("APPROVE_BY") = DBNull.Value
        ds.Tables("IFM_JS").Rows(0)("APPROVE_DATE") = DBNull.Value

        If TMS.GUI.LogixConnector.UIProxy.UpdateDataSet(ds) Then
            ds.AcceptChanges()
            AlertControl1.Show(Me, "", "已取消")
            SetCanEdit(True)
        End If
    End Sub

    ''' <summary>
    ''' The grid views and the detail add/delete buttons change; the header editors stay editable.
    ''' </summary>
    Private Sub SetCanEdit(ByVal canEdit As Boolean)
        ' All six grid views follow the same flag, including GridView6 for the detail list.
        btnAdd.Enabled = canEdit
        btnDelInfo.Enabled = canEdit
        GridView1.OptionsBehavior.Editable = canEdit
        GridView2.OptionsBehavior.Editable = canEdit
        GridView3.OptionsBehavior.Editable = canEdit
        GridView4.OptionsBehavior.Editable = canEdit
        GridView5.OptionsBehavior.Editable = canEdit
        GridView6.OptionsBehavior.Editable = canEdit
    End Sub

    Private Sub CButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton6.Click
        Dim fm As New QUANEREL.Common.frmReportSelect
        fm.SourceName = "司机结算单"
        ' The report selector gets the header key to choose which record to print.
        fm.rowID = jsid
        fm.ShowDialog()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' A ReadOnly driver editor means the record was loaded, so the picker is not shown.
        If edtDriver.Properties.ReadOnly Then
            Exit Sub
        End If

        Dim fm As New QUANEREL.Common.frmSelectDriver
        If fm.ShowDialog = Windows.Forms.DialogResult.OK Then
            edtDriver.Text = fm.selDriverName
        End If
    End Sub
End Class
