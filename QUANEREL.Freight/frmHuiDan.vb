' A modal dialog that collects a date, prefilled with the VIN and work-number text the caller
' passes in. Confirm closes it with OK only when a date is set; Cancel closes it with Cancel. When
' a config flag reads ON, the two date labels get an asterisk at load.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports QUANEREL.Common
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Layout
Imports DevExpress.XtraEditors.Mask

Public Class frmHuiDan
    Public result As Object
    ''' <summary>
    ''' Read once per instance; Load compares it to ON ignoring letter case.
    ''' </summary>
    Private b_finishDate As String = CommonHelper.GetGmConfig(GmConfig.LadngsOnFinish)
    Public Sub New(ByVal defaultDate As DateTime, ByVal vins As String, ByVal worknos As String)
        InitializeComponent()
        edtDateHui.EditValue = defaultDate
        edtVin.Text = vins
        edtWorkNo.Text = worknos
    End Sub

    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click
        ' Returning before DialogResult is set keeps the modal dialog open and shows the message
        ' instead.
        If edtDateHui.EditValue Is Nothing Then
            lblError.Text = "回收日期必填！"
            Return
        End If
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmHuiDan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If b_finishDate.ToString().ToUpper() = "ON" Then
            lblDate1.Text = lblDate1.Text + "*"
            lblDate2.Text = lblDate2.Text + "*"
        End If

    End Sub

    Private Sub chkHuiTYpe_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHuiTYpe.CheckedChanged
        ' Only checking clears the type text; unchecking leaves it unchanged.
        If chkHuiTYpe.Checked Then
            edtHuiType.Text = ""
        End If
    End Sub
End Class
