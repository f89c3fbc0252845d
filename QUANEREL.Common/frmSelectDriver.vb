' A modal picker that lets the user choose where a driver and truck come from, out of four option
' buttons, each tied to one tab and grid. refreshALL is the hub: the form load, any option change
' and the refresh button all call it, and it switches the tab and loads that tab's list. LoadData
' fills both grd1 and grd3 from one query, GetWaixie fills grd2 from an HTTP JSON reply, and
' GetSupplier fills grdSupplier. Confirming, whether by button or by double-clicking any grid,
' copies the selected row into the public sel* fields and closes the form with OK. The caller
' reads those fields afterwards.
Imports System.IO
Imports System.Net
Imports DevExpress.XtraEditors
Imports TMS.GUI.LogixConnector
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmSelectDriver
    Public ds As DataSet
    ''' <summary>
    ''' Read once when the form is constructed, and used as the group name when a driver from grd1
    ''' is confirmed.
    ''' </summary>
    Dim myName As String = GetGmConfig(GmConfig.客户名称)
    ''' <summary>
    ''' An empty value makes GetWaixie return without loading anything.
    ''' </summary>
    Dim MyGroupID As String = GetGmConfig(GmConfig.CREATE_GROUP_ID)

    ''' <summary>
    ''' These are the dialog's outputs. No branch clears them, so a field that a branch does not
    ''' assign keeps its previous value, which starts as "".
    ''' </summary>
    Public selDriverName As String = ""
    Public selTruckNo As String = ""
    Public selTruckSeq As String = ""
    Public selTruckModel As String = ""
    Public selAppUserId As String = ""
    Public selGroupName As String = ""
    Public selWAIXIE_APP_ID As String = ""
    Public selDriverType As selDriverType

    Public dtDriver As DataTable

    Private Sub LoadData()
        ' The (+) is an Oracle outer join, so drivers with no matching s_truck row still come
        ' back, with a null TRUCK_TYPE.
        Me.ds = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", "select IFM_TRUCK_DRIVER.*,s_truck.truck_type from IFM_TRUCK_DRIVER ,s_truck where IFM_TRUCK_DRIVER.truck_no = s_truck.truck_no(+) order by seq_no")

        Dim dv As DataView
        dv = ds.Tables(0).DefaultView
        ' Rows with a null or 0 ORDER_TYPE go to grd1, and rows with 1 go to grd3. Rows with any
        ' other value appear in neither grid.
        dv.RowFilter = " ORDER_TYPE IS NULL OR ORDER_TYPE = 0 "
        grd1.DataSource = dv

        ' A separate view is needed because the table's DefaultView already carries the first
        ' filter. Reusing it would show the same rows in both grids.
        Dim dv2 As New DataView(ds.Tables(0))
        dv2.RowFilter = " ORDER_TYPE = 1 "
        grd3.DataSource = dv2

    End Sub

    Private Sub frmSelectDriver_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        XtraTabControl1.ShowTabHeader = DevExpress.Utils.DefaultBoolean.True

        refreshALL()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        refreshALL()
    End Sub

    ''' <summary>
    ''' The checks run in this order. If none of the first three options is checked, the last tab
    ''' (index 3, grd3) is shown, and LoadData runs because grd3 shares its query with grd1.
    ''' </summary>
    Public Sub refreshALL()
        If rdZi.Checked = True Then

            XtraTabControl1.SelectedTabPageIndex = 0
            LoadData()
        ElseIf rdBranezo.Checked = True Then

            XtraTabControl1.SelectedTabPageIndex = 1
            GetWaixie()
        ElseIf rdSupplier.Checked = True Then

            XtraTabControl1.SelectedTabPageIndex = 2
            GetSupplier()
        Else

            XtraTabControl1.SelectedTabPageIndex = 3
            LoadData()
        End If

    End Sub

    Private Sub GetSupplier()

        ' This local ds hides the form's ds field, so the dataset bound to grd1 and grd3 is left
        ' untouched. Only accounts with vehicle = 1 are listed, in accounts_code order.
        Dim ds As DataTable = _
                      UIProxy.GetDataSet("S_ACCOUNTS", " and vehicle = 1 order by accounts_code").Tables(0)


        grdSupplier.DataSource = ds
    End Sub

    Private Sub GetWaixie()
        ' With no group ID, grd2 keeps whatever it last showed.
        If MyGroupID = "" Then
            Exit Sub
        End If
        Dim myUri As Uri = New Uri(VendorUrl("https://api.example/tms/server/client/api4.php?fun=getWaixie&group_id=" & MyGroupID))
        Dim myHttpWebRequest As HttpWebRequest = _
            CType(WebRequest.CreateDefault(myUri), HttpWebRequest)
        myHttpWebRequest.Method = "GET"
        Dim myData As String
        Try
            ' The Using blocks dispose the response and its reader even if reading fails.
            Using myHttpWebResponse As HttpWebResponse =
                CType(myHttpWebRequest.GetResponse, HttpWebResponse)

                Dim myStream As Stream = myHttpWebResponse.GetResponseStream
                Using mySR As New StreamReader(myStream)
                    myData = mySR.ReadToEnd()
                End Using
            End Using
        Catch ex As WebException
            ' Only WebException is caught. The message is shown, and grd2 keeps its previous data.
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        ' The reply must be a JSON object whose "waixieList" property is an array of objects. Each
        ' object supplies the five fields copied below.
        Dim myJson As Newtonsoft.Json.Linq.JObject = Newtonsoft.Json.JsonConvert.DeserializeObject(myData)
        Dim waixieArr As Newtonsoft.Json.Linq.JArray = myJson.GetValue("waixieList")

        ' New DataColumns default to String, so each JSON value is stored as text.
        Dim waixieDt As New DataTable("WAIXIE")
        Dim WAIXIE_ID As New DataColumn("WAIXIE_ID")
        Dim GROUP_NAME As New DataColumn("GROUP_NAME")
        Dim GROUP_TITLE As New DataColumn("GROUP_TITLE")
        Dim GROUP_ADDRESS As New DataColumn("GROUP_ADDRESS")
        Dim GROUP_TEL As New DataColumn("GROUP_TEL")

        waixieDt.Columns.Add(WAIXIE_ID)
        waixieDt.Columns.Add(GROUP_NAME)
        waixieDt.Columns.Add(GROUP_TITLE)
        waixieDt.Columns.Add(GROUP_ADDRESS)
        waixieDt.Columns.Add(GROUP_TEL)


        For Each waixieObj As Newtonsoft.Json.Linq.JObject In waixieArr
            Dim dr As DataRow
            dr = waixieDt.NewRow
            dr("WAIXIE_ID") = waixieObj("WAIXIE_ID")
            dr("GROUP_NAME") = waixieObj("GROUP_NAME")
            dr("GROUP_TITLE") = waixieObj("GROUP_TITLE")
            dr("GROUP_ADDRESS") = waixieObj("GROUP_ADDRESS")
            dr("GROUP_TEL") = waixieObj("GROUP_TEL")
            waixieDt.Rows.Add(dr)
        Next
        ' Marks the built rows as unchanged, so the table holds no pending additions.
        waixieDt.AcceptChanges()
        grd2.DataSource = waixieDt


    End Sub
    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton3.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' Each branch fills only its own subset of the sel* fields. If no row is selected, the method
    ''' exits without setting DialogResult, and the form stays open.
    ''' </summary>
    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton2.Click
        If rdZi.Checked = True Then '//自有车队
            selDriverType = Common.selDriverType.自营车队
            Dim dr As DataRow = GetSelectDataRow(grd1)
            If dr Is Nothing Then
                Exit Sub
            End If
            ' For example, a selected row with DRIVER_NAME "A" and TRUCK_NO "B" gives
            ' selDriverName "A" and selTruckNo "B". A null TRUCK_TYPE from the outer join becomes
            ' "".
            selDriverName = dr("DRIVER_NAME").ToString()
            selTruckNo = dr("TRUCK_NO").ToString()
            selTruckSeq = dr("INTER_NO").ToString()
            selTruckModel = dr("TRUCK_TYPE").ToString()
            selGroupName = myName
            selAppUserId = dr("APP_USER_ID").ToString()
        ElseIf rdBranezo.Checked = True Then '//fenrofen
            selDriverType = Common.selDriverType.轿行天下外协车队
            Dim dr As DataRow = GetSelectDataRow(grd2)
            If dr Is Nothing Then
                Exit Sub
            End If
            selGroupName = dr("GROUP_NAME").ToString()
            selWAIXIE_APP_ID = dr("WAIXIE_ID").ToString()
            ' Here the driver and truck come from free-text boxes rather than from the grid row.
            selDriverName = CTextEdit1.Text
            selTruckNo = CTextEdit2.Text
        ElseIf rdOther.Checked = True Then
            selDriverType = Common.selDriverType.其他外协车辆
            Dim dr As DataRow = GetSelectDataRow(grd3)
            If dr Is Nothing Then
                Exit Sub
            End If
            selDriverName = dr("DRIVER_NAME").ToString()
            selTruckNo = dr("TRUCK_NO").ToString()
            selTruckSeq = dr("INTER_NO").ToString()
            selTruckModel = dr("TRUCK_TYPE").ToString()
            selGroupName = dr("SUPPLIER_NAME").ToString()
            selAppUserId = dr("APP_USER_ID").ToString()
        ElseIf rdSupplier.Checked = True Then
            selDriverType = Common.selDriverType.外协车队
            Dim dr As DataRow = GetSelectDataRow(grdSupplier)
            If dr Is Nothing Then
                Exit Sub
            End If

            selGroupName = dr("ACCOUNTS_SNAME").ToString()

            ' The driver and truck are overwritten only when text was entered. Otherwise they keep
            ' the previous value.
            If edtDriverName3.Text <> "" Then
                selDriverName = edtDriverName3.Text
            End If
            If edtTruckNo3.Text <> "" Then
                selTruckNo = edtTruckNo3.Text
            End If

        Else
            ' With no option checked, nothing is assigned and the form stays open.
            Exit Sub

        End If

        ' Setting DialogResult on a modal form closes it, and the caller sees OK.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

    End Sub

    ''' <summary>
    ''' One handler covers all four options, so changing the option reloads the matching tab.
    ''' </summary>
    Private Sub rdZi_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdZi.CheckedChanged, rdBranezo.CheckedChanged, rdSupplier.CheckedChanged, rdOther.CheckedChanged
        refreshALL()
    End Sub

    Private Sub CButton1_Click(sender As System.Object, e As System.EventArgs) Handles CButton1.Click
        refreshALL()
    End Sub

    ''' <summary>
    ''' A double-click on any grid reuses the confirm logic. That handler never reads its arguments,
    ''' so passing Nothing is harmless.
    ''' </summary>
    Private Sub grd1_DoubleClick(sender As Object, e As System.EventArgs) Handles grd1.DoubleClick
        CConfirmButton1_Click(Nothing, Nothing)
    End Sub

    Private Sub grd2_DoubleClick(sender As Object, e As System.EventArgs) Handles grd2.DoubleClick
        CConfirmButton1_Click(Nothing, Nothing)
    End Sub

    Private Sub grdSupplier_DoubleClick(sender As Object, e As System.EventArgs) Handles grdSupplier.DoubleClick
        CConfirmButton1_Click(Nothing, Nothing)
    End Sub

    Private Sub grd3_DoubleClick(sender As Object, e As System.EventArgs) Handles grd3.DoubleClick
        CConfirmButton1_Click(Nothing, Nothing)
    End Sub
End Class
