' Fills an ADDRESS column on the control's first data table with GPS addresses: it gathers numeric
' TRANS_IDs from IFM_PRE_LIST, looks up their distinct truck numbers, queries a remote GPS service
' for those trucks, then copies each returned address onto rows with a matching TRUCK_NO.
Imports QUANEREL.Common
Imports TMS.Base.Util
Imports DevExpress.XtraTreeList.Nodes
Imports TMS.Base
Imports TMS.GUI.Control
Imports TMS.GUI.LogixConnector
Imports QUANEREL.Freight.Service
Imports Newtonsoft.Json
Imports System.Web.Script.Serialization
Imports System.Web
Imports System.Net
Imports System.IO
Imports Newtonsoft.Json.Linq

Partial Public Class ucCarManager
    Inherits CUserControl

	'获取地址
	Private Sub CButton3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton3.Click
        If ds Is Nothing Then Exit Sub


		Dim trans_ids As String = ""
		For Each row As DataRow In ds.Tables("IFM_PRE_LIST").Rows

			Dim trans_id As String = row("TRANS_ID").ToString
			Dim trans_id_value As Long
			' Non-numeric ids are skipped, so ids "12", "x", "7" build "12,7".
			If Not Long.TryParse(trans_id, trans_id_value) Then Continue For

			If trans_ids = "" Then
				trans_ids = trans_id
			Else
				trans_ids = trans_ids & "," & trans_id
			End If

		Next

		' Stops before building an empty IN list.
		If trans_ids = "" Then Exit Sub

		Dim sql As String = "select distinct truck_no as TRUCK_NO from ifm_job_trans where trans_id in (" & trans_ids & ")"

		'获取车牌号码
		Dim truckData As DataSet = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", sql)
		Dim truck_nos As String = ""
		For Each row As DataRow In truckData.Tables(0).Rows
			If truck_nos = "" Then
				' Truck numbers are quoted and comma-joined, e.g. 'A1','B2', for the query string.
				truck_nos = "'" & row("TRUCK_NO").ToString & "'"
			Else
				truck_nos = truck_nos & ",'" & row("TRUCK_NO").ToString & "'"
			End If
		Next

		'车辆管理页面
		'获取当前车辆的GPS定位地址

		Dim url As New Uri(VendorUrl("https://www.gps-host.example/tms/server/client/gps.php?fun=getLocation&trcukNos=" & truck_nos))
		Dim req As HttpWebRequest = WebRequest.CreateDefault(url)
		req.Method = "GET"

		Dim rsp As HttpWebResponse = req.GetResponse
		Dim responseStream As Stream = rsp.GetResponseStream
		Dim myStreamReader As StreamReader = New StreamReader(responseStream)

		Dim reply As String = myStreamReader.ReadToEnd
		myStreamReader.Close()
		rsp.Close()

		' The reply is read as a JSON array of objects carrying TRUCK_NO and ADDRESS.
		Dim json As JArray = JsonConvert.DeserializeObject(reply)

		' Adds the column once, so repeated clicks reuse it.
		If ds.Tables(0).Columns.Contains("ADDRESS") = False Then
			ds.Tables(0).Columns.Add("ADDRESS")
		End If

		For Each row As DataRow In ds.Tables(0).Rows

			For Each tmp As JObject In json

				' Every returned object is checked, so the last match wins.
				If row("TRUCK_NO").ToString = tmp("TRUCK_NO").ToString Then

					row("ADDRESS") = tmp("ADDRESS").ToString

				End If
			Next

		Next


	End Sub

End Class
