' A dialog that collects a loading place, a destination, a transport date and a driver, truck and
' group before returning OK to its caller. The link opens a driver selector and copies its choice
' into the text boxes. It also fills the public APP_USER_ID or APP_WAIXIE_ID, which the caller
' reads after the dialog closes. The confirm button checks the three required fields first.
Imports TMS.GUI.LogixConnector
Public Class frmCreateFen

    ''' <summary>
    ''' The driver query runs when the form is constructed. B_APP is filled only for drivers whose
    ''' app_user_id is above zero.
    ''' </summary>
    Dim dtDriverList As DataTable = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", "select ifm_truck_driver.*,case when app_user_id>0 then '已绑定' else '' end B_APP from ifm_truck_driver order by seq_no ").Tables(0)

    Dim groupName As String = QUANEREL.Common.CommonHelper.GetGmConfig(QUANEREL.Common.GmConfig.GROUP_NAME)

    ''' <summary>
    ''' After any of the four selector branches, at most one of these two IDs is non-empty.
    ''' </summary>
    Public APP_USER_ID As String = ""
    Public APP_WAIXIE_ID As String = ""

    Private Sub frmZi_Load(sender As Object, e As EventArgs) Handles Me.Load
        InitControl()
    End Sub

    Private Sub InitControl()
        ' The transport date starts as today, so it passes the date check unless it is cleared.
        edtTRANS_DATE.EditValue = Date.Today
    End Sub

    Private Sub CCancelButton1_Click(sender As Object, e As EventArgs) Handles CCancelButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub LinkLabel19_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel19.LinkClicked
        Dim f As New QUANEREL.Common.frmSelectDriver
        If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If f.selDriverType = Common.selDriverType.自营车队 Then
                edtdriver1.Text = f.selDriverName
                edtTruck.Text = f.selTruckNo
                edtGroupName.Text = f.selGroupName
                APP_USER_ID = f.selAppUserId
                APP_WAIXIE_ID = ""

            ElseIf f.selDriverType = Common.selDriverType.轿行天下外协车队 Then

                ' If the fleet ID is unchanged or still empty and the selector returns no name,
                ' the typed name is kept. For example, "" and "" keeps edtdriver1. A different
                ' fleet ID overwrites the name, even with an empty one.
                If (APP_WAIXIE_ID = f.selWAIXIE_APP_ID OrElse APP_WAIXIE_ID = "") AndAlso f.selDriverName = "" Then
                    f.selDriverName = edtdriver1.Text
                Else
                    edtdriver1.Text = f.selDriverName
                End If

                If (APP_WAIXIE_ID = f.selWAIXIE_APP_ID OrElse APP_WAIXIE_ID = "") AndAlso f.selTruckNo = "" Then
                    f.selTruckNo = edtTruck.Text
                Else
                    edtTruck.Text = f.selTruckNo
                End If

                edtGroupName.Text = f.selGroupName

                ' This is stored only after both comparisons, because they need the previous fleet
                ' ID.
                APP_WAIXIE_ID = f.selWAIXIE_APP_ID
                APP_USER_ID = ""
            ElseIf f.selDriverType = Common.selDriverType.其他外协车辆 Then   'TS_FLEET 应该是3 临时外协司机

                edtdriver1.Text = f.selDriverName
                edtTruck.Text = f.selTruckNo
                edtGroupName.Text = f.selGroupName

                APP_USER_ID = f.selAppUserId
                APP_WAIXIE_ID = ""

            ElseIf f.selDriverType = Common.selDriverType.外协车队 Then 'TS_FLEET 应该是2 自由承运人
                APP_WAIXIE_ID = ""
                APP_USER_ID = ""
                edtdriver1.Text = f.selDriverName
                edtTruck.Text = f.selTruckNo
                edtGroupName.Text = f.selGroupName

            End If

        End If
    End Sub

    Private Sub CButton2_Click(sender As Object, e As EventArgs) Handles CButton2.Click
        ' Only the first empty field is reported, and the dialog stays open.
        If edtPol.Text.Trim = "" Then
            MessageBox.Show("请填写装车地")
            Exit Sub
        ElseIf edtdel.Text.Trim = "" Then
            MessageBox.Show("请填写目的地")
            Exit Sub
        ElseIf edtTRANS_DATE.Text = "" Then
            MessageBox.Show("请填写运输日期")
            Exit Sub
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub


End Class
