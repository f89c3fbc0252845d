' A dialog for picking a driver, with three modes chosen by radio buttons. rdZi and rdOther both
' show rows from one IFM_TRUCK_DRIVER query, split between grd1 and grd3 by ORDER_TYPE. rdBranezo
' instead fills grd2 with a JSON group list fetched over HTTP. refreshALL switches to the matching
' tab page and reloads it on form load, on Button1 and on each radio change. Confirm copies the
' selected row into the public sel* fields and sets DialogResult to OK, which the caller reads
' once the dialog closes.
Imports TMS.GUI.LogixConnector
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Net
Imports System.IO
Imports QUANEREL.Common
Imports QUANEREL.Common.CommonHelper

Public Class frmSelectDriver


    Public ds As DataSet
    ''' <summary>
    ''' Both are read once when the form is created. myName becomes selGroupName in rdZi mode, and
    ''' MyGroupID is the group_id sent by GetWaixie.
    ''' </summary>
    Dim myName As String = GetGmConfig(GmConfig.thisGroupId)
    Dim MyGroupID As String = GetGmConfig(GmConfig.thisGroupWaixieId)

    ''' <summary>
    ''' These are outputs for the caller. A confirm overwrites only the fields its branch sets, so
    ''' in rdBranezo mode selTruckSeq, selTruckModel and selAppUserId keep their earlier values.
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

    ''' <summary>
    ''' One query feeds two grids. grd3 gets its own DataView because a filter on the default view
    ''' would also change what grd1 shows. The sort comes from the ORDER BY appended to the
    ''' condition text.
    ''' </summary>
    Private Sub LoadData()
        ds = UIProxy.GetDataSet("IFM_TRUCK_DRIVER", " AND 1=1 ORDER BY SEQ_NO")
        Dim dv As DataView = ds.Tables(0).DefaultView
        dv.RowFilter = " ORDER_TYPE IS NULL OR ORDER_TYPE = 0 "
        grd1.DataSource = dv

        Dim dv2 As DataView = New DataView(ds.Tables(0))
        dv2.RowFilter = " ORDER_TYPE = 1 "
        grd3.DataSource = dv2

    End Sub


    Private Sub frmSelectDriver_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' With the headers hidden, only the radio buttons change pages, so tab indexes 0, 1 and 2
        ' must stay matched to grd1, grd2 and grd3.
        XtraTabControl1.ShowTabHeader = DevExpress.Utils.DefaultBoolean.False

        refreshALL()
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        refreshALL()
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdZi.CheckedChanged, rdOther.CheckedChanged, _
        rdBranezo.CheckedChanged
        refreshALL()

    End Sub

    Public Sub refreshALL()
        ' Any state other than rdZi or rdBranezo, including no button checked, shows tab 2 and
        ' reloads the driver table.
        If rdZi.Checked Then
            XtraTabControl1.SelectedTabPageIndex = 0
            LoadData()
        ElseIf rdBranezo.Checked Then
            XtraTabControl1.SelectedTabPageIndex = 1
            GetWaixie()
        Else
            XtraTabControl1.SelectedTabPageIndex = 2
            LoadData()
        End If
    End Sub


    Private Sub GetWaixie()
        ' With no configured group id, no request is sent and grd2 keeps whatever data source it
        ' already had.
        If MyGroupID = "" Then
            Return
        End If

        Dim URI As Uri = New Uri("https://www.fleet-portal.example/tms/server/client/api4.php?fun=getWaixie&group_id=" & MyGroupID)

        Dim httpReq As HttpWebRequest = DirectCast(WebRequest.CreateDefault(URI), HttpWebRequest)
        httpReq.Method = "GET"
        Dim src As String
        ' The whole response body is read into src before parsing. An HTTP error status raises a
        ' WebException from GetResponse, which is not caught here.
        Using httpRes As HttpWebResponse = DirectCast(httpReq.GetResponse(), HttpWebResponse)

            Using resStream As Stream = httpRes.GetResponseStream()
                Using streamReaderObj As New StreamReader(resStream)
                    src = streamReaderObj.ReadToEnd()
                End Using
            End Using
        End Using

        ' The reply must be a JSON object whose "waixieList" array holds objects. Each object's
        ' five keys are copied into columns of the same names.
        Dim jsonObj As JObject = JsonConvert.DeserializeObject(src)
        Dim jsonArr As JArray = jsonObj.GetValue("waixieList")
        Dim groupTable As DataTable = New DataTable("WAIXIE")

        Dim col_WAIXIE_ID As DataColumn = New DataColumn("WAIXIE_ID")
        Dim col_GROUP_NAME As DataColumn = New DataColumn("GROUP_NAME")
        Dim col_GROUP_TITLE As DataColumn = New DataColumn("GROUP_TITLE")
        Dim col_GROUP_ADDRESS As DataColumn = New DataColumn("GROUP_ADDRESS")
        Dim col_GROUP_TEL As DataColumn = New DataColumn("GROUP_TEL")

        groupTable.Columns.Add(col_WAIXIE_ID)
        groupTable.Columns.Add(col_GROUP_NAME)
        groupTable.Columns.Add(col_GROUP_TITLE)
        groupTable.Columns.Add(col_GROUP_ADDRESS)
        groupTable.Columns.Add(col_GROUP_TEL)

        For Each jo As JObject In jsonArr
            Dim newR As DataRow = groupTable.NewRow()
            newR.Item("WAIXIE_ID") = jo("WAIXIE_ID")
            newR.Item("GROUP_NAME") = jo("GROUP_NAME")
            newR.Item("GROUP_TITLE") = jo("GROUP_TITLE")
            newR.Item("GROUP_ADDRESS") = jo("GROUP_ADDRESS")
            newR.Item("GROUP_TEL") = jo("GROUP_TEL")
            groupTable.Rows.Add(newR)
        Next

        ' AcceptChanges marks the added rows as unchanged before the table is bound to grd2.
        groupTable.AcceptChanges()
        grd2.DataSource = groupTable
    End Sub


    Private Sub CCancelButton1_Click(sender As Object, e As EventArgs) Handles CCancelButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' Each mode reads a different grid. In rdBranezo mode the driver name and truck number come
    ''' from the two text boxes rather than the grid. The group name comes from the config, the
    ''' group row or SUPPLIER_NAME, depending on the mode.
    ''' </summary>
    Private Sub CConfirmButton1_Click(sender As Object, e As EventArgs) Handles CConfirmButton1.Click
        If rdZi.Checked Then
            selDriverType = Freight.selDriverType.自营车队
            Dim drvR As DataRow = GetSelectDataRow(grd1)

            ' When no row is selected, the dialog stays open and DialogResult is left unchanged.
            If drvR Is Nothing Then
                Return
            End If

            selDriverName = drvR.Item("DRIVER_NAME").ToString
            selTruckNo = drvR.Item("TRUCK_NO").ToString
            selTruckSeq = drvR.Item("INTER_NO").ToString
            selTruckModel = drvR.Item("TRUCK_MODEL").ToString
            selGroupName = myName
            selAppUserId = drvR.Item("APP_USER_ID").ToString
        ElseIf rdBranezo.Checked Then
            selDriverType = Freight.selDriverType.轿行天下外协车队
            Dim waixieR As DataRow = GetSelectDataRow(grd2)

            If waixieR Is Nothing Then
                Return
            End If
            selGroupName = waixieR.Item("GROUP_NAME").ToString
            selWAIXIE_APP_ID = waixieR.Item("WAIXIE_ID").ToString

            selDriverName = CTextEdit1.Text
            selTruckNo = CTextEdit2.Text
        ElseIf rdOther.Checked Then
            selDriverType = Freight.selDriverType.其他外协车队
            Dim drvR As DataRow = GetSelectDataRow(grd3)

            If drvR Is Nothing Then
                Return
            End If

            selDriverName = drvR.Item("DRIVER_NAME").ToString
            selTruckNo = drvR.Item("TRUCK_NO").ToString
            selTruckSeq = drvR.Item("INTER_NO").ToString
            selTruckModel = drvR.Item("TRUCK_MODEL").ToString
            selGroupName = drvR.Item("SUPPLIER_NAME").ToString
            selAppUserId = drvR.Item("APP_USER_ID").ToString
        Else
            Return
        End If

        ' This is reached only after a mode branch has filled its fields.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
