Imports DevExpress.XtraGrid.Views.Base
Imports TMS.GUI.LogixConnector
Imports System.Web
Imports System.Net
Imports DevExpress.XtraEditors
Imports QUANEREL.Common
Imports TMS.Model
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' Shows one transport transaction, picked by TransID, with its charges, vehicles, route lines and
''' receipt photos, and moves it through an approval chain set up in S_APPROVE_CONFIG. Load fills
''' the charge-type list, then InitData calls GetData, which rebuilds ds and dsHistory from the
''' database and reads trans and charges from the remote API. GetData then calls getCurrApproveName
''' to set the approve and reject buttons. Approve, reject and item-approval actions write
''' APPROVE_STATUS and history rows, then call ApproveCharge; when the remote call succeeds,
''' RefreshExpense and SynData copy the remote status and charges back into ACC_CHARGE. When trans
''' is Nothing the form switches to manual mode, where charges are edited as local ACC_CHARGE rows
''' in grdSG.
''' </summary>
Public Class frmNewExpense
    ''' <summary>
    ''' Set to the new status name after a successful approve or reject, so the caller can read the
    ''' result once the form closes.
    ''' </summary>
    Public ApproveStatus As String = ""
    ''' <summary>
    ''' Must be set before the form loads. An empty value makes GetData and SaveRemark return at
    ''' once; prev/next navigation replaces it.
    ''' </summary>
    Public TransID As String = ""
    ''' <summary>
    ''' Read once when the form is built and sent as group_id and cgid to the remote API;
    ''' ApproveCharge reads its own copy from the same config key.
    ''' </summary>
    Private MyGroupID As String = QUANEREL.Common.CommonHelper.GetGmConfig(GmConfig.小程序CGID)
    ''' <summary>
    ''' After GetData this holds the IFM_JOB_TRANS, IFM_PRE_LIST, IFM_TRANS_LINE and ACC_CHARGE
    ''' tables. Approve and reject code reads Rows(0) of IFM_JOB_TRANS as the current transaction.
    ''' </summary>
    Public ds As DataSet
    ''' <summary>
    ''' Approval history rows for the transaction, bound to grdApprove. Their APPROVE_STATUS text
    ''' also decides which item approvals count as done.
    ''' </summary>
    Public dsHistory As DataSet
    ''' <summary>
    ''' Remote transaction object. Nothing means the transaction is not on the remote platform, and
    ''' every button then takes its manual-mode branch.
    ''' </summary>
    Private trans As JObject
    ''' <summary>
    ''' Remote charge objects bound to grdData. The add and delete buttons change this array in
    ''' place, and synCharge posts it back.
    ''' </summary>
    Private charges As JArray
    Private currApproveBy As String = ""
    Private currRemark As String = ""
    ''' <summary>
    ''' Item approval names supplied by the caller; InitData builds one approve menu entry for each.
    ''' </summary>
    Public approveItems As ArrayList = New ArrayList
    ''' <summary>
    ''' The caller's list view; the prev/next buttons move its focus and reload the form for the
    ''' newly focused row.
    ''' </summary>
    Public grv As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' The caller's list row; its APPROVE_STATUS is overwritten after each successful approve or
    ''' reject so the list matches the form.
    ''' </summary>
    Public gridRow As DataRow
    Dim cgid As String = QUANEREL.Common.CommonHelper.GetGmConfig(GmConfig.小程序CGID)

    ''' <summary>
    ''' Charge types are loaded before the data so the repCharge dropdown already has its choices
    ''' when the grids bind.
    ''' </summary>
    Private Sub frmNewExpense_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        grvCar.RowHeight = 23
        getChargeTypelist()
        InitData()
    End Sub

    Public Sub getChargeTypelist()
        ' The API answers with JSON holding a status field and a chargeType array.
        Dim uri As New Uri(VendorUrl("https://expense-api.example/tms/server/client/api.php?fun=getChargeTypeList&cgid=" + cgid))
        Dim wbRq As HttpWebRequest = WebRequest.CreateDefault(uri)
        wbRq.Method = "GET"
        Dim wbRp As HttpWebResponse = wbRq.GetResponse()
        Dim rpStream As System.IO.Stream = wbRp.GetResponseStream
        Dim srd As New System.IO.StreamReader(rpStream)

        Dim strResult As String = srd.ReadToEnd()
        srd.Close()
        wbRp.Close()
        Dim result As JObject = JsonConvert.DeserializeObject(strResult)
        ' If the status is anything other than "ok", the existing dropdown items are left as they
        ' are.
        If result.GetValue("status").ToString = "ok" Then
            Dim chargeTypes As JArray = result.GetValue("chargeType")
            ' Clearing first keeps repeated calls from adding the same entries twice.
            repCharge.Items.Clear()
            For Each ct As JObject In chargeTypes
                ' Only charge types whose B_SEL is "1" are offered.
                If ct.GetValue("B_SEL").ToString = "1" Then
                    repCharge.Items.Add(ct.GetValue("CHARGE_TYPE").ToString)
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Runs on load and again on every prev/next step, so all bindings and menus are rebuilt from
    ''' scratch for the current TransID.
    ''' </summary>
    Public Sub InitData()

        ' Unbinding first keeps the grids from showing the previous transaction while the new data
        ' loads.
        grdData.DataSource = Nothing
        grdCar.DataSource = Nothing
        grdLine.DataSource = Nothing
        CGridControl1.DataSource = Nothing

        GetData()
        ' Both menus are cleared, because the handlers added below would otherwise pile up each
        ' time InitData runs.
        cm.MenuItems.Clear()
        cm2.MenuItems.Clear()
        For Each item As String In approveItems
            Dim mi As New MenuItem : mi.Text = item : AddHandler mi.Click, AddressOf itemApprove
            cm.MenuItems.Add(mi)
        Next
        ' The revert menu lists only items that already have a history row whose status text
        ' contains the item name. Example: item "X" with history "X已审核" gets a revert entry. The
        ' match is by substring, so item "X" would also match a row for item "XY".
        For Each item As String In approveItems
            Dim b_back As Boolean = False
            For Each historyRow As DataRow In dsHistory.Tables(0).Rows
                'item fill then possible to revert
                If historyRow("APPROVE_STATUS").ToString.Contains(item) Then
                    b_back = True
                    Exit For
                End If
            Next
            If b_back Then
                Dim mi As New MenuItem : mi.Text = item : AddHandler mi.Click, AddressOf RevertItemApprove
                cm2.MenuItems.Add(mi)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds all state for the current TransID in this order: info grid, ds, history, button
    ''' state, remote trans and charges, then the bindings.
    ''' </summary>
    Public Sub GetData()
        If TransID = "" Then
            Exit Sub
        End If
        ' The base SQL for the read-only info grid is kept in GRID_BIZ_TYPE and narrowed to this
        ' transaction by the filter passed next.
        Dim biz As String = TMS.GUI.LogixConnector.UIProxy.GetSingleValBySQL("SELECT BIZ_SQL FROM GRID_BIZ_TYPE WHERE biz_type='报销审核派车单' ")
        Dim dssg As DataSet = CommonHelper.getGridData(biz, " and ifm_job_trans.trans_id='" & TransID & "'", "派车单信息")

        ' ds starts from IFM_JOB_TRANS and the other tables are merged in under their own names,
        ' which the later ds.Tables("...") lookups depend on.
        ds = TMS.GUI.LogixConnector.UIProxy.GetDataSet("IFM_JOB_TRANS", " AND TRANS_ID = '" & TransID & "'")
        ds.Merge(CommonHelper.getGridData(grdCar.SQL, " and IFM_PRE_LIST.trans_id = '" & TransID & "'", "IFM_PRE_LIST"))
        ds.Merge(CommonHelper.getGridData(grdLine.SQL, " and ifm_trans_line.trans_id = '" & TransID & "'", "IFM_TRANS_LINE"))
        ds.Merge(TMS.GUI.LogixConnector.UIProxy.GetDataSet("ACC_CHARGE", " AND TRANS_ID=" & TransID))

        ' History is re-read on every load, so rows added by other users appear here too.
        dsHistory = TMS.GUI.LogixConnector.UIProxy.GetDataSet("S_APPROVE_HISTORY", " AND TRANS_ID=" & TransID)
        grdApprove.DataSource = dsHistory.Tables(0)

        ' getCurrApproveName reads the status straight from the database, not from ds.
        getCurrApproveName()

        ' Fetches the remote copy of the transaction ("trans") and its charge list ("charges") for
        ' this group and transaction.
        Dim uri As New Uri(VendorUrl("https://expense-api.example/tms/server/client/api.php?fun=getTransAndCharges&group_id=" + MyGroupID + "&tms_trans_id=" + TransID))
        Dim wbRq As HttpWebRequest = WebRequest.CreateDefault(uri)
        wbRq.Method = "GET"
        Dim wbRp As HttpWebResponse = wbRq.GetResponse()
        Dim rpStream As System.IO.Stream = wbRp.GetResponseStream
        Dim srd As New System.IO.StreamReader(rpStream)

        Dim strResult As String = srd.ReadToEnd()
        srd.Close()
        wbRp.Close()
        Dim result As JObject = JsonConvert.DeserializeObject(strResult)
        Me.trans = result.GetValue("trans")
        Me.charges = result.GetValue("charges")
        ' This visibility switch is the mode flag the user sees: grdSG shows local ACC_CHARGE rows
        ' when there is no remote trans, and grdData shows the remote charges otherwise.
        If Me.trans Is Nothing Then
            grdSG.Visible = True
            grdData.Visible = False
        Else
            grdSG.Visible = False
            grdData.Visible = True
        End If

        grdSG.DataSource = ds.Tables("ACC_CHARGE")

        CGridControl1.DataSource = dssg.Tables(0)
        grdData.DataSource = charges
        grdCar.DataSource = ds.Tables("IFM_PRE_LIST")
        grdLine.DataSource = ds.Tables("IFM_TRANS_LINE")
        BindFields(Me, ds)
        ' Shows the photos of whichever charge row is focused after the grid is rebound.
        showPic()
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        showPic()
    End Sub

    Private Sub showPic()
        If Me.GridView1.FocusedRowHandle < 0 Then
            edtPic2.Image = Nothing
            edtPic.Image = Nothing
            Exit Sub
        End If
        Dim jo As JObject = GridView1.GetFocusedRow
        If Not jo("CHARGE_IMG") Is Nothing AndAlso jo("CHARGE_IMG").ToString <> "" Then
            Dim request As WebRequest = WebRequest.Create(VendorUrl("https://" & jo("CHARGE_IMG").ToString))
            Dim stream As System.IO.Stream = request.GetResponse().GetResponseStream()
            Dim im As Image = Image.FromStream(stream)
            Me.edtPic.Image = im
        Else
            Me.edtPic.Image = Nothing
        End If
        ' The second photo field may hold the literal text "undefined", which is treated the same
        ' as having no photo.
        If Not jo("CHARGE_IMG2") Is Nothing AndAlso jo("CHARGE_IMG2").ToString <> "undefined" AndAlso jo("CHARGE_IMG2").ToString <> "" Then
            Dim request As WebRequest = WebRequest.Create(VendorUrl("https://" & jo("CHARGE_IMG2").ToString))
            Dim stream As System.IO.Stream = request.GetResponse().GetResponseStream()
            Dim im As Image = Image.FromStream(stream)
            Me.edtPic2.Image = im
        Else
            Me.edtPic2.Image = Nothing
        End If

    End Sub

    ''' <summary>
    ''' This handler has no Handles clause; it only runs from the edtPic double-click, which passes
    ''' Nothing for both arguments.
    ''' </summary>
    Private Sub btnViewImg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If
        Dim jo As JObject = GridView1.GetFocusedRow
        If Not jo("CHARGE_IMG") Is Nothing AndAlso jo("CHARGE_IMG").ToString <> "" Then
            OpenChargeImage(jo("CHARGE_IMG").ToString)
        Else
            MessageBox.Show("没有照片可以查看")
        End If
    End Sub

    ''' <summary>
    ''' Downloads the image, decodes it only to learn its format, and saves it under a fixed temp
    ''' name before opening it with the shell's default program. Each call overwrites the previous
    ''' file, and the Temp folder must already exist under StartupPath.
    ''' </summary>
    Private Sub OpenChargeImage(ByVal imgPath As String)
        Dim myWebClient As New System.Net.WebClient()
        Dim data As Byte() = myWebClient.DownloadData(VendorUrl("https://" & imgPath))
        Dim fileExt As String = ""
        Using ms As New System.IO.MemoryStream(data)
            Using im As System.Drawing.Image = System.Drawing.Image.FromStream(ms)
                For Each codec As System.Drawing.Imaging.ImageCodecInfo In System.Drawing.Imaging.ImageCodecInfo.GetImageDecoders()
                    If codec.FormatID = im.RawFormat.Guid Then
                        ' Takes the first pattern of the matching decoder. Example:
                        ' "*.JPG;*.JPEG;*.JPE;*.JFIF" splits to "*.JPG", trims to ".JPG" and
                        ' lowercases to ".jpg", giving "pic.jpg". If no decoder matches, the file
                        ' is named just "pic".
                        fileExt = codec.FilenameExtension.Split(New Char() {";"c})(0).TrimStart("*"c).ToLowerInvariant()
                        Exit For
                    End If
                Next
            End Using
        End Using
        Dim filePath As String = Application.StartupPath + "\Temp\pic" + fileExt
        System.IO.File.WriteAllBytes(filePath, data)
        System.Diagnostics.Process.Start(filePath)
    End Sub

    ''' <summary>
    ''' Works out the next approval step. It maps the current status name to its STATUS_CODE
    ''' (defaulting to "10" when not found) and takes the first config with a higher code. Example:
    ''' codes 10, 20, 30, 40 with current 20 give rows 30 and 40, so the button is labelled with the
    ''' name for code 30.
    ''' </summary>
    Private Sub getCurrApproveName()
        Dim currapf As String = TMS.GUI.LogixConnector.UIProxy.GetSingleValBySQL("SELECT APPROVE_STATUS FROM IFM_JOB_TRANS WHERE TRANS_ID = '" & TransID & "'")
        Dim status_code As String = TMS.GUI.LogixConnector.UIProxy.GetSingleValBySQL("SELECT STATUS_CODE FROM S_APPROVE_CONFIG WHERE STATUS_NAME = '" & currapf & "'")
        If status_code = "" Then
            status_code = "10"
        End If
        ' The reject privilege belongs to the current status, not to the next step.
        Dim rejectPriv As String = TMS.GUI.LogixConnector.UIProxy.GetSingleValBySQL("SELECT PRIVILEGE_ID FROM S_APPROVE_CONFIG WHERE STATUS_NAME = '" & currapf & "'")

        Dim dt As DataTable = TMS.GUI.LogixConnector.UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", New Object() {"SELECT * FROM S_APPROVE_CONFIG WHERE STATUS_CODE>" & status_code & "  ORDER BY STATUS_CODE "}).Tables(0)
        If dt.Rows.Count > 0 Then
            ' Both buttons are enabled first and then narrowed only where a privilege is
            ' configured; an empty PRIVILEGE_ID leaves the action open to every user.
            btnReject.Enabled = True
            btnApprove.Enabled = True
            btnApprove.Text = dt.Rows(0)("STATUS_NAME").ToString
            Dim currPriv As String = dt.Rows(0)("PRIVILEGE_ID").ToString
            If currPriv <> "" Then
                btnApprove.Enabled = UserInfo.HasPrivilege("0320" & currPriv)
            End If
            If rejectPriv <> "" Then
                ' Reject is allowed to holders of either the current status's privilege or the
                ' next step's privilege.
                btnReject.Enabled = UserInfo.HasPrivilege("0320" & rejectPriv) OrElse UserInfo.HasPrivilege("0320" & currPriv)
            End If

        Else
            btnApprove.Enabled = False
            btnApprove.Text = "审核完毕"
            ' With no later step, approving is disabled. Reject keeps its previous Enabled state
            ' unless a reject privilege is configured.
            If rejectPriv <> "" Then
                btnReject.Enabled = UserInfo.HasPrivilege("0320" & rejectPriv)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Validates the transaction, pushes the charge edits to the remote side, then applies the next
    ''' configured step in one of three ways, chosen by the step's flags.
    ''' </summary>
    Private Sub CApproveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApprove.Click
        Dim error_str As String = BizHelper.CheckMonoChargeApply(ds.Tables("IFM_JOB_TRANS").Rows(0))
        If error_str <> "" Then
            MessageBox.Show(error_str, "提示", MessageBoxButtons.OK)
            Return
        End If
        ' SaveChargeQuick calls GetData, which replaces ds, so the status read next comes from
        ' freshly loaded data.
        SaveChargeQuick()
        Dim currapf As String = ds.Tables("IFM_JOB_TRANS").Rows(0)("APPROVE_STATUS").ToString
        ' This is the same next-step lookup as getCurrApproveName, but it starts from the reloaded
        ' ds row.
        Dim status_code As String = TMS.GUI.LogixConnector.UIProxy.GetSingleValBySQL("SELECT STATUS_CODE FROM S_APPROVE_CONFIG WHERE STATUS_NAME = '" & currapf & "'")
        If status_code = "" Then
            status_code = "10"
        End If
        Dim dt As DataTable = TMS.GUI.LogixConnector.UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", New Object() {"SELECT * FROM S_APPROVE_CONFIG WHERE STATUS_CODE>" & status_code & "  ORDER BY STATUS_CODE "}).Tables(0)
        If dt.Rows.Count > 0 Then
            Dim config As DataRow = dt.Rows(0)

            ' B_APPROVE sends remote status "2" after asking for a comment; B_PAY records a driver
            ' payment and sends "3"; any other step is approved locally with no remote call.
            If config("B_APPROVE").ToString = "1" Then
                Dim frm As New frmValueMuti
                frm.edtValue.Text = "同意"
                frm.Text = "审批意见"
                If frm.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    ' ApproveCharge puts currRemark and currApproveBy into its request, so both
                    ' are set right before it is called.
                    currRemark = frm.edtValue.Text : currApproveBy = UserInfo.userName
                    ' The local status change and history row below go ahead whatever this
                    ' returns; res only decides which message is shown.
                    Dim res As String = ApproveCharge(TransID, "2")
                    ds.Tables("IFM_JOB_TRANS").Rows(0)("APPROVE_STATUS") = config("STATUS_NAME").ToString
                    If TMS.GUI.LogixConnector.UIProxy.UpdateDataSet(ds) Then
                        ds.AcceptChanges()
                        SaveRemark()
                        NewApproveHistory(config("STATUS_NAME").ToString, frm.edtValue.Text)
                    End If
                    If res = "" Then
                        MessageBox.Show("已审核")
                        ApproveStatus = config("STATUS_NAME").ToString
                        gridRow("APPROVE_STATUS") = ApproveStatus
                    Else
                        MessageBox.Show(res)
                    End If
                End If
            ElseIf config("B_PAY").ToString = "1" Then
                ' Loading the existing payments gives a table with the right schema; the new row
                ' is saved through its DataSet.
                Dim tb As DataTable = TMS.GUI.LogixConnector.UIProxy.GetDataSet("ACC_DRIVER_PAY", " AND TRANS_ID =" & TransID).Tables(0)
                Dim tran As DataRow = ds.Tables("IFM_JOB_TRANS").Rows(0)
                Dim frm As New frmDriverPay
                frm.edtPayAmount.EditValue = ""
                frm.driver = tran("DRIVER").ToString
                If frm.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    Dim row As DataRow = tb.NewRow
                    row("PAY_ID") = TMS.GUI.LogixConnector.UIProxy.GetPKID
                    row("DRIVER") = frm.edtDriver.Text
                    row("TRANS_ID") = TransID
                    row("PAY_BY") = frm.edtPayBy.Text
                    row("PAY_DATE") = frm.edtPayDate.EditValue
                    row("PAY_TYPE") = frm.edtPayType.Text
                    ' Val parses the leading number and stops at the first non-numeric character,
                    ' so "12.5元" becomes 12.5 and empty text becomes 0.
                    row("PAY_MONEY") = Val(frm.edtPayAmount.Text)
                    row("PAY_OIL") = Val(frm.edtPayOil.Text)
                    row("PAY_NO") = frm.edtPayNo.Text
                    row("CARD_NO") = frm.edtCardNo.Text
                    row("REMARK") = frm.edtRemark.Text

                    tb.Rows.Add(row)
                    ' The remote approval and status change happen only after the payment row is
                    ' saved. If the save fails, the added row is rolled back and the user is
                    ' warned about field length.
                    If TMS.GUI.LogixConnector.UIProxy.UpdateDataSet(tb.DataSet) Then
                        tb.AcceptChanges()
                        ' The remark is the pay type followed directly by the amount, for example
                        ' "Cash" and "100" give "Cash100".
                        currRemark = frm.edtPayType.Text & frm.edtPayAmount.Text : currApproveBy = UserInfo.userName
                        Dim res As String = ApproveCharge(TransID, "3")
                        ds.Tables("IFM_JOB_TRANS").Rows(0)("APPROVE_STATUS") = config("STATUS_NAME").ToString
                        If TMS.GUI.LogixConnector.UIProxy.UpdateDataSet(ds) Then
                            ds.AcceptChanges()
                            SaveRemark()
                            NewApproveHistory(config("STATUS_NAME").ToString, frm.edtPayType.Text & frm.edtPayAmount.Text)
                        End If
                        If res = "" Then
                            MessageBox.Show("操作完成")
                            ApproveStatus = config("STATUS_NAME").ToString
                            gridRow("APPROVE_STATUS") = ApproveStatus
                        Else
                            MessageBox.Show(res)
                        End If

                    Else
                        tb.RejectChanges()
                        MessageBox.Show("保存失败，请注意字段长度")
                    End If

                End If
            Else
                Dim frm As New frmValueMuti
                frm.edtValue.Text = "同意"
                frm.Text = "审批意见"
                If frm.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    ' Local-only step: the status and history change, and the remote charge status
                    ' is left untouched.
                    ds.Tables("IFM_JOB_TRANS").Rows(0)("APPROVE_STATUS") = config("STATUS_NAME").ToString
                    If TMS.GUI.LogixConnector.UIProxy.UpdateDataSet(ds) Then
                        ds.AcceptChanges()
                        SaveRemark()
                        NewApproveHistory(config("STATUS_NAME").ToString, frm.edtValue.Text)
                    End If
                    ApproveStatus = config("STATUS_NAME").ToString
                    gridRow("APPROVE_STATUS") = ApproveStatus
                    MessageBox.Show("已审核")
                End If
            End If

        Else
            MessageBox.Show("审批流程已全部完成，无须再操作")
        End If
        ' Runs even when a dialog was cancelled, so the button state always matches the database.
        getCurrApproveName()
    End Sub

    ''' <summary>
    ''' Appends one history row with a new key and the server's time, then saves it or rolls it
    ''' back. It also updates currRemark and currApproveBy, which a later ApproveCharge call will
    ''' send.
    ''' </summary>
    Public Sub NewApproveHistory(ByVal status As String, ByVal remark As String)
        Dim row As DataRow = dsHistory.Tables(0).NewRow
        row("INTER_ID") = TMS.GUI.LogixConnector.UIProxy.GetPKID
        row("TRANS_ID") = ds.Tables("IFM_JOB_TRANS").Rows(0)("TRANS_ID")
        row("APPROVE_BY") = UserInfo.userName
        row("APPROVE_DATE") = TMS.GUI.LogixConnector.UIProxy.GetAppServerDateTime
        row("APPROVE_STATUS") = status
        row("REMARK") = remark
        dsHistory.Tables(0).Rows.Add(row)
        If TMS.GUI.LogixConnector.UIProxy.UpdateDataSet(dsHistory) Then
            dsHistory.AcceptChanges()
        Else
            dsHistory.RejectChanges()
        End If
        Me.currRemark = remark
        Me.currApproveBy = UserInfo.userName
    End Sub

    ''' <summary>
    ''' Called by ApproveCharge after the remote side accepts a change. For a transaction whose
    ''' STATUS is "未发送" or empty, it stores the approve button's label as CHARGE_STATUS. Otherwise
    ''' it reads the remote charge status and syncs the charges.
    ''' </summary>
    Public Sub RefreshExpense()
        If ds.Tables("IFM_JOB_TRANS").Rows(0)("STATUS").ToString = "未发送" OrElse ds.Tables("IFM_JOB_TRANS").Rows(0)("STATUS").ToString = "" Then
            ' At this point the button still shows the step computed before the current action,
            ' because getCurrApproveName runs only after the action finishes.
            Dim txt As String = btnApprove.Text
            TMS.GUI.LogixConnector.UIProxy.ExeSql("UPDATE IFM_JOB_TRANS SET CHARGE_STATUS='" & txt & "' WHERE TRANS_ID = " & TransID)
        Else
            Dim uri As New Uri(VendorUrl("https://expense-api.example/tms/server/client/api.php?fun=GetExpenseAmount&TRANS_ID=" & TransID))
            Dim wbRq As HttpWebRequest = WebRequest.CreateDefault(uri)
            wbRq.Method = "GET"
            Dim wbRp As HttpWebResponse = wbRq.GetResponse()
            Dim rpStream As System.IO.Stream = wbRp.GetResponseStream
            Dim srd As New System.IO.StreamReader(rpStream)

            Dim strResult As String = srd.ReadToEnd()
            srd.Close()
            wbRp.Close()
            Dim result As JObject = JsonConvert.DeserializeObject(strResult)
            Dim trans As JObject = result.GetValue("trans")
            Dim status As String = ""
            ' Remote codes "0" to "3" map to fixed labels, and any other value gets the fallback
            ' label. These are the same codes ApproveCharge sends.
            If trans("CHARGE_STATUS").ToString = "0" Then
                status = "未申请"
            ElseIf trans("CHARGE_STATUS").ToString = "1" Then
                status = "已申请"
            ElseIf trans("CHARGE_STATUS").ToString = "2" Then
                status = "已审核"
            ElseIf trans("CHARGE_STATUS").ToString = "3" Then
                status = "已付款"
            Else
                status = "未明确状态"
            End If
            ' The row is changed and also written directly by SQL; the AcceptChanges below marks
            ' the change as done, so a later UpdateDataSet(ds) does not write it again.
            ds.Tables("IFM_JOB_TRANS").Rows(0)("CHARGE_STATUS") = status
            TMS.GUI.LogixConnector.UIProxy.ExeSql("UPDATE IFM_JOB_TRANS SET CHARGE_STATUS='" & status & "' WHERE TRANS_ID = " & TransID)
            SynData()
            ds.AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' Returns "" on success and the remote status text otherwise. It returns a message without
    ''' calling the API when no group is configured. CHARGE_STATUS is one of "0" (back to new), "1"
    ''' (applied), "2" (approved) or "3" (paid).
    ''' </summary>
    Public Function ApproveCharge(ByVal transID As String, ByVal CHARGE_STATUS As String) As String
        Dim MyGroupID As String = QUANEREL.Common.CommonHelper.GetGmConfig(GmConfig.小程序CGID)
        If MyGroupID = "" Then
            Return "没有和小程序对接"
        End If
        Dim uri As New Uri(VendorUrl("https://expense-api.example/tms/server/client/api.php?fun=ChargeApprove&CREATE_GROUP_ID=" & MyGroupID & "&CHARGE_STATUS=" & CHARGE_STATUS & "&TRANS_ID=" & transID & "&REMARK=" & currRemark & "&APPROVE_BY=" & currApproveBy))
        Dim wbRq As HttpWebRequest = WebRequest.CreateDefault(uri)
        wbRq.Method = "GET"
        Dim wbRp As HttpWebResponse = wbRq.GetResponse()
        Dim rpStream As System.IO.Stream = wbRp.GetResponseStream
        Dim srd As New System.IO.StreamReader(rpStream)

        Dim strResult As String = srd.ReadToEnd()
        srd.Close()
        wbRp.Close()
        Dim result As JObject = JsonConvert.DeserializeObject(strResult)

        Dim status As JValue = result.GetValue("status")
        ' Only an "ok" reply triggers RefreshExpense, which pulls the new status and charges back
        ' into the local tables.
        If status.ToString = "ok" Then
            RefreshExpense()
            Return ""
        End If
        Return status.ToString
    End Function

    ''' <summary>
    ''' Sends the transaction back to the status named in the current config's REJECT_TO, or to the
    ''' first config by status_code when REJECT_TO is empty. It asks for a reason and logs the
    ''' history entry with a prefix.
    ''' </summary>
    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReject.Click
        Dim currapf As String = ds.Tables("IFM_JOB_TRANS").Rows(0)("APPROVE_STATUS").ToString
        Dim rejectTo As String = TMS.GUI.LogixConnector.UIProxy.GetSingleValBySQL("SELECT REJECT_TO FROM S_APPROVE_CONFIG WHERE STATUS_NAME = '" & currapf & "'")
        Dim rejectConfig As DataRow
        If rejectTo = "" Then
            rejectConfig = TMS.GUI.LogixConnector.UIProxy.GetDataSet("S_APPROVE_CONFIG", " and 1=1 order by status_code").Tables(0).Rows(0)
        Else
            rejectConfig = TMS.GUI.LogixConnector.UIProxy.GetDataSet("S_APPROVE_CONFIG", " and status_name='" & rejectTo & "' ").Tables(0).Rows(0)
        End If
        Dim frm As New frmValueMuti
        frm.Text = "请输入审批退回原因"
        If frm.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ds.Tables("IFM_JOB_TRANS").Rows(0)("APPROVE_STATUS") = rejectConfig("STATUS_NAME").ToString
            If TMS.GUI.LogixConnector.UIProxy.UpdateDataSet(ds) Then
                ds.AcceptChanges()
                NewApproveHistory("退回至 " & rejectConfig("STATUS_NAME").ToString, frm.edtValue.Text)
                ' The target step's flags choose the remote code: B_NEW gives "0", B_APPLY gives
                ' "1", B_APPROVE gives "2", and a step with none of these changes only the local
                ' status.
                If rejectConfig("B_NEW").ToString = "1" Then
                    Dim res As String = ApproveCharge(TransID, "0")
                    If res = "" Then
                        MessageBox.Show("已退回")
                        ApproveStatus = rejectConfig("STATUS_NAME").ToString
                        gridRow("APPROVE_STATUS") = ApproveStatus
                    Else
                        MessageBox.Show(res)
                    End If
                ElseIf rejectConfig("B_APPLY").ToString = "1" Then
                    Dim res As String = ApproveCharge(TransID, "1")
                    If res = "" Then
                        MessageBox.Show("已退回")
                        ApproveStatus = rejectConfig("STATUS_NAME").ToString
                        gridRow("APPROVE_STATUS") = ApproveStatus
                    Else
                        MessageBox.Show(res)
                    End If
                ElseIf rejectConfig("B_APPROVE").ToString = "1" Then
                    Dim res As String = ApproveCharge(TransID, "2")
                    If res = "" Then
                        MessageBox.Show("已退回")
                        ApproveStatus = rejectConfig("STATUS_NAME").ToString
                        gridRow("APPROVE_STATUS") = ApproveStatus
                    Else
                        MessageBox.Show(res)
                    End If
                Else
                    MessageBox.Show("已退回")
                End If

                ' After a rejection, every history row whose status contains any item name is
                ' deleted, so item approvals must be redone. The loop runs backwards and leaves
                ' the inner loop after one delete, so no row is deleted twice.
                For i As Integer = dsHistory.Tables(0).Rows.Count - 1 To 0 Step -1
                    For Each item As String In approveItems
                        If dsHistory.Tables(0).Rows(i)("APPROVE_STATUS").ToString.Contains(item) Then
                            dsHistory.Tables(0).Rows(i).Delete()
                            Exit For
                        End If
                    Next
                Next
                If TMS.GUI.LogixConnector.UIProxy.UpdateDataSet(dsHistory) Then
                    dsHistory.AcceptChanges()
                Else
                    dsHistory.RejectChanges()
                End If
            End If

            getCurrApproveName()
        End If
    End Sub

    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub edtPic_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles edtPic.DoubleClick
        btnViewImg_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Replaces this transaction's B_EXPENSE=1 rows in ACC_CHARGE with fresh rows built from the
    ''' remote charges; it does nothing when charges is Nothing.
    ''' </summary>
    Public Sub SynData()
        'save charges to tms
        If charges Is Nothing Then
            Exit Sub
        End If

        ' The "1=0" filter returns no rows, giving an empty table with the ACC_CHARGE schema to
        ' fill.
        Dim tb As DataSet = TMS.GUI.LogixConnector.UIProxy.GetDataSet("ACC_CHARGE", " AND 1=0")
        Dim tran As DataRow = TMS.GUI.LogixConnector.UIProxy.GetDataSet("IFM_JOB_TRANS", " AND TRANS_ID = " & TransID).Tables(0).Rows(0)
        For Each co As JObject In charges
            Dim r As DataRow = tb.Tables(0).NewRow
            r("CHARGE_ID") = TMS.GUI.LogixConnector.UIProxy.GetPKID
            r("CHARGE_NAME") = co("CHARGE_NAME").ToString
            r("B_EXPENSE") = 1
            r("CREATE_DATE") = TMS.GUI.LogixConnector.UIProxy.GetAppServerDateTime
            r("CREATE_BY") = tran("DRIVER")
            r("AMOUNT") = Val(co("AMOUNT").ToString)
            r("DEL") = co("DEL").ToString
            ' Every copied row takes the remote transaction's charge status code as its B_APPROVE
            ' value.
            r("B_APPROVE") = Val(trans("CHARGE_STATUS").ToString)
            r("TRANS_ID") = tran("TRANS_ID")
            r("REMARK") = co("REMARK").ToString
            r("METERS_Z") = Val(co("METERS_Z").ToString)
            r("METERS_K") = Val(co("METERS_K").ToString)
            r("OIL") = Val(co("OIL").ToString)
            r("DM_DAY") = Val(co("DM_DAY").ToString)
            r("MAIN_TYPE") = co("MAIN_TYPE").ToString

            Dim url1 As String = If(co("CHARGE_IMG") Is Nothing, "", co("CHARGE_IMG").ToString)
            Dim url2 As String = If(co("CHARGE_IMG2") Is Nothing, "", co("CHARGE_IMG2").ToString)
            If url2 = "undefined" Then
                url2 = ""
            End If
            If url1 <> "" AndAlso Not url1.StartsWith("http") Then
                url1 = VendorUrl("https://" & url1)
            End If
            If url2 <> "" AndAlso Not url2.StartsWith("http") Then
                url2 = VendorUrl("https://" & url2)
            End If
            r("URL1") = url1
            r("URL2") = url2

            tb.Tables(0).Rows.Add(r)
        Next
        ' Manual rows (B_EXPENSE=2) are deleted only when there are remote rows to replace them
        ' and ds shows manual rows exist; the user is warned first.
        If tb.Tables(0).Rows.Count > 0 AndAlso ds.Tables("ACC_CHARGE").Select("B_EXPENSE=2").Length > 0 Then
            MessageBox.Show("手工录入的费用即将被提报费用覆盖")
            TMS.GUI.LogixConnector.UIProxy.ExeSql("DELETE ACC_CHARGE WHERE B_EXPENSE=2 and TRANS_ID = " & TransID)
        End If
        ' Old remote copies are always deleted before the insert, so running this repeatedly does
        ' not duplicate charges.
        TMS.GUI.LogixConnector.UIProxy.ExeSql("DELETE ACC_CHARGE WHERE B_EXPENSE=1 and TRANS_ID = " & TransID)
        If TMS.GUI.LogixConnector.UIProxy.UpdateDataSet(tb) Then
            ds.AcceptChanges()
        End If

    End Sub

    ''' <summary>
    ''' Opens the report chooser for this transaction, then optionally stamps B_PRINT with a label,
    ''' the user name and the server time joined with no separator.
    ''' </summary>
    Private Sub CPrintButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CPrintButton1.Click
        Dim frm As New QUANEREL.Common.frmReportSelect
        frm.SourceName = "报销单"
        frm.rowID = Me.TransID
        frm.ShowDialog()
        If MessageBox.Show("标记为已打印，是否确定？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            TMS.GUI.LogixConnector.UIProxy.ExeSql("UPDATE IFM_JOB_TRANS  SET B_PRINT = '已打印-" & UserInfo.userName() & TMS.GUI.LogixConnector.UIProxy.GetAppServerDateTime & "' where trans_id = '" & TransID & "'")
        End If
    End Sub

    ''' <summary>
    ''' Posts the edited charges to synCharge, then calls GetData to reload the remote state and
    ''' SynData to copy it into ACC_CHARGE. The reply body is read but not checked. Nothing happens
    ''' when trans is Nothing.
    ''' </summary>
    Private Sub SaveChargeQuick()
        If trans Is Nothing Then
            Exit Sub
        End If
        Dim setting = New JsonSerializerSettings()
        setting.StringEscapeHandling = StringEscapeHandling.EscapeNonAscii
        Dim postData1 As String = JsonConvert.SerializeObject(charges, setting)
        Dim url As String = VendorUrl("https://expense-api.example/tms/server/client/api.php?fun=synCharge&transid=" + TransID + "&cgid=" + MyGroupID)
        Dim request As HttpWebRequest = WebRequest.Create(url)

        Dim postData As String = postData1
        Dim byteData As Byte() = System.Text.Encoding.UTF8.GetBytes(postData)

        request.Method = "POST"
        request.ContentType = "application/x-www-form-urlencoded"
        request.ContentLength = byteData.Length

        Dim postStream As System.IO.Stream = request.GetRequestStream
        postStream.Write(byteData, 0, byteData.Length)

        Dim response As HttpWebResponse = request.GetResponse()

        Dim str As String = New System.IO.StreamReader(response.GetResponseStream).ReadToEnd

        postStream.Close()
        response.Close()

        '完成后重新抓取费用
        GetData()
        '同步到TMS
        SynData()
    End Sub
    ''' <summary>
    ''' In manual mode this saves the local ACC_CHARGE edits held in ds; otherwise it does the same
    ''' post, reload and sync as SaveChargeQuick.
    ''' </summary>
    Private Sub CButton1_Click_1(sender As Object, e As EventArgs) Handles CButton1.Click
        If trans Is Nothing Then
            If TMS.GUI.LogixConnector.UIProxy.UpdateDataSet(ds) Then
                ds.AcceptChanges()
                MessageBox.Show("手工录入已保存！")
            Else
                MessageBox.Show("派车单没有同步到小程序平台，无法同步费用信息")
            End If
            Exit Sub
        End If
        Dim setting = New JsonSerializerSettings()
        setting.StringEscapeHandling = StringEscapeHandling.EscapeNonAscii
        Dim postData1 As String = JsonConvert.SerializeObject(charges, setting)
        Dim url As String = VendorUrl("https://expense-api.example/tms/server/client/api.php?fun=synCharge&transid=" + TransID + "&cgid=" + MyGroupID)
        Dim request As HttpWebRequest = WebRequest.Create(url)

        Dim postData As String = postData1
        Dim byteData As Byte() = System.Text.Encoding.UTF8.GetBytes(postData)

        request.Method = "POST"
        request.ContentType = "application/x-www-form-urlencoded"
        request.ContentLength = byteData.Length

        Dim postStream As System.IO.Stream = request.GetRequestStream
        postStream.Write(byteData, 0, byteData.Length)

        Dim response As HttpWebResponse = request.GetResponse()

        Dim str As String = New System.IO.StreamReader(response.GetResponseStream).ReadToEnd

        postStream.Close()
        response.Close()

        '完成后重新抓取费用
        GetData()
        '同步到TMS
        SynData()
    End Sub

    ''' <summary>
    ''' Adds a blank charge. In manual mode it is an ACC_CHARGE row tagged B_EXPENSE=2, which
    ''' SynData later treats as manual; otherwise it is an empty object appended to charges for the
    ''' grid to show. Any exception is ignored.
    ''' </summary>
    Private Sub CButton2_Click(sender As Object, e As EventArgs) Handles CButton2.Click
        Try

            If trans Is Nothing Then
                Dim row As DataRow = ds.Tables("ACC_CHARGE").NewRow
                row("CHARGE_ID") = TMS.GUI.LogixConnector.UIProxy.GetPKID
                row("B_EXPENSE") = 2
                row("TRANS_ID") = TransID
                row("CREATE_DATE") = TMS.GUI.LogixConnector.UIProxy.GetAppServerDateTime
                row("CREATE_BY") = UserInfo.userName
                ds.Tables("ACC_CHARGE").Rows.Add(row)
                Exit Sub
            End If
            Dim jo As New JObject
            charges.Add(jo)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected charge. Manual rows are marked Deleted and saved by the save button.
    ''' Remote charges that have an ID are flagged B_DEL=1 so the server can learn of the deletion;
    ''' charges without an ID were never sent and are simply removed from the array.
    ''' </summary>
    Private Sub CButton3_Click(sender As Object, e As EventArgs) Handles CButton3.Click
        Try

            If trans Is Nothing Then

                Dim row As DataRow = CommonHelper.GetSelectDataRow(grdSG)
                If row Is Nothing Then
                    Exit Sub
                End If
                row.Delete()
                Exit Sub
            End If
            Dim jo As JObject = Me.GridView1.GetFocusedRow
            If Not jo("ID") Is Nothing AndAlso jo("ID").ToString <> "" Then
                jo("B_DEL") = 1
                ' Moving the focus makes the grid repaint the flagged row as struck out. On the
                ' last row it jumps to the first row and refreshes the data.
                If Me.GridView1.IsLastVisibleRow Then
                    Me.GridView1.MoveFirst()
                    GridView1.RefreshData()
                Else
                    Me.GridView1.MoveNext()
                End If
            Else
                charges.Remove(jo)
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub CButton4_Click(sender As Object, e As EventArgs) Handles CButton4.Click

        SaveRemark()

    End Sub

    ''' <summary>
    ''' Saves the remark box into APPROVE_REMARK. Single quotes are doubled before the text goes
    ''' into the SQL, so "it's" is stored from "it''s".
    ''' </summary>
    Public Sub SaveRemark()
        If TransID = "" Then
            Exit Sub
        End If

        TMS.GUI.LogixConnector.UIProxy.ExeSql("UPDATE IFM_JOB_TRANS SET APPROVE_REMARK = '" & Replace(edtRemark.Text, "'", "''") & "' where trans_id = '" & TransID & "'")
        lblREMARKSave.Text = "已保存"
    End Sub

    Private Sub CButton5_Click(sender As Object, e As EventArgs) Handles CButton5.Click
        GetData()
    End Sub

    ''' <summary>
    ''' Draws rows flagged B_DEL=1 struck out and grey. A row with no B_DEL key makes ToString fail,
    ''' and the empty Catch leaves that row with normal styling.
    ''' </summary>
    Private Sub GridView1_RowStyle_1(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles GridView1.RowStyle
        If e.RowHandle < 0 Then Exit Sub
        If Me.GridView1.GetRow(e.RowHandle) Is Nothing Then Exit Sub
        Try
            Dim jo As JObject = Me.GridView1.GetRow(e.RowHandle)
            If jo("B_DEL").ToString = "1" Then
                e.Appearance.Font = New Font("Tahoma", 9, FontStyle.Strikeout)
                e.Appearance.ForeColor = Color.Gray
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Uses the same "undefined" and empty checks for the second photo as showPic.
    ''' </summary>
    Private Sub edtPic2_DoubleClick(sender As Object, e As EventArgs) Handles edtPic2.DoubleClick
        If Me.GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If
        Dim jo As JObject = GridView1.GetFocusedRow

        If Not jo("CHARGE_IMG2") Is Nothing AndAlso jo("CHARGE_IMG2").ToString <> "undefined" AndAlso jo("CHARGE_IMG2").ToString <> "" Then
            OpenChargeImage(jo("CHARGE_IMG2").ToString)
        Else
            MessageBox.Show("没有照片可以查看")
        End If
    End Sub

    Private Sub DropDownButton1_Click(sender As Object, e As EventArgs) Handles DropDownButton1.Click
        CommonHelper.MenuButtonClick(DropDownButton1, cm)
    End Sub

    Private Sub DropDownButton2_Click(sender As Object, e As EventArgs) Handles DropDownButton2.Click
        CommonHelper.MenuButtonClick(DropDownButton2, cm2)
    End Sub

    ''' <summary>
    ''' An item can be approved only once: any history row whose status contains the item name
    ''' blocks it. On success it logs an approved row, adds a matching revert menu entry, and sends
    ''' remote status "2" while ignoring the result.
    ''' </summary>
    Private Sub itemApprove(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim mi As MenuItem = sender
        Dim canApprove As Boolean = True
        For Each row As DataRow In dsHistory.Tables(0).Rows
            If row("APPROVE_STATUS").ToString.Contains(mi.Text) Then
                canApprove = False
                Exit For
            End If
        Next
        If canApprove Then
            Dim row As DataRow = dsHistory.Tables(0).NewRow
            row("INTER_ID") = TMS.GUI.LogixConnector.UIProxy.GetPKID
            row("TRANS_ID") = ds.Tables("IFM_JOB_TRANS").Rows(0)("TRANS_ID")
            row("APPROVE_BY") = UserInfo.userName
            row("APPROVE_DATE") = TMS.GUI.LogixConnector.UIProxy.GetAppServerDateTime
            row("APPROVE_STATUS") = mi.Text & "已审核"
            row("REMARK") = "同意"
            dsHistory.Tables(0).Rows.Add(row)
            If TMS.GUI.LogixConnector.UIProxy.UpdateDataSet(dsHistory) Then
                dsHistory.AcceptChanges()
            Else
                dsHistory.RejectChanges()
            End If
            Dim tmpMI As New MenuItem : tmpMI.Text = mi.Text : AddHandler tmpMI.Click, AddressOf RevertItemApprove
            cm2.MenuItems.Add(tmpMI)

            currRemark = "同意" : currApproveBy = UserInfo.userName
            ApproveCharge(TransID, "2")

        Else
            MessageBox.Show(mi.Text & "已审核，无需再次操作")
        End If
    End Sub

    ''' <summary>
    ''' Deletes the first history row matching the item, saves the change, and removes that item's
    ''' revert entry.
    ''' </summary>
    Private Sub RevertItemApprove(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim mi As MenuItem = sender
        For Each row As DataRow In dsHistory.Tables(0).Rows
            If row("APPROVE_STATUS").ToString.Contains(mi.Text) Then
                row.Delete()
                Exit For
            End If
        Next
        If TMS.GUI.LogixConnector.UIProxy.UpdateDataSet(dsHistory) Then
            dsHistory.AcceptChanges()
        Else
            dsHistory.RejectChanges()
        End If
        For Each menu As MenuItem In cm2.MenuItems
            If menu.Text = mi.Text Then
                cm2.MenuItems.Remove(menu)
                ' Leaving right after Remove avoids going on through a collection that has just
                ' changed.
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>
    ''' Opens the configured app address with a "para" value built as Base64 of the URL-encoded
    ''' "&amp;transId=&lt;id&gt;". Example: "&amp;transId=123" becomes "%26transId%3d123" before
    ''' Base64 encoding.
    ''' </summary>
    Private Sub CButton6_Click(sender As Object, e As EventArgs) Handles CButton6.Click

        Dim addr As String = CommonHelper.GetGmConfig(GmConfig.手机APP下载地址)
        Dim pam As String = ""
        Dim trans As DataRow = ds.Tables("IFM_JOB_TRANS").Rows(0)
        If trans Is Nothing Then
            Exit Sub
        End If
        pam = "&transId=" & trans("TRANS_ID").ToString
        Dim toBase64 As String = System.Web.HttpUtility.UrlEncode(pam)
        toBase64 = Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(toBase64))
        addr = addr & "?para=" & toBase64

        System.Diagnostics.Process.Start(addr)
    End Sub

    ''' <summary>
    ''' Steps the caller's list back one row and reloads the form for it. At the first row, MovePrev
    ''' stays on the same row, so the same transaction reloads; a row handle with no data row does
    ''' nothing.
    ''' </summary>
    Private Sub CButton7_Click(sender As Object, e As EventArgs) Handles CButton7.Click
        grv.MovePrev()
        Dim curRow As DataRow = grv.GetDataRow(grv.FocusedRowHandle)
        If curRow Is Nothing Then
            Exit Sub
        End If
        TransID = curRow("TRANS_ID").ToString
        gridRow = curRow
        InitData()
    End Sub

    ''' <summary>
    ''' Steps the caller's list forward one row and reloads the form for it. At the last row,
    ''' MoveNext stays on the same row, so the same transaction reloads.
    ''' </summary>
    Private Sub CButton8_Click(sender As Object, e As EventArgs) Handles CButton8.Click
        grv.MoveNext()
        Dim curRow As DataRow = grv.GetDataRow(grv.FocusedRowHandle)
        If curRow Is Nothing Then
            Exit Sub
        End If
        TransID = curRow("TRANS_ID").ToString
        gridRow = curRow
        InitData()
    End Sub


End Class
