Imports System.Net
Imports TMS.GUI.LogixConnector.UIProxy
Imports TMS.Base.Model
Imports QUANEREL.Common

Partial Public Class frmTransEditNew
    Inherits TMS.GUI.Control.CBaseForm

    ''' <summary>
    ''' Loaded once, when the form object is built, in seq_no order, with B_APP set to the bound
    ''' label wherever app_user_id is above zero. The save looks up TRUCK_SEQ here as INTER_NO and
    ''' takes that driver's JOB_NO for the number key.
    ''' </summary>
    Dim dtDriverList As DataTable = ExecuteQuery("CommonBiz", "GetDataBySql", "select ifm_truck_driver.*,case when app_user_id>0 then '已绑定' else '' end B_APP from ifm_truck_driver order by seq_no ").Tables(0)

    ''' <summary>
    ''' The form's own carrier name. The driver change writes it into GROUP_NAME, and the save
    ''' accepts it even when it is missing from the account list.
    ''' </summary>
    Dim groupName As String = CommonHelper.GetGmConfig(GmConfig.GROUP_NAME)
    ''' <summary>
    ''' Group used in both remote list requests. GetWaixie returns Nothing when it is empty, but
    ''' getGroupDriver still sends its request.
    ''' </summary>
    Dim MyGroupID As String = CommonHelper.GetGmConfig(GmConfig.QUANEREL_GROUP)

    Public Sub New()
        ' 此调用是设计器所必需的。
        InitializeComponent()
        ' 在 InitializeComponent() 调用之后添加任何初始化。
    End Sub

    ''' <summary>
    ''' The grid must be bound before the focused row is read, because BindData works from that
    ''' index.
    ''' </summary>
    Private Sub frmTransEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitControl()

        grdTrans.DataSource = ds.Tables("IFM_JOB_TRANS")
        ' A negative index, which occurs when no row is focused, makes BindData only clear the
        ' vehicle grid.
        iRow = grvTrans.GetDataSourceRowIndex(grvTrans.FocusedRowHandle)
        BindData(iRow)

        ' Pre-list rows with no TRANS_ID go to grdZhuan, the same filter that CButton4 applies
        ' again later.
        Dim dv2 As DataView = New DataView(ds.Tables("IFM_PRE_LIST"))
        dv2.RowFilter = "TRANS_ID IS NULL"
        grdZhuan.DataSource = dv2
    End Sub

    Private Sub InitControl()

        CommonHelper.InitComboBoxEdit(Me.Panel1)

    End Sub

    ''' <summary>
    ''' Builds a table from the response's waixieList array, with five untyped columns that default
    ''' to String, one row per array element.
    ''' </summary>
    Private Function GetWaixie() As DataTable
        If MyGroupID = "" Then Return Nothing

        Dim MyUri As New Uri((VendorUrl("https://www.freightgroup.example/tms/server/client/api4.php?fun=getWaixie&group_id=" + MyGroupID)))
        Dim MyWebRequest As HttpWebRequest = DirectCast(System.Net.WebRequest.CreateDefault(MyUri), HttpWebRequest)
        MyWebRequest.Method = "GET"
        Dim MyWebResponse As HttpWebResponse = DirectCast(MyWebRequest.GetResponse(), HttpWebResponse)
        Dim MyWebStream As System.IO.Stream = MyWebResponse.GetResponseStream()
        Dim MyWebStreamReader As New System.IO.StreamReader(MyWebStream)
        'Read the contents of the Web page.
        Dim MyWebPageContents As String
        ' The Finally closes the reader and the response even when reading throws.
        Try
            MyWebPageContents = MyWebStreamReader.ReadToEnd()
        Finally
            MyWebStreamReader.Close()
            MyWebResponse.Close()
        End Try

        Dim objs As Newtonsoft.Json.Linq.JObject = Newtonsoft.Json.JsonConvert.DeserializeObject(MyWebPageContents)

        Dim waixieList As Newtonsoft.Json.Linq.JArray = objs.GetValue("waixieList")

        Dim dtWaixie As New DataTable
        dtWaixie.TableName = "WAIXIE"
        Dim dcWAIXIE_ID As New DataColumn("WAIXIE_ID")
        Dim dcGROUP_NAME As New DataColumn("GROUP_NAME")
        Dim dcGROUP_TITLE As New DataColumn("GROUP_TITLE")
        Dim dcGROUP_ADDRESS As New DataColumn("GROUP_ADDRESS")
        Dim dcGROUP_TEL As New DataColumn("GROUP_TEL")
        dtWaixie.Columns.Add(dcWAIXIE_ID)
        dtWaixie.Columns.Add(dcGROUP_NAME)
        dtWaixie.Columns.Add(dcGROUP_TITLE)
        dtWaixie.Columns.Add(dcGROUP_ADDRESS)
        dtWaixie.Columns.Add(dcGROUP_TEL)

        For Each veh As Newtonsoft.Json.Linq.JObject In waixieList
            Dim drNew As DataRow = dtWaixie.NewRow
            drNew.Item("WAIXIE_ID") = veh.Item("WAIXIE_ID")
            drNew.Item("GROUP_NAME") = veh.Item("GROUP_NAME")
            drNew.Item("GROUP_TITLE") = veh.Item("GROUP_TITLE")
            drNew.Item("GROUP_ADDRESS") = veh.Item("GROUP_ADDRESS")
            drNew.Item("GROUP_TEL") = veh.Item("GROUP_TEL")
            dtWaixie.Rows.Add(drNew)
        Next
        ' Marks every built row Unchanged, so the table carries no pending additions.
        dtWaixie.AcceptChanges()

        Return dtWaixie
    End Function

    ''' <summary>
    ''' Rebinds every tagged editor to row idx of IFM_JOB_TRANS, then shows that plan's vehicles and
    ''' refreshes the app label and the lock state. It is called on load and on every focus change.
    ''' </summary>
    Public Sub BindData(ByVal idx As Integer)

        If idx < 0 Then
            grdCar.DataSource = Nothing
            Return
        End If


        ' Only direct children of Panel1 are visited. An editor inside a nested container is not
        ' rebound.
        For Each ctrlEdit As Control In Me.Panel1.Controls
            If TypeOf ctrlEdit Is DevExpress.XtraEditors.BaseEdit Then
                If Not ctrlEdit.Tag Is Nothing Then
                    If ctrlEdit.Tag.ToString = "" Then
                        Continue For
                    Else
                        ' The handler is removed before rebinding so that changing the binding
                        ' does not fire EditValueChanged. Because it is added again afterwards,
                        ' repeated calls leave exactly one handler attached.
                        RemoveHandler ctrlEdit.TextChanged, AddressOf EditValueChanged
                        If TypeOf ctrlEdit Is DevExpress.XtraEditors.CheckEdit Then
                            RemoveHandler DirectCast(ctrlEdit, DevExpress.XtraEditors.CheckEdit).CheckedChanged, AddressOf EditValueChanged
                        End If
                        If TypeOf ctrlEdit Is DevExpress.XtraEditors.RadioGroup Then
                            RemoveHandler DirectCast(ctrlEdit, DevExpress.XtraEditors.RadioGroup).SelectedIndexChanged, AddressOf EditValueChanged
                        End If

                        Dim TABLE_NAME As String = "IFM_JOB_TRANS"
                        ' Moves the table's currency position to idx before the new binding, so
                        ' the editor opens on that row.
                        ctrlEdit.BindingContext(ds.Tables(TABLE_NAME)).Position = idx
                        ctrlEdit.DataBindings.Clear()
                        ' The bound column is the text after the first dot of the Tag. For
                        ' example, "IFM_JOB_TRANS.DRIVER" binds DRIVER. A Tag without a dot throws
                        ' here.
                        ctrlEdit.DataBindings.Add("EditValue", ds.Tables(TABLE_NAME), ctrlEdit.Tag.ToString.Split(".")(1).ToString)

                        AddHandler ctrlEdit.TextChanged, AddressOf EditValueChanged
                        If TypeOf ctrlEdit Is DevExpress.XtraEditors.CheckEdit Then
                            AddHandler DirectCast(ctrlEdit, DevExpress.XtraEditors.CheckEdit).CheckedChanged, AddressOf EditValueChanged
                        End If
                        If TypeOf ctrlEdit Is DevExpress.XtraEditors.RadioGroup Then
                            AddHandler DirectCast(ctrlEdit, DevExpress.XtraEditors.RadioGroup).SelectedIndexChanged, AddressOf EditValueChanged
                        End If
                    End If
                End If
            End If
        Next

        '选项卡2
        For Each ctrlEdit As Control In Me.XtraTabPage1.Controls
            ' Same rebinding as above, applied to the controls of the second tab page.
            If TypeOf ctrlEdit Is DevExpress.XtraEditors.BaseEdit Then
                If Not ctrlEdit.Tag Is Nothing Then
                    If ctrlEdit.Tag.ToString = "" Then
                        Continue For
                    Else
                        RemoveHandler ctrlEdit.TextChanged, AddressOf EditValueChanged
                        If TypeOf ctrlEdit Is DevExpress.XtraEditors.CheckEdit Then
                            RemoveHandler DirectCast(ctrlEdit, DevExpress.XtraEditors.CheckEdit).CheckedChanged, AddressOf EditValueChanged
                        End If
                        If TypeOf ctrlEdit Is DevExpress.XtraEditors.RadioGroup Then
                            RemoveHandler DirectCast(ctrlEdit, DevExpress.XtraEditors.RadioGroup).SelectedIndexChanged, AddressOf EditValueChanged
                        End If

                        Dim TABLE_NAME As String = "IFM_JOB_TRANS"
                        ctrlEdit.BindingContext(ds.Tables(TABLE_NAME)).Position = idx
                        ctrlEdit.DataBindings.Clear()
                        ctrlEdit.DataBindings.Add("EditValue", ds.Tables(TABLE_NAME), ctrlEdit.Tag.ToString.Split(".")(1).ToString)

                        AddHandler ctrlEdit.TextChanged, AddressOf EditValueChanged
                        If TypeOf ctrlEdit Is DevExpress.XtraEditors.CheckEdit Then
                            AddHandler DirectCast(ctrlEdit, DevExpress.XtraEditors.CheckEdit).CheckedChanged, AddressOf EditValueChanged
                        End If
                        If TypeOf ctrlEdit Is DevExpress.XtraEditors.RadioGroup Then
                            AddHandler DirectCast(ctrlEdit, DevExpress.XtraEditors.RadioGroup).SelectedIndexChanged, AddressOf EditValueChanged
                        End If
                    End If
                End If
            End If
        Next

        Dim drCurrent As DataRow
        ' The vehicle filter uses the row selected in the grid, not idx.
        drCurrent = CommonHelper.GetSelectDataRow(grdTrans)

        If drCurrent Is Nothing Then
            grdCar.DataSource = Nothing
            Return
        End If
        Try

            dv = New DataView(ds.Tables("IFM_PRE_LIST"))
            ' Only pre-list rows whose TRANS_ID equals the current plan's TRANS_ID appear in the
            ' vehicle grid.
            dv.RowFilter = " TRANS_ID = '" & drCurrent.Item("TRANS_ID").ToString & "'"

            grdCar.DataSource = dv

            RefreshAppStatus()
            RefreshEditable()
        Catch ex As Exception
            ' Any error from filtering or the refreshes is shown to the user instead of
            ' propagating.
            MessageBox.Show(ex.Message)
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Locks the plan when its saved transport date, or any linked vehicle's order date, falls
    ''' before lastDate. A plan that has never been saved is always editable.
    ''' </summary>
    Public Sub RefreshEditable()

        Dim drData As DataRow = CommonHelper.GetSelectDataRow(grdTrans)
        Dim blnEdit As Boolean = True
        If drData Is Nothing Then
            Return
        End If
        If drData.RowState <> DataRowState.Added Then

            ' Uses the Original version, so typing a later date into a locked plan does not unlock
            ' it. For example, with lastDate on the 1st, a plan saved for the 30th of the previous
            ' month stays locked even after its date is edited to the 5th.
            Dim dtTrans As Date = CDate(drData.Item("TRANS_DATE", DataRowVersion.Original))
            If dtTrans < Me.lastDate Then
                blnEdit = False
            End If
            For Each dr As DataRow In ds.Tables("IFM_PRE_LIST").Select("TRANS_ID='" & drData.Item("TRANS_ID").ToString & "'")
                ' An Added vehicle row has no original version, so its current value is checked
                ' instead.
                Dim ver As DataRowVersion = If(dr.RowState = DataRowState.Added, DataRowVersion.Current, DataRowVersion.Original)
                ' A blank order date is left unchecked, as the save does.
                If dr.Item("ORDER_DATE", ver).ToString() = "" Then Continue For
                Dim dtOrder As Date = CDate(dr.Item("ORDER_DATE", ver))
                ' One linked vehicle dated before lastDate is enough to lock the whole plan, so
                ' the loop stops there.
                If dtOrder < Me.lastDate Then
                    blnEdit = False
                    Exit For
                End If
            Next
        End If
        ' Only these four editors and the vehicle grid follow the lock. Other bound fields stay as
        ' they are.
        edtNo.Properties.ReadOnly = Not blnEdit
        edtTRANS_DATE.Properties.ReadOnly = Not blnEdit
        edtTihuoRemark.Properties.ReadOnly = Not blnEdit
        edtRemark.Properties.ReadOnly = Not blnEdit
        grvCar.OptionsBehavior.Editable = blnEdit

    End Sub

    ''' <summary>
    ''' Pushes each edit into the bound row at once, so the row becomes Modified while the user
    ''' types rather than when focus leaves.
    ''' </summary>
    Private Sub EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Try
            ' A sender that is not a BaseEdit, or a value the row rejects, raises an error that
            ' this handler ignores.
            Dim edt As DevExpress.XtraEditors.BaseEdit = DirectCast(sender, DevExpress.XtraEditors.BaseEdit)
            edt.BindingManager.EndCurrentEdit()
        Catch ex As Exception

        End Try

    End Sub

End Class
