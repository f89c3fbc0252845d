' Writes audit entries for DataSet changes into D_LOG, with one row per text chunk, and returns
' early when the data-log setting reads OFF. SaveLogDs and SaveChargeLog go through each table
' that has pending changes. For each one they look up its primary-key column in Oracle's
' user_constraints and user_cons_columns views, then append a marker per changed row and pass the
' text to SaveRow whenever it passes a length limit. SaveDeleteRow logs one row's original values.
' Exceptions inside their Try blocks go to SaveError, which inserts the message into S_ERROR.
' Callers must log before accepting changes, because RowState and Original versions are lost
' afterwards.
Imports Newtonsoft.Json
Imports TMS.Model
Imports TMS.GUI.Control
Imports TMS.GUI.LogixConnector
Public Class LogHelper

    ''' <summary>
    ''' The prefix is the table's total row count, not the change count: a 12-row table with two
    ''' edits yields "12:mdf101,mdf102,".
    ''' </summary>
    Private Shared Function SaveLogDs(ByVal ds As DataSet, ByVal bizType As String) As Boolean
        Dim enableLog As String = CommonHelper.GetGmConfig(GmConfig.开启数据日志)
        ' ToUpper makes "off" or "Off" disable logging too.
        If enableLog.ToString.ToUpper = "OFF" Then
            Return False
        End If
        Try
            For Each dt As DataTable In ds.Tables
                Dim rowCount As Integer
                rowCount = dt.Rows.Count
                Dim msg As String = rowCount.ToString + ":"
                If Not dt.GetChanges Is Nothing Then
                    ' Quotes in the table name are doubled, and the match is exact, so the
                    ' DataTable name must equal the dictionary's stored name.
                    Dim pkColumnName As String = UIProxy.GetSingleValBySQL("select col.column_name from user_constraints con,user_cons_columns col where con.constraint_name=col.constraint_name and con.constraint_type='P' and col.table_name='" & dt.TableName.Replace("'", "''") & "'")
                    ' Tables without a primary-key result are skipped entirely.
                    If pkColumnName = "" Then
                        Continue For
                    End If
                    For Each row As DataRow In dt.Rows
                        If row.RowState = DataRowState.Modified Then
                            msg = msg & "mdf" & row(pkColumnName).ToString & ","
                        ElseIf row.RowState = DataRowState.Added Then
                            msg = msg & "add" & row(pkColumnName).ToString & ","
                        ElseIf row.RowState = DataRowState.Deleted Then
                            ' A deleted row throws on current-version access, so its key comes
                            ' from the Original version.
                            msg = msg & "del" & row(pkColumnName, DataRowVersion.Original).ToString & ","
                        End If
                        ' The check runs after appending, so a chunk can overrun 1980 by one
                        ' entry; continuation chunks start without the count prefix.
                        If msg.Length > 1980 Then
                            SaveRow(bizType, dt.TableName, msg)
                            msg = ""
                        End If
                    Next
                    If msg <> "" Then
                        SaveRow(bizType, dt.TableName, msg)
                        msg = ""
                    End If
                Else
                    Continue For
                End If
            Next
        Catch ex As Exception
            ' An exception ends processing of all remaining tables, not just the current one.
            SaveError(ex.Message)
        End Try
    End Function
    Private Shared Function SaveError(ByVal msg As String) As Boolean
        ' The " AND 1=0" filter fetches the table's columns with no rows, giving a blank row to
        ' fill and insert.
        Dim ds As DataSet = UIProxy.GetDataSet("S_ERROR", " AND 1=0")
        Dim row As DataRow = ds.Tables(0).NewRow
        row("ERROR_ID") = UIProxy.GetPKID()
        row("CREATE_DATE") = UIProxy.GetAppServerDateTime()
        row("EX_MESSAGE") = msg
        ds.Tables(0).Rows.Add(row)
        UIProxy.UpdateDataSet(ds)
        Return True
    End Function

    Public Shared Function SaveRow(ByVal bizType As String, ByVal dtName As String, ByVal desc As String) As Boolean
        ' Same empty-fetch pattern as SaveError, stamping the current user and the application
        ' server's time.
        Dim ds As DataSet = UIProxy.GetDataSet("D_LOG", " and 1=0")
        Dim row As DataRow = ds.Tables(0).NewRow
        row("LOG_ID") = UIProxy.GetPKID()
        row("USER_NAME") = UserInfo.userName
        row("UPDATE_DATE") = UIProxy.GetAppServerDateTime()
        row("BIZ_TYPE") = bizType
        row("UPDATE_TABLE") = dtName
        row("UPDATE_DESC") = desc
        ds.Tables(0).Rows.Add(row)
        UIProxy.UpdateDataSet(ds)
    End Function

    ''' <summary>
    ''' The row must have an Original version (not newly added); columns whose original text is
    ''' empty are left out, e.g. "del:[Name:abc],[Qty:3],".
    ''' </summary>
    Public Shared Function SaveDeleteRow(ByVal row As DataRow, ByVal bizType As String) As Boolean
        Dim enableLog As String = CommonHelper.GetGmConfig(GmConfig.开启数据日志)
        If enableLog.ToString.ToUpper = "OFF" Then
            Return False
        End If
        Try
            Dim msg As String = "del:"
            For Each col As DataColumn In row.Table.Columns
                If Not row(col, DataRowVersion.Original).ToString = "" Then
                    msg = msg & "[" & col.Caption & ":" & row(col, DataRowVersion.Original).ToString + "],"
                End If
            Next
            SaveRow(bizType, row.Table.TableName, msg)
        Catch ex As Exception
            SaveError(ex.Message)
        End Try
    End Function

    Public Shared Function SaveChargeLog(ByVal ds As DataSet, ByVal bizType As String) As Boolean
        Dim enableLog As String = CommonHelper.GetGmConfig(GmConfig.开启数据日志)
        If enableLog.ToString.ToUpper = "OFF" Then
            Return False
        End If
        Try
            For Each dt As DataTable In ds.Tables
                Dim msg As String = ""
                If Not dt.GetChanges Is Nothing Then
                    Dim rowCount As Integer
                    rowCount = dt.GetChanges.Rows.Count
                    ' Unlike SaveLogDs, the prefix here counts only changed rows.
                    msg = rowCount.ToString + ":"
                    Dim pkColumnName As String = UIProxy.GetSingleValBySQL("select col.column_name from user_constraints con,user_cons_columns col where con.constraint_name=col.constraint_name and con.constraint_type='P' and col.table_name='" & dt.TableName.Replace("'", "''") & "'")
                    If pkColumnName = "" Then
                        Continue For
                    End If
                    For Each row As DataRow In dt.Rows
                        If row.RowState = DataRowState.Modified Then
                            Dim lastStr As String = ""
                            For Each col As DataColumn In dt.Columns
                                ' Values are compared by their string form, so DBNull and an empty
                                ' string count as equal.
                                If row(col).ToString <> row(col, DataRowVersion.Original).ToString Then
                                    ' lastStr makes the key header appear once per row, only when
                                    ' at least one column differs, e.g. "mdf55:[Price:10->12],".
                                    If lastStr = "" Then
                                        msg = msg & "mdf" & row(pkColumnName).ToString & ":"
                                        lastStr = "1"
                                    End If
                                    msg = msg & "[" & col.Caption & ":" & row(col, DataRowVersion.Original).ToString + "->" + row(col).ToString + "],"
                                End If
                            Next
                        ElseIf row.RowState = DataRowState.Added Then
                            msg = msg & "add" & row(pkColumnName).ToString & ","
                        ElseIf row.RowState = DataRowState.Deleted Then
                            ' Every original column is recorded for deletions, including empty
                            ' ones.
                            msg = msg & "del" & row(pkColumnName, DataRowVersion.Original).ToString & ":"
                            For Each col As DataColumn In dt.Columns
                                msg = msg & "[" & col.Caption & ":" & row(col, DataRowVersion.Original).ToString + "],"
                            Next
                        End If
                        ' Entries here are longer, and chunks are flushed past 1500 characters,
                        ' with the same overrun and missing-prefix behaviour as SaveLogDs.
                        If msg.Length > 1500 Then
                            SaveRow(bizType, dt.TableName, msg)
                            msg = ""
                        End If
                    Next
                    If msg <> "" Then
                        SaveRow(bizType, dt.TableName, msg)
                        msg = ""
                    End If
                Else
                    Continue For
                End If
            Next
        Catch ex As Exception
            SaveError(ex.Message)
        End Try
    End Function

End Class
