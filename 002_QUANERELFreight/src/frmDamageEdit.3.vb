Imports TMS.GUI.Control
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports QUANEREL.Common
Imports TMS.Model

Partial Public Class frmDamageEdit
    Inherits TMS.GUI.Control.CBaseForm

    ''' <summary>
    ''' Handles MyBase.Load wires this to this form's Load event, so the handler name does not have
    ''' to match the form.
    ''' </summary>
    Private Sub frmTransEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The comparison is exact, so any other customer value, including an empty one, hides both
        ' extra fields and their labels.
        If CommonHelper.GetGmConfig(GmConfig.Customer) <> "welmedor" Then
            edt91.Visible = False
            edt92.Visible = False
            lb91.Visible = False
            lb92.Visible = False
        End If
        ' Controls are set up before BindData, so combo boxes, titles and button states are ready
        ' before any claim data is loaded.
        InitControl()
        BindData()

    End Sub

    Private Sub InitControl()

        CommonHelper.InitComboBoxEdit(Me)
        ' These label captions come from configuration, so their wording is set per installation.
        lblDM1.Text = CommonHelper.GetGmConfig(GmConfig.DAM1aTitle)
        lblDM2.Text = CommonHelper.GetGmConfig(GmConfig.DAM2aTitle)

        ' Confirm uses a different privilege code from send-back and approve, so a user can hold
        ' one without the others.
        btnConfirm.Enabled = UserInfo.HasPrivilege("040311")
        ' Send-back and approve check the same privilege code, so a user gets both buttons or
        ' neither.
        btnBack.Enabled = UserInfo.HasPrivilege("052001")

        ' Enabled state is set once when the form loads and is not rechecked later in this code.
        btnApprove.Enabled = UserInfo.HasPrivilege("052001")

    End Sub

End Class
