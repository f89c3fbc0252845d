' Loads one damage claim with its child tables into the shared DataSet ds, binds the grids and
' fields to it, and locks editors, buttons and grid views according to the claim's sign-off
' fields. Load hides customer-specific fields, then InitControl sets titles and privilege-based
' buttons, and BindData fills ds; RefreshEditable reads the claim row, so it must run after ds is
' bound, and it runs again after every successful save. Saving recomputes totals from the child
' tables, writes the whole DataSet, and copies a changed CLJD onto the car rows. A
' BackgroundWorker downloads up to six image attachments and fills pic1–pic6 in order as each
' arrives.
Imports TMS.GUI.Control
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports QUANEREL.Common
Imports TMS.Model
Imports TMS.GUI.LogixConnector
Imports DevExpress.XtraEditors

Partial Public Class frmDamageEdit
    Inherits TMS.GUI.Control.CBaseForm

    Private Sub frmTransEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' For any other configured customer value, both editors and their labels are hidden before
        ' binding, so only that customer sees them.
        If CommonHelper.GetGmConfig(GmConfig.Customer) <> "welmedor" Then
            edt91.Visible = False
            edt92.Visible = False
            lb91.Visible = False
            lb92.Visible = False
        End If
        ' InitControl runs first; BindData then calls RefreshEditable, which can disable buttons
        ' enabled here when CanEdit is False.
        InitControl()
        BindData()

    End Sub

    Private Sub InitControl()

        CommonHelper.InitComboBoxEdit(Me)
        lblDM1.Text = CommonHelper.GetGmConfig(GmConfig.DAM1aTitle)
        lblDM2.Text = CommonHelper.GetGmConfig(GmConfig.DAM2aTitle)

        btnConfirm.Enabled = UserInfo.HasPrivilege("040311")
        ' btnBack and btnApprove check the same privilege code, so a user gets either both or
        ' neither.
        btnBack.Enabled = UserInfo.HasPrivilege("052001")

        btnApprove.Enabled = UserInfo.HasPrivilege("052001")

    End Sub

    ''' <summary>
    ''' Binds the claim: the opener passes ds (IFM_DAMAGE, and IFM_DAMAGE_HX from ucCarManager) or only DamageID;
    ''' the tables the grids show are added to ds for this claim.
    ''' </summary>
    Private Sub BindData()
        ' DamageID must match an existing claim, because the next line reads Rows(0) and an empty
        ' result throws there.
        If ds Is Nothing Then ds = TableRows("IFM_DAMAGE", "DAMAGE_ID", DamageID)
        ' Read back from the row so that, when the opener passed ds, the later child queries and
        ' the picture loader use the claim's own ID.
        DamageID = ds.Tables("IFM_DAMAGE").Rows(0)("DAMAGE_ID").ToString
        For Each t As String In {"IFM_DAMAGE_HX", "IFM_DAMAGE_PAY", "IFM_DAMAGE_PAY2", "IFM_DAMAGE_CAR", "IFM_DAMAGE_LOG"}
            ' A table the opener already supplied is kept rather than reloaded, so its pending
            ' rows survive.
            If Not ds.Tables.Contains(t) Then ds.Merge(TableRows(t, "DAMAGE_ID", DamageID))
        Next
        grdJZ.DataSource = ds.Tables("IFM_DAMAGE_HX")
        grdHuikuan.DataSource = ds.Tables("IFM_DAMAGE_PAY")
        grdZa.DataSource = ds.Tables("IFM_DAMAGE_PAY2")
        grdOther.DataSource = ds.Tables("IFM_DAMAGE_CAR")
        grdLog.DataSource = ds.Tables("IFM_DAMAGE_LOG")
        BindFields(Me, ds)
        refreshJS()
        RefreshEditable()
        ' RunWorkerAsync throws if the worker is already running, hence the IsBusy guard, which is
        ' also used by btnImage_Click.
        If Not bgwPic.IsBusy Then bgwPic.RunWorkerAsync(DamageID)
    End Sub

    ''' <summary>SELECT * FROM table WHERE column = value, the table named like the database table so that it saves.</summary>
    Private Shared Function TableRows(ByVal table As String, ByVal column As String, ByVal value As Object) As DataSet
        ' The value travels as parameter @p0, while table and column are written into the SQL
        ' text, so callers pass fixed names.
        Dim d As DataSet = UIProxy.GetDataSetBySql("SELECT * FROM " & table & " WHERE " & column & " = @p0", value)
        ' BindData's Contains check and the grid bindings look tables up by this name.
        d.Tables(0).TableName = table
        Return d
    End Function

    ''' <summary>Any sign-off (K2–K6) locks the basic and assessment information (Label7).</summary>
    Private Function IsDamageLocked() As Boolean
        Dim dr As DataRow = ds.Tables("IFM_DAMAGE").Rows(0)
        ' DBNull turns into an empty string and whitespace is trimmed, so both count as unsigned;
        ' for example K2 = "  " with K4 = "X" is locked because of K4.
        Return {"K2", "K3", "K4", "K5", "K6"}.Any(Function(k) dr(k).ToString.Trim <> "")
    End Function

    ''' <summary>Routing and sign-off save the whole claim, so pending edits must be saved first.</summary>
    Private Function CheckSave() As Boolean
        If ds.HasChanges Then
            MessageBox.Show("数据有变动，请先保存")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Filled once on the first RefreshEditable call, before any lock changes ReadOnly; a later
    ''' snapshot would mistake lock state for designer state and never release it.
    ''' </summary>
    Private designReadOnly As HashSet(Of BaseEdit)

    ''' <summary>
    ''' Label7's locks: any sign-off locks the basic and assessment information, 财务核对 (K5) the remittances and
    ''' misc fees, 财务核销 (K6) the write-offs. CanEdit = False (ucCarManager's 查看质损) locks everything but viewing.
    ''' Unlocking gives editors back their designer read-only state.
    ''' </summary>
    Private Sub RefreshEditable()
        If designReadOnly Is Nothing Then designReadOnly = New HashSet(Of BaseEdit)(All(Of BaseEdit)(Me).Where(Function(x) x.Properties.ReadOnly))
        Dim dr As DataRow = ds.Tables("IFM_DAMAGE").Rows(0)
        Dim baseLock As Boolean = Not CanEdit OrElse IsDamageLocked()
        Dim payLock As Boolean = Not CanEdit OrElse dr("K5").ToString.Trim <> ""
        Dim hxLock As Boolean = Not CanEdit OrElse dr("K6").ToString.Trim <> ""
        ' baseLock reaches only editors inside these three containers; editors elsewhere change
        ' only when CanEdit is False.
        For Each c As Control In New Control() {Panel1, XtraTabControl1, XtraTabPage5}
            For Each x As BaseEdit In All(Of BaseEdit)(c)
                ' An editor that was read-only in the designer stays read-only after unlocking:
                ' baseLock False with x in the set still yields True.
                x.Properties.ReadOnly = baseLock OrElse designReadOnly.Contains(x)
            Next
        Next
        ' Set after the loop, so it overrides baseLock if this editor sits in one of those
        ' containers.
        edtNextUser.Properties.ReadOnly = Not CanEdit
        For Each b As Control In {CButton2, CButton20, CButton21}
            b.Enabled = Not baseLock
        Next
        For Each b As Control In {CButton1, CButton3, CButton16, CButton17, CButton7, CButton8}
            b.Enabled = Not payLock
        Next
        btnAddHX.Enabled = Not hxLock
        btnDelHX.Enabled = Not hxLock
        GridView5.OptionsBehavior.ReadOnly = baseLock
        GridView2.OptionsBehavior.ReadOnly = payLock
        GridView3.OptionsBehavior.ReadOnly = payLock
        GridView1.OptionsBehavior.ReadOnly = hxLock
        ' This second pass overrides everything above, including the designer-state restore, and
        ' leaves only the buttons in keep enabled.
        If Not CanEdit Then
            For Each x As BaseEdit In All(Of BaseEdit)(Me)
                x.Properties.ReadOnly = True
            Next
            Dim keep As Control() = {btnClose, btnPrint, btnAttachment, btnImage, CButton22}
            For Each b As SimpleButton In All(Of SimpleButton)(Me)
                If Not keep.Contains(b) Then b.Enabled = False
            Next
            miMenul.Enabled = False
            grvJS.OptionsBehavior.ReadOnly = True
        End If
    End Sub

    Private Shared Function All(Of T As Control)(ByVal c As Control) As IEnumerable(Of T)
        ' Depth-first: each child is yielded if it is of type T, followed by all of its
        ' descendants, so nested panels and tab pages are covered; c itself is not included.
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) New Control() {x}.OfType(Of T)().Concat(All(Of T)(x)))
    End Function

    ''' <summary>The totals the grids make up: 汇款总额, 杂费支出 and 回销总额 (which the 财务核销 check compares).</summary>
    Private Sub RefreshAmount()
        Dim dr As DataRow = ds.Tables("IFM_DAMAGE").Rows(0)
        ' SUM over a table with no rows gives DBNull, so a total becomes null rather than 0; PAY
        ' rows of 100 and 50 give AMOUNT 150.
        dr("AMOUNT") = ds.Tables("IFM_DAMAGE_PAY").Compute("SUM(AMOUNT)", "")
        dr("ZA_ALL") = ds.Tables("IFM_DAMAGE_PAY2").Compute("SUM(AMOUNT)", "")
        dr("HUI_AMOUNT") = ds.Tables("IFM_DAMAGE_HX").Compute("SUM(HX_AMOUNT)", "")
    End Sub

    ''' <summary>
    ''' 保存: the claim and its rows. A changed 处理进度 (CLJD) goes onto the car, as the sign-off does.
    ''' </summary>
    Private Sub CSaveButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSave.Click
        For Each v As GridView In {GridView1, GridView2, GridView3, GridView5}
            ' Commits a value still being typed in a cell to the DataTable, so it is included in
            ' the sums and in the save.
            v.CloseEditor()
            v.UpdateCurrentRow()
        Next
        RefreshAmount()
        Dim dr As DataRow = ds.Tables("IFM_DAMAGE").Rows(0)
        ' Computed before the save because AcceptChanges discards the Original version; a new row
        ' always counts, and CLJD going from "A" to "B" counts as changed.
        Dim cljdChanged As Boolean = dr.RowState = DataRowState.Added OrElse (dr.RowState = DataRowState.Modified AndAlso dr("CLJD", DataRowVersion.Original).ToString <> dr("CLJD").ToString)
        If UIProxy.UpdateDataSet(ds) Then
            ' Clears HasChanges, so FormClosing no longer asks for confirmation.
            ds.AcceptChanges()
            hasSave = True
            If cljdChanged Then
                ' Every car row with the claim's CAR_ID is stamped with the new progress, the user
                ' and the application server's time.
                Dim cars As DataSet = TableRows("IFM_PRE_LIST", "CAR_ID", dr("CAR_ID"))
                For Each car As DataRow In cars.Tables(0).Rows
                    car("B_DMG") = 1
                    car("DMG_DO") = dr("CLJD")
                    car("DMG_DO_BY") = UserInfo.userName
                    car("DMG_DO_DATE") = UIProxy.GetAppServerDateTime
                Next
                UIProxy.UpdateDataSet(cars)
            End If
            AlertControl1.Show(Me, "", "保存成功")
            ' Re-run so that sign-off fields saved just now take effect as locks.
            RefreshEditable()
        Else
            MessageBox.Show("保存失败，请检查字段录入是否超长")
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmDamageEdit_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' dsjs is checked as well; the close is cancelled unless the user picks OK.
        If (ds IsNot Nothing AndAlso ds.HasChanges) OrElse (dsjs IsNot Nothing AndAlso dsjs.HasChanges) Then
            e.Cancel = MessageBox.Show("数据未保存，请问是否确定关闭？", "提示", MessageBoxButtons.OKCancel) <> DialogResult.OK
        End If
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrint.Click
        Dim frm As New frmReportSelect()
        frm.SourceName = "质损单"
        frm.rowID = DamageID
        frm.ShowDialog()
    End Sub

    Private Sub btnAttachment_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAttachment.Click
        CommonHelper.MenuButtonClick(Me.btnAttachment, Me.cm)
    End Sub

    Private Sub miLook_Click(ByVal sender As Object, ByVal e As EventArgs) Handles miLook.Click
        Dim f As New frmCarAttachment2
        f.Text = "查看附件"
        f.ItemId = DamageID
        f.ShowDialog()
        ' Reloads the pictures after the viewer closes, since attachments may have changed.
        btnImage_Click(sender, e)
    End Sub

    Private Sub miMenul_Click(ByVal sender As Object, ByVal e As EventArgs) Handles miMenul.Click
        Dim od As New OpenFileDialog With {.Multiselect = True}
        If od.ShowDialog() <> DialogResult.OK Then Return
        ' The always-false filter returns an empty table with the attachment schema, ready for new
        ' rows.
        Dim att As DataSet = UIProxy.GetDataSet("IFM_CAR_ATTACHMENT", " AND 1=0")
        For Each path As String In od.FileNames
            Dim r As DataRow = att.Tables(0).NewRow
            r("ATTACHMENT_ID") = UIProxy.GetPKID()
            r("ITEM_ID") = DamageID
            r("NAME") = IO.Path.GetFileNameWithoutExtension(path)
            r("POSTFIX") = IO.Path.GetExtension(path).TrimStart("."c)
            ' A row is added only after a successful upload, so a failed file leaves no database
            ' row; the server name ID.extension matches what bgwPic_DoWork downloads.
            If UIProxy.UploadFile(path, "\Attachment\" & r("ATTACHMENT_ID").ToString & "." & r("POSTFIX").ToString) Then att.Tables(0).Rows.Add(r)
        Next
        If UIProxy.UpdateDataSet(att) Then
            ' The count covers only files that uploaded.
            MessageBox.Show("上传成功" & att.Tables(0).Rows.Count & "个附件")
        Else
            MessageBox.Show("数据库写入失败")
        End If
        btnImage_Click(sender, e)
    End Sub

    Private Sub btnImage_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnImage.Click
        If Not bgwPic.IsBusy Then bgwPic.RunWorkerAsync(DamageID)
    End Sub

    ''' <summary>Fetches the claim's picture attachments (at most six) into Temp; pic1–pic6 show them.</summary>
    Private Sub bgwPic_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwPic.DoWork
        Dim n As Integer = 0
        ' Sorting by ATTACHMENT_ID keeps the slot order the same on each load.
        For Each r As DataRow In TableRows("IFM_CAR_ATTACHMENT", "ITEM_ID", e.Argument).Tables(0).Select("", "ATTACHMENT_ID")
            Dim name As String = r("ATTACHMENT_ID").ToString & "." & r("POSTFIX").ToString
            Dim local As String = IO.Path.Combine(Application.StartupPath, "Temp", name)
            ' The extension test ignores case, and a failed download does not use a slot: with
            ' seven JPGs where the third fails, the pictures come from the 1st, 2nd and 4th–7th
            ' files.
            If n < 6 AndAlso {"jpg", "jpeg", "png", "bmp", "gif"}.Contains(r("POSTFIX").ToString.ToLower) AndAlso UIProxy.DownloadFile("\Attachment\" & name, local) Then
                n += 1
                ' The progress value is the 1-based slot number, which ProgressChanged turns into
                ' an index.
                bgwPic.ReportProgress(n, local)
            End If
        Next
        e.Result = n
    End Sub

    Private Function Pics() As PictureEdit()
        Return {pic1, pic2, pic3, pic4, pic5, pic6}
    End Function

    Private Sub bgwPic_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles bgwPic.ProgressChanged
        ' The form can close while the worker is still downloading.
        If IsDisposed Then Return
        Dim p As PictureEdit = Pics()(e.ProgressPercentage - 1)
        p.EditValue = IO.File.ReadAllBytes(e.UserState.ToString)
        p.Tag = e.UserState
    End Sub

    Private Sub bgwPic_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwPic.RunWorkerCompleted
        ' When the worker fails, the pictures already loaded stay and the remaining slots are not
        ' cleared.
        If IsDisposed OrElse e.Error IsNot Nothing Then Return
        ' Clears the slots left unfilled this time: n = 2 clears pic3–pic6, and n = 6 clears none.
        For i As Integer = CInt(e.Result) To 5
            Pics()(i).EditValue = Nothing
            Pics()(i).Tag = Nothing
        Next
    End Sub

    Private Sub pic_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles pic1.DoubleClick, pic2.DoubleClick, pic3.DoubleClick, pic4.DoubleClick, pic5.DoubleClick, pic6.DoubleClick
        ' Tag holds the local path set in ProgressChanged; an empty slot has none and opens the
        ' attachment viewer instead, while a filled one opens the file with its associated
        ' program.
        Dim path As Object = CType(sender, PictureEdit).Tag
        If path Is Nothing Then
            miLook_Click(sender, e)
        Else
            Process.Start(path.ToString)
        End If
    End Sub

End Class
