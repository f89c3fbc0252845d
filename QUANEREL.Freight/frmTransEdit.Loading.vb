' Loads one transport record into this edit form. On load, InitControl turns the map and GPS
' controls on or off from configuration and privilege. BindData then fetches the record's dataset
' into the shared ds field, creating a new header row and attaching pending vehicles when b_new is
' set. It binds the fields and grids, then runs the dependent refreshes, ending with
' RefreshEditable, which reads row 0 of IFM_JOB_TRANS to lock or unlock the form. Setting
' readonlyID loads a record by ID without going through BindData.
Imports QUANEREL.Common.CommonHelper
Imports TMS.Model
Imports TMS.GUI.Control
Imports TMS.GUI.LogixConnector
Imports Newtonsoft.Json
Imports System.Web

Imports System.Windows.Forms
Imports QUANEREL.Common

Partial Public Class frmTransEdit
    Inherits TMS.GUI.Control.CBaseForm

    ''' <summary>
    ''' Record key passed to the query in BindData. For a new record, BindData replaces it with the
    ''' freshly generated primary key.
    ''' </summary>
    Public transID As String = ""
    Public b_editable As Boolean = False
    Dim groupName As String = GetGmConfig(GmConfig.GROUPNAME)
    ''' <summary>
    ''' Evaluated once when the form is constructed. In RefreshEditable it lets the user edit
    ''' records created by other users.
    ''' </summary>
    Dim isZongDiaodu As Boolean = UserInfo.HasPrivilege("020201")
    Dim MyGroupID As String = GetGmConfig(GmConfig.GROUPID)

    Public b_new As Boolean = False

    Dim baidu_key As String = "YOUR_BAIDU_MAP_AK"
    Dim gpsID As String = GetGmConfig(GmConfig.PX_OUTER_SYS_ID)
    Dim gaode_key As String = GetGmConfig(GmConfig.GAODE_KEY)
    Dim down As Boolean = False

    Public Sub New()
        MyBase.New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub


    Public Sub New(ByVal id As String)
        MyBase.new()
        InitializeComponent()
        transID = id
    End Sub

    ''' <summary>
    ''' Single quotes are doubled so the ID stays inside its SQL literal. Both tables are merged
    ''' into ds, and only SimpleButtons placed directly on the form are disabled; buttons nested in
    ''' panels are not.
    ''' </summary>
    Public WriteOnly Property readonlyID As String
        Set(ByVal value As String)
            readonly_ID = value
            ds = UIProxy.GetDataSet("IFM_JOB_TRANS", " AND TRANS_ID = '" & readonly_ID.Replace("'", "''") & "'")
            ds.Merge(UIProxy.GetDataSet("IFM_PRE_LIST", " AND TRANS_ID = '" & readonly_ID.Replace("'", "''") & "'"))
            iRow = 0
            For Each Control As Control In Me.Controls
                If TypeOf Control Is DevExpress.XtraEditors.SimpleButton Then
                    Control.Enabled = False
                End If
            Next
        End Set
    End Property
    ''' <summary>
    ''' InitControl runs first so control enablement is settled before data is bound.
    ''' </summary>
    Private Sub frmTransEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        InitControl()
        BindData()
    End Sub

    Private Sub InitControl()
        InitComboBoxEdit(Me.Panel1)
        ' Only the exact text "ON" enables the map controls; any other value, including an empty
        ' setting, disables them.
        If GetGmConfig(GmConfig.BAIDU_SWITCH) = "ON" Then
            Me.edtBaidu.Enabled = True
            Me.btnBaiduReloadLine.Enabled = True
        Else
            Me.edtBaidu.Enabled = False
            Me.btnBaiduReloadLine.Enabled = False
        End If
        ' A privilege value of "1" enables the GPS button; every other value disables it.
        Dim b As String = getGPSTrackPrivilege()
        If b = "1" Then
            Me.btnGPS.Enabled = True
        Else
            Me.btnGPS.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Because myDs is ByRef, the caller receives the same DataSet object the form binds to.
    ''' </summary>
    Public Sub BindData(Optional ByRef myDs As DataSet = Nothing)
        Try
            ds = UIProxy.ExecuteQuery("Trans", "getTransData", transID, UserInfo.userCode)
            myDs = ds
            If (b_new) Then
                Dim drNew As DataRow = ds.Tables("IFM_JOB_TRANS").NewRow
                drNew("TRANS_ID") = UIProxy.GetPKID
                transID = drNew("TRANS_ID").ToString
                drNew("CREATE_DATE") = UIProxy.GetAppServerDateTime
                drNew("CREATE_BY") = UserInfo.userName
                drNew("TRANS_DATE") = getDate12()
                drNew("STATUS") = "未发送"
                transID = drNew("TRANS_ID").ToString
                ds.Tables("IFM_JOB_TRANS").Rows.Add(drNew)

                ' Each non-deleted pending row looks up an unassigned pre-list entry by CAR_ID.
                ' The first match is stamped with the new TRANS_ID and merged in; no match shows
                ' an alert with the VIN. The list is then cleared so a later rebind does not add
                ' the vehicles again.
                If Not addRows Is Nothing Then

                    For Each row As DataRow In addRows
                        If row.RowState <> DataRowState.Deleted Then
                            Dim carID As String = row("CAR_ID").ToString
                            Dim dt As DataTable = UIProxy.GetDataSet("IFM_PRE_LIST", " AND TRANS_ID IS NULL AND CAR_ID = " & carID).Tables(0)
                            If dt.rows.count > 0 Then
                                dt.Rows(0)("TRANS_ID") = drNew("TRANS_ID")
                                ds.Tables("IFM_PRE_LIST").Merge(dt)
                            Else
                                AlertControl1.Show(Me, "", row("VIN").ToString & "已被配板或者找不到车架号，无法加入!")
                            End If
                        End If
                    Next
                    addRows = Nothing
                End If
            End If
            BindFields(Me, ds)
            ' grdCar and grdHui share one table, so edits in either grid appear in both.
            grdCar.DataSource = ds.Tables("IFM_PRE_LIST")
            Me.grdCarZhuan.DataSource = ds.Tables("ZHUAN")
            grdHui.DataSource = ds.Tables("IFM_PRE_LIST")
            grdLine.DataSource = ds.Tables("IFM_TRANS_LINE")
            grdOther.DataSource = ds.Tables("IFM_JOB_TRANS")
            refreshCharge()
            LoadLine()
            RefreshAppStatus()
            refreshTransLineStatus()
            RefreshEditable()
            RefreshTabTitle()
        Catch ex As Exception
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Editing requires three things: the user created the record or holds the privilege, JS_STATUS
    ''' is empty, and no original date falls before lastDate. Newly added rows skip the date check
    ''' because they have no Original version to read. Example: a creator's record with empty
    ''' JS_STATUS and one ORDER_DATE earlier than lastDate leads to SetReadonly(True, False).
    ''' </summary>
    Public Sub RefreshEditable()
        Dim dr As DataRow = ds.Tables("IFM_JOB_TRANS").Rows(0)
        Dim timeEditable As Boolean = True
        If dr.RowState <> DataRowState.Added Then
            Dim transDate As Date = dr("TRANS_DATE", DataRowVersion.Original)
            If transDate < lastDate Then
                timeEditable = False
            End If
            For Each row As DataRow In ds.Tables("IFM_PRE_LIST").Rows
                ' Rows with an empty original ORDER_DATE are skipped. The first date found before
                ' lastDate ends the scan.
                If row("ORDER_DATE", DataRowVersion.Original).ToString() = "" Then Continue For
                Dim prelistStartDate As Date = row("ORDER_DATE", DataRowVersion.Original)
                If prelistStartDate < lastDate Then
                    timeEditable = False
                    Exit For
                End If
            Next
        End If
        If dr Is Nothing Then
            Return
        End If
        Dim hasTS As Boolean = False
        If dr("JS_STATUS").ToString <> "" Then
            hasTS = True
        End If
        If dr("CREATE_BY").ToString = TMS.Model.UserInfo.userName OrElse isZongDiaodu Then
            If dr("JS_STATUS").ToString = "" Then
                If timeEditable Then
                    SetReadonly(False, hasTS)
                Else
                    SetReadonly(True, hasTS)
                End If
            Else
                SetReadonly(True, hasTS)
            End If
        Else
            SetReadonly(True, hasTS)
        End If

    End Sub

End Class
