' Watches a configured local folder on a timer, uploads each file found there as an attachment of
' one vehicle item, and lists that item's attachments in a grid where the user can open or delete
' them. The caller sets VIN and ItemId before the form loads. Load then shows the VIN, fills the
' grid and starts the timer. Each tick uploads the folder's files to the server's Attachment
' folder under a fresh key, inserts a row into IFM_CAR_ATTACHMENT, and moves the local file into a
' sibling backup folder. Open and delete rebuild the server file name from ATTACHMENT_ID and
' POSTFIX, so a row and its file are paired by that name.
Imports TMS.GUI.LogixConnector
Imports TMS.GUI.Control
Imports QUANEREL.Common
Imports System.IO
Imports TMS.Model
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' 车辆附件
''' </summary>
''' <remarks></remarks>
Public Class frmCarAttachment
    Inherits CBaseForm
    
    '------- 配置 --------
    Public VIN As String
    ''' <summary>
    ''' Filters which attachment rows are read and is written into every inserted row; Nothing is
    ''' treated as an empty string.
    ''' </summary>
    Public ItemId As String = ""
    ''' <summary>
    ''' Set to True once any upload succeeds and never reset here; it is public, so it can still be
    ''' read after the form closes.
    ''' </summary>
    Public hasNew As Boolean = False

    ''' <summary>
    ''' 获取附件
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmChargeAttachment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        edtVIN.Text = VIN
        GetAttachment()
        ' No upload happens at load; the first folder scan runs on the first Tick.
        Timer1.Start()
    End Sub
    
    ''' <summary>
    ''' 查看
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        Dim dataRow As DataRow = CommonHelper.GetSelectDataRow(gcAttachment)
        If dataRow IsNot Nothing Then
            Dim fileName As String = dataRow("ATTACHMENT_ID").ToString() & "." & dataRow("POSTFIX").ToString()
            ' Downloads into Temp under the key-based name, so opening the same attachment again
            ' reuses one local path. Process.Start then opens it with the program associated with
            ' its extension.
            If UIProxy.DownloadFile("\Attachment\" & fileName, Application.StartupPath & "\Temp\" & fileName) Then
                System.Diagnostics.Process.Start(Application.StartupPath & "\Temp\" & fileName)
            Else
                MessageBox.Show("文件读取失败", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    ''' <summary>
    ''' 删除
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim dataRow As DataRow = CommonHelper.GetSelectDataRow(gcAttachment)
        If dataRow IsNot Nothing Then
            If MessageBox.Show("确定清除吗?", "提示", MessageBoxButtons.YesNo, _
                               MessageBoxIcon.Question) = DialogResult.Yes Then
                ' The server file is removed first, and the row is deleted only if that succeeds.
                If UIProxy.DeleteServerFile("\Attachment\" & dataRow("ATTACHMENT_ID").ToString() & "." & dataRow("POSTFIX").ToString()) Then
                    Dim biz As String = "CommonBiz"
                    Dim method As String = "ExeSql"
                    ' Single quotes are doubled before being embedded in the SQL literals, and
                    ' both the attachment id and the item id must match.
                    Dim paramValue() As Object = {"delete from ifm_car_attachment where attachment_id='" & dataRow("ATTACHMENT_ID").ToString().Replace("'", "''") & "' AND ITEM_ID = '" & dataRow("ITEM_ID").ToString().Replace("'", "''") & "'"}
                    If UIProxy.ExecuteNonQuerySQL(biz, method, paramValue) Then
                        GetAttachment()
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

    ''' <summary>
    ''' 获取附件
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetAttachment()
        ' Remembers the selected ATTACHMENT_ID before rebinding, so the selection can be restored
        ' afterwards.
        Dim selectRow As DataRow = CommonHelper.GetSelectDataRow(gcAttachment)
        Dim attachmentID As String = ""
        If selectRow IsNot Nothing Then attachmentID = selectRow("ATTACHMENT_ID").ToString()

        Dim biz As String = "CommonBiz"
        Dim method As String = "GetData"
        Dim paramValue() As Object = {"IFM_CAR_ATTACHMENT", " AND ITEM_ID='" & If(ItemId, "").Replace("'", "''") & "' "}
        Dim ds As DataSet = UIProxy.ExecuteQuery(biz, method, paramValue)
        gcAttachment.DataSource = ds.Tables(0)


        ' Focus starts on the first row and moves one row for each non-matching row. For example,
        ' if the old selection is now row 2, MoveNext runs twice and the loop exits at i=2.
        If attachmentID <> "" Then
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                If gvAttachment.GetDataRow(i).Item("ATTACHMENT_ID").ToString() = attachmentID Then
                    Exit For
                Else
                    gvAttachment.MoveNext()
                End If
            Next
        End If
    End Sub


    ''' <summary>
    ''' 上传附件
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UploadFiles()
        ' Stopped for the whole pass so another tick cannot start a second scan while uploads are
        ' running. The Finally block restarts it, but the two early Close paths return before that
        ' Try.
        Timer1.Stop()

        Dim appDirectory As DirectoryInfo
        Try
            appDirectory = New DirectoryInfo(SystemSetting.carAttachmentPath)
        Catch ex As Exception
            MessageBox.Show("请先配置自动上传车辆附件目录", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
            Exit Sub
        End Try
        ' For a watched path like D:\Up\Car, the backup folder is D:\Up\Car_备份.
        Dim appBakDirectory As String = Path.Combine(appDirectory.Parent.FullName, appDirectory.Name & "_备份")
        Directory.CreateDirectory(appBakDirectory)
        Dim Files As FileInfo()
        Try
            Files = appDirectory.GetFiles()
        Catch ex As Exception
            MessageBox.Show("自动上传业务附件目录不存在", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
            Exit Sub
        End Try

        Try
            For Each fileInfo As FileInfo In Files
                ' Each file gets a new key. For example, photo.jpg becomes \Attachment\<key>.jpg,
                ' with FILE name "photo" and POSTFIX "jpg".
                Dim pkid As String = UIProxy.GetPKID()
                Dim fileName As String = Path.GetFileNameWithoutExtension(fileInfo.Name)
                Dim postFix As String = fileInfo.Extension.TrimStart("."c)
                If UIProxy.UploadFile(fileInfo.FullName, "\Attachment\" & pkid & "." & postFix) Then
                    hasNew = True
                    Dim biz As String = "CommonBiz"
                    Dim method As String = "ExeSql"
                    Dim paramValue() As Object = {"insert into ifm_car_attachment values('" & pkid.Replace("'", "''") & "','" & If(ItemId, "").Replace("'", "''") & "','" & _
                                                   fileName.Replace("'", "''") & "','" & postFix.Replace("'", "''") & "')"}
                    ' The file is moved to the backup folder, overwriting any copy there, only
                    ' after the insert succeeds. Otherwise it stays in the folder and is uploaded
                    ' again on the next tick under a new key.
                    If UIProxy.ExecuteNonQuerySQL(biz, method, paramValue) Then fileInfo.CopyTo(Path.Combine(appBakDirectory, fileInfo.Name), True) : fileInfo.Delete()
                End If
            Next

            ' Refreshes the grid whenever the folder held files, even if none of them were stored.
            If Files.Length <> 0 Then
                GetAttachment()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            Timer1.Start()
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        UploadFiles()
    End Sub

    Private Sub frmChargeAttachment_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Timer1.Stop()
    End Sub
End Class
