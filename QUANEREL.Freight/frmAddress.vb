Imports TMS.GUI.LogixConnector
Imports System.Data
Imports TMS.GUI.Control
Imports QUANEREL.Common
Public Class frmAddress
    ''' <summary>
    ''' Holds the most recently loaded address set, which both refresh and load replace with the
    ''' full table.
    ''' </summary>
    Dim ds As DataSet
    ''' <summary>
    ''' The caller reads this after the dialog closes: the chosen row's POL, or empty after Clear.
    ''' </summary>
    Public pol As String = ""
    '查询
    Private Sub CRefreshButton1_Click(sender As System.Object, e As System.EventArgs) Handles CRefreshButton1.Click
        ' The " AND 1=1 " condition adds no filter, so every address row is fetched again.
        ds = UIProxy.GetDataSet("S_ADDRESS", " AND 1=1 ")
        grdData.DataSource = ds.Tables(0)
    End Sub
    '初始化加载
    Private Sub frmChaoqi_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ds = UIProxy.GetDataSet("S_ADDRESS", " AND 1=1 ")
        grdData.DataSource = ds.Tables(0)
    End Sub
    '双击选定
    Private Sub grdData_DoubleClick(sender As System.Object, e As System.EventArgs) Handles grdData.DoubleClick
        confirm()
    End Sub
    '清除
    Private Sub CButton1_Click(sender As System.Object, e As System.EventArgs) Handles CButton1.Click
        ' Clear still returns OK, so the caller sees success with an empty pol.
        pol = ""
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    '确定选定
    Private Sub CConfirmButton1_Click(sender As System.Object, e As System.EventArgs) Handles CConfirmButton1.Click
        confirm()
    End Sub

    ''' <summary>
    ''' Both double-click and the confirm button call this, and with no selected row the dialog
    ''' stays open.
    ''' </summary>
    Public Sub confirm()
        Dim row As DataRow = CommonHelper.GetSelectDataRow(grdData)
        If row Is Nothing Then
            Return
        End If
        ' A DBNull POL value becomes an empty string here.
        pol = row.Item("POL").ToString()
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    '取消选定
    Private Sub CCancelButton1_Click(sender As System.Object, e As System.EventArgs) Handles CCancelButton1.Click
        ' Cancel leaves pol at whatever value it already held.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
