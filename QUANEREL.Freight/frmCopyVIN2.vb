' Collects a pasted block of VINs and work numbers together with required shipment details, and
' returns the text to the caller through public fields. On load the list box is cleared and the
' customer and brand choices are filled. Confirm checks seven required fields before it copies the
' text and closes with OK.
Imports QUANEREL.Common
Imports TMS.GUI.Control
Imports TMS.Model.Freight
Imports TMS.Model
Imports TMS.GUI.LogixConnector


''' <summary>
'''批量导入车架号信息
''' </summary>
''' <remarks></remarks>
Public Class frmCopyVIN2
    Inherits TMS.GUI.Control.CBaseForm

    ''' <summary>
    ''' Holds the whole trimmed text of edtList, unsplit, and is set only after every required field
    ''' passes.
    ''' </summary>
    Public VinList As String = ""
    Public workNoList As String = ""

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        edtList.EditValue = ""
    End Sub

    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click
        ' Checks run in a fixed order and stop at the first empty field, so one message shows per
        ' click and the form stays open.
        If edtCustomer.Text.Trim = "" Then
            MessageBox.Show("客户名称必填")
            Return
        End If

        If edtBrand.Text.Trim = "" Then
            MessageBox.Show("品牌必填")
            Return
        End If


        If edtPol.Text.Trim = "" Then
            MessageBox.Show("装车地必填")
            Return
        End If


        If edtDel.Text.Trim = "" Then
            MessageBox.Show("目的地/经销店必填")
            Return
        End If


        If edtPolCity.Text.Trim = "" Then
            MessageBox.Show("起运地城市必填")
            Return
        End If

        If edtDelCity.Text.Trim = "" Then
            MessageBox.Show("目的地城市必填")
            Return
        End If

        If edtOrderDate.Text.Trim = "" Then
            MessageBox.Show("客户下单日期必填")
            Return
        End If


        VinList = edtList.Text.Trim
        workNoList = edtWorkno.Text.Trim
        ' Both public fields are set before DialogResult, so they are ready when ShowDialog
        ' returns OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmCopyCar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        edtList.EditValue = ""


        CommonHelper.InitTScomboBoxEdit(edtCustomer, Me.edtCustomer.TypeCode)
        CommonHelper.InitTScomboBoxEdit(edtBrand, Me.edtBrand.TypeCode)
    End Sub

    Private Sub edtPol_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Quotes in the address id are doubled to keep it inside the SQL literal, so O'Hare
        ' becomes O''Hare; the city found fills a field that confirm requires.
        edtPolCity.EditValue = UIProxy.GetSingleValBySQL("SELECT CITY FROM S_ADDRESS WHERE ADDRESS_ID='" & edtPol.EditValue.ToString.Replace("'", "''") & "'")
    End Sub

    Private Sub edtDel_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        edtDelCity.EditValue = UIProxy.GetSingleValBySQL("SELECT CITY FROM S_ADDRESS WHERE ADDRESS_ID='" & edtDel.EditValue.ToString.Replace("'", "''") & "'")
    End Sub

    Private Sub F1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F1.Click

    End Sub
End Class
