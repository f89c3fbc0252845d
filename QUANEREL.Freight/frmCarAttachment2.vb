Imports TMS.GUI.LogixConnector
Imports System.Web.Script.Serialization
Imports TMS.GUI.Control
Imports QUANEREL.Common
Imports DevExpress.Utils

''' <summary>
''' Shows the rows of IFM_CAR_ATTACHMENT whose ITEM_ID falls in ItemId, opens a row's file on
''' double-click and deletes a row through the delete button. ItemId is placed as is inside an IN
''' clause by both the load query and the delete statement, so it must be set before the form loads.
''' Each row's server file is named ATTACHMENT_ID, a dot, then POSTFIX; for example, 15 and pdf give
''' \Attachment\15.pdf.
''' </summary>
Public Class frmCarAttachment2

    Public dr As DataRow
    Public ItemId As String = ""


    Private Sub frmJobAttachment2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        GetData()

    End Sub

    Private Sub GetData()


        ' Rebinds the grid to a fresh result on each call, which is how the delete handler shows
        ' the removed row gone.
        Dim ds As DataSet = UIProxy.ExecuteQuery("CommonBiz", "GetData", New Object() {"IFM_CAR_ATTACHMENT", " AND ITEM_ID IN(" & ItemId & ") "})
        gcAttachment.DataSource = ds.Tables(0)

        If ds.Tables(0).Rows.Count = 0 Then

        End If
    End Sub

    Private Sub gcAttachment_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcAttachment.DoubleClick
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(gcAttachment)
        If dr IsNot Nothing Then
            Dim Name As String = dr.Item("ATTACHMENT_ID").ToString & "." & dr.Item("POSTFIX").ToString
            ' A Temp copy left by an earlier download is still opened when this download fails;
            ' the message appears only when neither holds.
            If UIProxy.DownloadFile("\Attachment\" & Name, Application.StartupPath + "\Temp\" & Name) OrElse IO.File.Exists(Application.StartupPath + "\Temp\" & Name) Then
                Process.Start(Application.StartupPath + "\Temp\" & Name)
            Else
                MessageBox.Show("文件读取失败", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub
    ''' <summary>
    ''' 删除车辆附件
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(gcAttachment)
        If dr IsNot Nothing Then
            If MessageBox.Show("确定清除吗?", "提示", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' The server file goes first, so a failed file delete leaves the row untouched,
                ' while a failed row delete leaves the row without its file.
                If UIProxy.DeleteServerFile("\Attachment\" & dr.Item("ATTACHMENT_ID").ToString & "." & dr.Item("POSTFIX").ToString) Then
                    ' Quotes in ATTACHMENT_ID are doubled, and the ItemId filter keeps the delete
                    ' within this form's items.
                    If UIProxy.ExecuteNonQuerySQL("CommonBiz", _
                                                 "ExeSql", _
                                                 New Object() {"delete from ifm_car_attachment where attachment_id='" & dr.Item("ATTACHMENT_ID").ToString.Replace("'", "''") & "' AND ITEM_ID IN (" & ItemId & ") "}) Then
                        GetData()
                        MessageBox.Show("附件已删除", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        MessageBox.Show("数据库写入失败", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                Else
                    MessageBox.Show("删除失败", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        End If

    End Sub
End Class
