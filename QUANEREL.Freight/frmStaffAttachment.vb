Imports TMS.GUI.LogixConnector
Imports QUANEREL.Common
Imports TMS.GUI.Control

Public Class frmStaffAttachment
    ''' <summary>
    ''' Load reads this once, so the caller must set it before the form is shown. It is spliced
    ''' unquoted into an IN (...) list, so it must hold values that are already formatted for SQL,
    ''' such as comma-separated ids.
    ''' </summary>
    Public StaffId As String = ""

    Private Sub frmJobAttachment2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GetData()
    End Sub
    Private Sub GetData()
        ' Asks for the S_STAFF_ATTACHMENT rows matching the extra WHERE fragment and binds the
        ' first returned table to the grid.
        Dim ds As DataSet = UIProxy.ExecuteQuery("CommonBiz", "GetData", "S_STAFF_ATTACHMENT", " AND STAFF_ID IN(" & StaffId & ") ")
        gcAttachment.DataSource = ds.Tables(0)
    End Sub

    Private Sub gcAttachment_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcAttachment.DoubleClick
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(gcAttachment)
        If dr IsNot Nothing Then
            ' The server file name is rebuilt from the row. For example, ATTACHMENT_ID "A1" and
            ' POSTFIX "pdf" give "A1.pdf". Delete relies on the same naming.
            Dim filename As String = dr("ATTACHMENT_ID").ToString & "." & dr("POSTFIX").ToString
            ' The file is copied into the Temp folder under the startup path and opened with
            ' whatever program the shell associates with its extension.
            Dim issuccess As Boolean = UIProxy.DownloadFile("\Attachment\" & filename, Application.StartupPath & "\Temp\" & filename)
            If issuccess Then
                Process.Start(Application.StartupPath & "\Temp\" & filename)
            Else
                MessageBox.Show("文件读取失败", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(gcAttachment)
        If dr IsNot Nothing Then
            If MessageBox.Show("确定清除吗?", "提示", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                '删除服务器上文件
                Dim isSuccess As Boolean = UIProxy.DeleteServerFile("\Attachment\" & dr("ATTACHMENT_ID").ToString & "." & dr("POSTFIX").ToString)
                If isSuccess Then
                    ' Single quotes are doubled so the id cannot end the SQL string literal early.
                    isSuccess = UIProxy.ExecuteNonQuerySQL("CommonBiz", "ExeSql", "delete from s_staff_attachment where attachment_id='" & dr("ATTACHMENT_ID").ToString.Replace("'", "''") & "'")
                    If isSuccess Then
                        ' The grid is reloaded from the server so the removed row disappears
                        ' before the confirmation shows.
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
