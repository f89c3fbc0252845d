' Lets the user pick a folder, lists every file beneath it in a grid, ties files to vehicle
' records, then uploads the tied files as attachments and moves them into a backup folder.
' CButton1 fills the shared table dt with one row per file and remembers selectedPath. CButton2
' then fills CAR_ID, VIN and ATT_NUM in dt from the records in ds. CButton3 reads dt, uploads each
' row that has a CAR_ID, and rescans selectedPath. The buttons are meant to be used in that order,
' since upload skips every row that matching left without a CAR_ID.
Imports System.IO
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports TMS.GUI.Control
Imports TMS.GUI.LogixConnector

Public Class frmMutiAttachment
    Inherits CBaseForm

    ''' <summary>
    ''' Set from outside this form. CButton2_Click reads only its IFM_PRE_LIST table, using the VIN,
    ''' WORK_NO, CAR_ID and ATT_NUM columns.
    ''' </summary>
    Public ds As DataSet
    ''' <summary>
    ''' One row per file found. CAR_ID stays empty until matching fills it.
    ''' </summary>
    Private dt As DataTable
    ''' <summary>
    ''' Kept apart from edtFile.Text so the rescan after upload walks the folder chosen in the
    ''' dialog.
    ''' </summary>
    Private selectedPath As String

    Private Sub CButton1_Click(sender As Object, e As EventArgs) Handles CButton1.Click
        Dim folderBrowserDialog As FolderBrowserDialog = New FolderBrowserDialog()
        folderBrowserDialog.Description = "请选择一个文件夹"
        folderBrowserDialog.RootFolder = Environment.SpecialFolder.Desktop
        folderBrowserDialog.ShowNewFolderButton = True
        If folderBrowserDialog.ShowDialog() = DialogResult.OK Then
            selectedPath = folderBrowserDialog.SelectedPath
            edtFile.Text = selectedPath
            ' The table is rebuilt from scratch, so any earlier matches are discarded.
            dt = GetFilesDataTableRecursive(folderBrowserDialog.SelectedPath)
            grdData.DataSource = dt
        End If
        folderBrowserDialog.Dispose()
    End Sub
    ''' <summary>
    ''' 获取指定目录下所有文件（含子目录）的文件名和完整路径，返回DataTable
    ''' </summary>
    ''' <param name="folderPath">要搜索的文件夹路径</param>
    ''' <returns>包含文件名和路径的DataTable</returns>
    Public Function GetFilesDataTableRecursive(folderPath As String) As DataTable
        ' 创建DataTable
        Dim dt As New DataTable("AllFiles")

        ' 定义列
        dt.Columns.Add("FILENAME", GetType(String))
        dt.Columns.Add("VIN", GetType(String))
        dt.Columns.Add("CAR_ID", GetType(String))
        dt.Columns.Add("ATT_NUM", GetType(Integer))
        dt.Columns.Add("FULLPATH", GetType(String))

        ' Only exceptions that escape the walk land here. The table is still returned with
        ' whatever rows were gathered before the error.
        Try
            ' 递归获取所有文件
            GetAllFilesRecursive(folderPath, dt)
        Catch ex As Exception
            MessageBox.Show("读取文件时出错: " & ex.Message, "错误")
        End Try

        Return dt
    End Function

    ''' <summary>
    ''' 递归遍历目录获取所有文件
    ''' </summary>
    Private Sub GetAllFilesRecursive(folderPath As String, dt As DataTable)
        ' A folder that cannot be read is skipped, but files already added from it stay in the
        ' table. Other exception types go up to the caller's catch.
        Try
            ' 添加当前目录下的所有文件
            For Each f As String In Directory.GetFiles(folderPath)
                Dim row As DataRow = dt.NewRow()
                row("FILENAME") = Path.GetFileName(f)
                row("VIN") = String.Empty
                row("FULLPATH") = f ' 完整路径
                dt.Rows.Add(row)
            Next

            ' 递归处理子目录
            For Each d As String In Directory.GetDirectories(folderPath)
                ' 排除名为"备份"的文件夹
                If Path.GetFileName(d) = "备份" Then
                    ' A subfolder named 备份 is skipped at any depth, so files the upload moved into
                    ' the backup folder are not listed again on the rescan.
                    Continue For
                End If
                GetAllFilesRecursive(d, dt)
            Next
        Catch ex As UnauthorizedAccessException
            Console.WriteLine("无法访问文件夹：" & folderPath)
        End Try
    End Sub
    ''' <summary>
    ''' 快速批量上传
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CButton3_Click(sender As Object, e As EventArgs) Handles CButton3.Click
        If edtFile.Text = "" Then
            Exit Sub
        End If
        ' Upload runs only when backup is checked. Otherwise the click does nothing.
        If chkBackup.Checked Then
            Dim backupDir As String = Path.Combine(edtFile.Text, "备份")
            If Not Directory.Exists(backupDir) Then
                Directory.CreateDirectory(backupDir)
            End If
            Dim wait As New DevExpress.Utils.WaitDialogForm("0" & "/" & dt.Rows.Count.ToString, "请稍后")
            Dim errors As String = ""
            Try
                Dim i As Integer = 0
                For Each dr As DataRow In dt.Rows
                    i = i + 1
                    wait.Caption = i.ToString & "/" & dt.Rows.Count.ToString
                    ' Unmatched rows are skipped but still counted in the progress caption.
                    If dr("CAR_ID").ToString = "" Then
                        Continue For
                    End If
                    Try
                        Dim pkid As String = UIProxy.GetPKID
                        ' "a.v2.pdf" gives "a.v2" and "pdf"; a name without a dot is kept whole with
                        ' an empty format.
                        Dim filename As String = Path.GetFileNameWithoutExtension(dr("FILENAME").ToString)
                        Dim format As String = Path.GetExtension(dr("FILENAME").ToString).TrimStart("."c)
                        ' The file is stored under the new id with the original extension, e.g.
                        ' "a.v2.pdf" goes to "\Attachment\<pkid>.pdf".
                        If UIProxy.UploadFile(dr("FULLPATH").ToString, "\Attachment\" & pkid & "." & format) Then
                            Dim id As String = dr("CAR_ID").ToString
                            If UIProxy.ExecuteNonQuerySQL("CommonBiz", "ExeSql", New Object() {"insert into ifm_car_attachment values('" & pkid.Replace("'", "''") & "','" & id.Replace("'", "''") & "','" & filename.Replace("'", "''") & "','" & format.Replace("'", "''") & "')"}) Then
                                ' The count is read back from the table after the insert, so the
                                ' grid shows every attachment for that car, including earlier
                                ' ones. AcceptChanges clears the row's modified state.
                                dr("ATT_NUM") = UIProxy.GetSingleValBySQL("SELECT COUNT(*) FROM ifm_car_attachment WHERE ITEM_ID = '" & id.Replace("'", "''") & "'")
                                dr.AcceptChanges()
                            End If

                            ' 构建备份文件名
                            '使用原始文件名（不带路径）
                            Dim originalFileName As String = dr("FILENAME").ToString()

                            ' The backup folder is flat, so a file whose name is already there gets the
                            ' attachment id in front.
                            Dim destPath As String = Path.Combine(backupDir, originalFileName)

                            ' 检查文件是否已存在
                            If File.Exists(destPath) Then
                                destPath = Path.Combine(backupDir, pkid & "_" & originalFileName)
                            End If

                            ' 检查源文件是否存在
                            If File.Exists(dr("FULLPATH").ToString) Then
                                ' The move depends only on the upload succeeding, so a file is
                                ' moved even when the insert returned False.
                                File.Move(dr("FULLPATH").ToString, destPath)
                            End If

                        End If
                    Catch rowEx As Exception
                        ' A failing row is recorded and the loop goes on with the next file. All
                        ' failures are shown together after the wait dialog closes.
                        errors &= dr("FILENAME").ToString & ": " & rowEx.Message & vbCrLf
                    End Try
                Next
            Catch ex As Exception
                MessageBox.Show("上传文件时出错: " & ex.Message, "错误")
            Finally
                wait.Close()
                wait.Dispose()
            End Try
            If errors <> "" Then
                MessageBox.Show("以下文件上传失败:" & vbCrLf & errors, "错误")
            End If
            ' The rescan builds a new table, so the match columns of files still left in the
            ' folder come back empty.
            dt = GetFilesDataTableRecursive(selectedPath)
            grdData.DataSource = dt
        Else
            Return
        End If
   
    End Sub
    ''' <summary>
    ''' 自动匹配VIN
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CButton2_Click(sender As Object, e As EventArgs) Handles CButton2.Click
        ' For each record, only the first file row whose name contains the record's VIN (or
        ' waybill number) is filled. For example, VIN "ABC123" fills the first row named like
        ' "ABC123_front.jpg", while a second such file stays unmatched. If several records match
        ' the same file, the last one processed wins. Any other edtSearch text matches nothing.
        For Each dr As DataRow In ds.Tables("IFM_PRE_LIST").Rows
            If edtSearch.Text = "车架号" Then
                If dt.Select("FILENAME like '%" & dr.Item("VIN").ToString & "%'").Length > 0 Then
                    dt.Select("FILENAME like '%" & dr.Item("VIN").ToString & "%'")(0).Item("VIN") = dr.Item("VIN").ToString
                    dt.Select("FILENAME like '%" & dr.Item("VIN").ToString & "%'")(0).Item("CAR_ID") = dr.Item("CAR_ID").ToString
                    dt.Select("FILENAME like '%" & dr.Item("VIN").ToString & "%'")(0).Item("ATT_NUM") = dr.Item("ATT_NUM")
                End If
            ElseIf edtSearch.Text = "运单号" Then
                If dt.Select("FILENAME like '%" & dr.Item("WORK_NO").ToString & "%'").Length > 0 Then
                    ' In waybill mode the VIN column of the file row holds the waybill number.
                    dt.Select("FILENAME like '%" & dr.Item("WORK_NO").ToString & "%'")(0).Item("VIN") = dr.Item("WORK_NO").ToString
                    dt.Select("FILENAME like '%" & dr.Item("WORK_NO").ToString & "%'")(0).Item("CAR_ID") = dr.Item("CAR_ID").ToString
                    dt.Select("FILENAME like '%" & dr.Item("WORK_NO").ToString & "%'")(0).Item("ATT_NUM") = dr.Item("ATT_NUM")
                End If
            End If
            
        Next
 
    End Sub
End Class
