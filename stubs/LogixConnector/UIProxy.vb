' Replacement for TMS.GUI.LogixConnector.UIProxy, the client proxy of the application server: runs the calls here, on MariaDB.
Imports System.IO
Imports System.Reflection

Namespace TMS.GUI.LogixConnector
    Public NotInheritable Class UIProxy
        Private Sub New()
        End Sub

        ''' <summary>SELECT * FROM tableName WHERE 1=1 where; the table is named tableName and keyed like the database table.</summary>
        Public Shared Function GetDataSet(tableName As String, where As String) As DataSet
            Return GetDataSet(tableName, where, New Object() {})
        End Function

        ''' <summary>As GetDataSet(tableName, where), the @p0, @p1 … in where being the values, as parameters.</summary>
        Public Shared Function GetDataSet(tableName As String, where As String, ParamArray values() As Object) As DataSet
            Dim ds As New DataSet()
            ds.Tables.Add(Db.TableData(tableName, where, values))
            Return ds
        End Function

        ''' <summary>The rows of a SELECT whose @p0, @p1 … are the values, as parameters.</summary>
        Public Shared Function GetDataSetBySql(sql As String, ParamArray values() As Object) As DataSet
            Dim ds As New DataSet()
            ds.Tables.Add(Db.Query(sql, "Table", values))
            Return ds
        End Function

        ''' <summary>Saves the pending rows of every table of ds to the table its TableName names; True when all were saved, nothing saved otherwise.</summary>
        Public Shared Function UpdateDataSet(ds As DataSet) As Boolean
            Return Db.Save(ds)
        End Function

        ''' <summary>Runs one statement whose @p0, @p1 … are the values, as parameters.</summary>
        Public Shared Function ExeSql(sql As String, ParamArray values() As Object) As Boolean
            Return Db.Exec(sql, values)
        End Function

        ''' <summary>The first column of the first row as text, "" when there is no row.</summary>
        Public Shared Function GetSingleValBySQL(sql As String) As String
            Dim t = Db.Query(sql, "Table")
            If t.Rows.Count = 0 OrElse t.Columns.Count = 0 Then Return ""
            Return Convert.ToString(t.Rows(0)(0))
        End Function

        ''' <summary>A new key from the database sequence SEQ_PKID.</summary>
        Public Shared Function GetPKID() As String
            Return Convert.ToString(Db.Scalar("SELECT SEQ_PKID.nextval FROM dual"))
        End Function

        Public Shared Function GetAppServerDateTime() As Date
            Return CDate(Db.Scalar("SELECT SYSDATE FROM dual"))
        End Function

        ''' <summary>The next document number of that kind and seed: the seed's text after its apostrophe, then the part
        ''' before it, then a three-digit count kept in S_DOC_NO per prefix so made, whatever the kind: kinds that format alike
        ''' share the count, so no number repeats ("20240105'ZS" → "ZS20240105001").</summary>
        Public Shared Function GetNo(kind As NumberType, seed As String) As String
            Dim parts = If(seed, "").Split("'"c)
            Dim prefix = If(parts.Length > 1, parts(1), "") & parts(0)
            Dim no As Object = Nothing
            If Not Db.InTransaction(Function(cn, tx)
                                        Using up = Db.Command(cn, tx, "INSERT INTO S_DOC_NO (NO_KIND, NO_SEED, CUR_NO) VALUES ('PREFIX', @p0, 1) ON DUPLICATE KEY UPDATE CUR_NO = CUR_NO + 1", prefix),
                                              sel = Db.Command(cn, tx, "SELECT CUR_NO FROM S_DOC_NO WHERE NO_KIND = 'PREFIX' AND NO_SEED = @p0", prefix)
                                            up.ExecuteNonQuery()
                                            no = sel.ExecuteScalar()
                                        End Using
                                        Return True
                                    End Function) Then Throw New DataException("GetNo " & kind.ToString() & " " & seed)
            Return prefix & CLng(no).ToString("000")
        End Function

        ''' <summary>Calls a business object of the server; its result as a DataSet.</summary>
        Public Shared Function ExecuteQuery(bizName As String, method As String, ParamArray args() As Object) As DataSet
            Return DirectCast(Invoke(bizName, method, args), DataSet)
        End Function

        ''' <summary>Calls a business object of the server that returns no rows; True when it did its work.</summary>
        Public Shared Function ExecuteNonQuerySQL(bizName As String, method As String, ParamArray args() As Object) As Boolean
            Try
                Dim r = Invoke(bizName, method, args)
                Return r Is Nothing OrElse CBool(r)
            Catch ex As Exception
                Db.Report(ex, bizName & "." & method)
                Return False
            End Try
        End Function

        Public Shared Function ExecuteScalar(bizName As String, method As String, ParamArray args() As Object) As Object
            Try
                Return Invoke(bizName, method, args)
            Catch ex As Exception
                Db.Report(ex, bizName & "." & method)
                Return False
            End Try
        End Function

        Public Shared Function ExecuteDS(bizName As String, method As String, ds As DataSet) As DataSet
            Return DirectCast(Invoke(bizName, method, New Object() {ds}), DataSet)
        End Function

        Public Shared Function ExecuteNonQueryDS(bizName As String, method As String, ds As DataSet) As Boolean
            Return ExecuteNonQuerySQL(bizName, method, New Object() {ds})
        End Function

        ''' <summary>Finds the business object (namespace TMS.GUI.LogixConnector.Server) and its method by name and argument count.</summary>
        Private Shared Function Invoke(bizName As String, method As String, args() As Object) As Object
            args = If(args, New Object() {})
            Dim t = GetType(UIProxy).Assembly.GetType("TMS.GUI.LogixConnector.Server." & bizName, True, True)
            Dim m = t.GetMethods(BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Static).FirstOrDefault(Function(x) String.Equals(x.Name, method, StringComparison.OrdinalIgnoreCase) AndAlso x.GetParameters().Length = args.Length)
            If m Is Nothing Then Throw New MissingMethodException(bizName, method)
            Dim ps = m.GetParameters()
            Dim a = args.Select(Function(v, i) If(v Is Nothing OrElse ps(i).ParameterType.IsInstanceOfType(v), v, Convert.ChangeType(v, ps(i).ParameterType))).ToArray()
            Try
                Return m.Invoke(Nothing, a)
            Catch ex As TargetInvocationException
                System.Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
                Return Nothing
            End Try
        End Function

        ''' <summary>Copies a local file into the file store (serverPath like "\Attachment\123.pdf").</summary>
        Public Shared Function UploadFile(localPath As String, serverPath As String) As Boolean
            Try
                Dim target = StorePath(serverPath)
                Directory.CreateDirectory(Path.GetDirectoryName(target))
                File.Copy(LocalPath_(localPath), target, True)
                Return True
            Catch ex As Exception
                Db.Report(ex, "UploadFile " & serverPath)
                Return False
            End Try
        End Function

        Public Shared Function DownloadFile(serverPath As String, localPath As String) As Boolean
            Try
                Dim target = LocalPath_(localPath)
                Dim dir = Path.GetDirectoryName(Path.GetFullPath(target))
                Directory.CreateDirectory(dir)
                File.Copy(StorePath(serverPath), target, True)
                Return True
            Catch ex As Exception
                Db.Report(ex, "DownloadFile " & serverPath)
                Return False
            End Try
        End Function

        ''' <summary>True when the file is no longer in the store.</summary>
        Public Shared Function DeleteServerFile(serverPath As String) As Boolean
            Try
                Dim target = StorePath(serverPath)
                If File.Exists(target) Then File.Delete(target)
                Return True
            Catch ex As Exception
                Db.Report(ex, "DeleteServerFile " & serverPath)
                Return False
            End Try
        End Function

        ''' <summary>serverPath inside the folder the FileStorePath setting names (default var/files under the current directory).</summary>
        Private Shared Function StorePath(serverPath As String) As String
            Dim root = Path.GetFullPath(If(System.Configuration.ConfigurationManager.AppSettings("FileStorePath"), Path.Combine("var", "files")))
            Return Path.Combine(root, LocalPath_(serverPath).TrimStart("\"c, "/"c, Path.DirectorySeparatorChar))
        End Function

        Private Shared Function LocalPath_(p As String) As String
            Return If(Path.DirectorySeparatorChar = "\"c, p, p.Replace("\"c, Path.DirectorySeparatorChar))
        End Function
    End Class
End Namespace
