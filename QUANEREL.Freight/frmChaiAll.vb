' A dialog collects a value for edtPod, two dates, a person in charge and a driver and truck
' chosen through frmSelectDriver. It then closes with OK from one of two buttons, each checking
' its own required fields. After ShowDialog the caller can read b_add to tell which button was
' used, and APP_USER_ID or APP_WAIXIE_ID to learn the app link of the chosen driver or fleet.
Imports TMS.GUI.LogixConnector
Imports QUANEREL.Common
Public Class frmChaiAll
    ''' <summary>
    ''' Only CButton1 sets this to True, so an OK result with False means CButton2 closed the
    ''' dialog.
    ''' </summary>
    Public b_add As Boolean = False
    ''' <summary>
    ''' This query runs each time a form instance is built. B_APP is filled only for drivers whose
    ''' app_user_id is above zero.
    ''' </summary>
    Dim dtDriverList As DataTable = UIProxy.ExecuteQuery("CommonBiz", "GetDataBySql", "select ifm_truck_driver.*,case when app_user_id>0 then '已绑定' else '' end B_APP from ifm_truck_driver order by seq_no ").Tables(0)
    Dim groupName As String = CommonHelper.GetGmConfig(GmConfig.FREIGHT_GROUP_NAME)
    ''' <summary>
    ''' Each branch of the driver pick clears one of these two IDs or both, so after a pick at most
    ''' one of them holds a selected value.
    ''' </summary>
    Public APP_USER_ID As String = ""
    Public APP_WAIXIE_ID As String = ""
    Private Sub frmZi_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        InitControl()
    End Sub
    Private Sub InitControl()
        CommonHelper.InitComboBoxEdit(Me)
        ' Defaulting both dates to today means the date checks in CButton2 fail only if the user
        ' clears a date.
        edtTRANS_DATE.EditValue = Date.Today
        edtOrderDate.EditValue = Date.Today
    End Sub
    Private Sub CCancelButton1_Click(sender As System.Object, e As System.EventArgs) Handles CCancelButton1.Click
        DialogResult = DialogResult.Cancel
    End Sub

    Private Sub LinkLabel19_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel19.LinkClicked
        ' The selected driver type decides which text boxes and which app ID are overwritten.
        ' Choosing Cancel in the picker leaves everything unchanged.
        Dim selectDriver As New Common.frmSelectDriver
        If selectDriver.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If selectDriver.selDriverType = Common.selDriverType.其他外协车辆 Then

                edtdriver1.Text = selectDriver.selDriverName
                edtTruck.Text = selectDriver.selTruckNo
                edtTruck_seq.Text = selectDriver.selTruckSeq
                edtTruckModel.Text = selectDriver.selTruckModel
                edtGroupName.Text = selectDriver.selGroupName

                APP_USER_ID = selectDriver.selAppUserId
                APP_WAIXIE_ID = ""
            ElseIf selectDriver.selDriverType = Common.selDriverType.轿行天下外协车队 Then

                '外协
                If APP_WAIXIE_ID = selectDriver.selWAIXIE_APP_ID _
                    OrElse APP_WAIXIE_ID = "" Then
                    ' If the fleet is the same one picked last time, or none was picked yet, an
                    ' empty name keeps the current text and is copied back into the picker.
                    ' Switching to a different fleet overwrites the text even with an empty name.
                    If selectDriver.selDriverName = "" Then
                        selectDriver.selDriverName = edtdriver1.Text
                    Else
                        edtdriver1.Text = selectDriver.selDriverName
                    End If
                Else
                    edtdriver1.Text = selectDriver.selDriverName
                End If

                '选择其他外协 司机车辆带入
                If APP_WAIXIE_ID = selectDriver.selWAIXIE_APP_ID OrElse APP_WAIXIE_ID = "" Then
                    If selectDriver.selTruckNo = "" Then
                        selectDriver.selTruckNo = edtTruck.Text
                    Else
                        edtTruck.Text = selectDriver.selTruckNo
                    End If
                Else
                    edtTruck.Text = selectDriver.selTruckNo
                End If

                edtGroupName.Text = selectDriver.selGroupName
                ' The fleet is remembered so the next pick from the same fleet can keep the driver
                ' and truck already typed in.
                APP_WAIXIE_ID = selectDriver.selWAIXIE_APP_ID

                ' This fleet type supplies no truck sequence, model or user ID, so stale values
                ' from an earlier pick are cleared.
                edtTruck_seq.Text = ""
                edtTruckModel.Text = ""
                APP_USER_ID = ""

            ElseIf selectDriver.selDriverType = Common.selDriverType.自营车队 Then
                '司机
                edtdriver1.Text = selectDriver.selDriverName
                edtTruck.Text = selectDriver.selTruckNo
                edtTruck_seq.Text = selectDriver.selTruckSeq
                edtTruckModel.Text = selectDriver.selTruckModel
                edtGroupName.Text = selectDriver.selGroupName

                APP_USER_ID = selectDriver.selAppUserId
                APP_WAIXIE_ID = ""
            ElseIf selectDriver.selDriverType = Common.selDriverType.外协车队 Then
                '个人
                APP_WAIXIE_ID = ""
                APP_USER_ID = ""

                edtdriver1.Text = selectDriver.selDriverName
                edtTruck.Text = selectDriver.selTruckNo
                edtGroupName.Text = selectDriver.selGroupName

            End If
        End If
    End Sub

    ''' <summary>
    ''' This button requires edtPod and both dates but not edtZrr, and leaves b_add False.
    ''' </summary>
    Private Sub CButton2_Click(sender As System.Object, e As System.EventArgs) Handles CButton2.Click
        If edtPod.Text.Trim = "" Then
            MessageBox.Show("请填写中转地")
            Return
        End If

        If edtTRANS_DATE.Text = "" Then
            MessageBox.Show("请填写运输日期")
            Return
        End If

        If edtOrderDate.Text = "" Then
            MessageBox.Show("请填写客户下单日期")
            Return
        End If

        DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Unlike CButton2, this button checks edtZrr instead of the dates before it sets b_add.
    ''' </summary>
    Private Sub CButton1_Click(sender As System.Object, e As System.EventArgs) Handles CButton1.Click
        If edtPod.Text.Trim = "" Then
            MessageBox.Show("请填写中转地")
            Return
        End If

        If edtZrr.Text.Trim = "" Then
            MessageBox.Show("请填写待运池指定责任人（指待运池后续谁来操作）")
            Return
        End If
        b_add = True
        DialogResult = DialogResult.OK
    End Sub

    Private Sub edtPod_EditValueChanging(sender As System.Object, e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles edtPod.EditValueChanging
        ' e.NewValue is used because EditValue still holds the old value during EditValueChanging,
        ' so edtPodCIty follows every edit of edtPod.
        edtPodCIty.EditValue = e.NewValue

    End Sub
End Class
