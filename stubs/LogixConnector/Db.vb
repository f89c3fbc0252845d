' Stand-in for the application server's data access: MariaDB (ORACLE mode) through MySqlConnector.
Imports System.Globalization
Imports MySqlConnector

Namespace TMS.GUI.LogixConnector
    ''' <summary>Connections, queries and saves on the database the DbConnectionString setting names.</summary>
    Friend Module Db
        Private Const DefaultConnection As String = "Server=127.0.0.1;Port=3307;Database=quanerel;User ID=quanerel;Password=quanerel;CharSet=utf8mb4;AllowUserVariables=true"
        Private ReadOnly columnCache As New Dictionary(Of String, HashSet(Of String))(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly keyCache As New Dictionary(Of String, String())(StringComparer.OrdinalIgnoreCase)

        Friend Function Open() As MySqlConnection
            Dim b As New MySqlConnectionStringBuilder(If(System.Configuration.ConfigurationManager.AppSettings("DbConnectionString"), DefaultConnection))
            b.TreatTinyAsBoolean = False
            Dim cn As New MySqlConnection(b.ConnectionString)
            cn.Open()
            ' Oracle's dialect, '' as NULL, and no backslash escapes inside string literals.
            Using cmd As New MySqlCommand("SET SESSION sql_mode='ORACLE,EMPTY_STRING_IS_NULL,NO_BACKSLASH_ESCAPES'", cn)
                cmd.ExecuteNonQuery()
            End Using
            Return cn
        End Function

        ''' <summary>A command whose values are the parameters @p0, @p1 …</summary>
        Friend Function Command(cn As MySqlConnection, tx As MySqlTransaction, sql As String, ParamArray values() As Object) As MySqlCommand
            Dim cmd As New MySqlCommand(sql, cn, tx)
            For i = 0 To If(values, {}).Length - 1
                cmd.Parameters.AddWithValue("@p" & i.ToString(), DbValue(values(i)))
            Next
            ' Bound on the server: the client's escaping would double backslashes under NO_BACKSLASH_ESCAPES.
            If cmd.Parameters.Count > 0 Then cmd.Prepare()
            Return cmd
        End Function

        ''' <summary>"" and Nothing are saved as NULL, as Oracle does.</summary>
        Friend Function DbValue(v As Object) As Object
            If v Is Nothing OrElse IsDBNull(v) Then Return DBNull.Value
            If TypeOf v Is String AndAlso CStr(v) = "" Then Return DBNull.Value
            If TypeOf v Is Boolean Then Return If(CBool(v), 1, 0)
            Return v
        End Function

        ''' <summary>Runs a query; column names come back upper-cased and numbers without trailing zeros, as from Oracle.</summary>
        Friend Function Query(sql As String, tableName As String, ParamArray values() As Object) As DataTable
            Using cn = Open(), cmd = Command(cn, Nothing, OracleSql.Adapt(sql), values), da As New MySqlDataAdapter(cmd)
                Dim t As New DataTable(tableName)
                Try
                    da.Fill(t)
                Catch ex As Exception
                    Throw New DataException(ex.Message & " [" & sql & "]", ex)
                End Try
                For Each c As DataColumn In t.Columns
                    Dim up = c.ColumnName.ToUpperInvariant()
                    ' Every name is upper-cased, even a quoted mixed-case alias that Oracle would
                    ' return as written; a name stays as it is only when another column already
                    ' has its upper-case form.
                    If up <> c.ColumnName AndAlso Not t.Columns.Cast(Of DataColumn)().Any(Function(o) o IsNot c AndAlso o.ColumnName = up) Then c.ColumnName = up
                Next
                Dim decimals = t.Columns.Cast(Of DataColumn)().Where(Function(c) c.DataType Is GetType(Decimal)).ToList()
                If decimals.Count > 0 Then
                    For Each r As DataRow In t.Rows
                        For Each c In decimals
                            If Not IsDBNull(r(c)) Then r(c) = Decimal.Parse(CDec(r(c)).ToString("G29", CultureInfo.InvariantCulture), NumberStyles.Float, CultureInfo.InvariantCulture)
                        Next
                    Next
                    t.AcceptChanges()
                End If
                Return t
            End Using
        End Function

        ''' <summary>SELECT * FROM table WHERE 1=1 where, the DataTable named table and keyed by the table's primary key.</summary>
        Friend Function TableData(table As String, where As String, ParamArray values() As Object) As DataTable
            Return Keyed(Query("SELECT * FROM " & table & " WHERE 1=1 " & where, table, values))
        End Function

        ''' <summary>Keys t like the database table its TableName names.</summary>
        Friend Function Keyed(t As DataTable) As DataTable
            Dim keys = PrimaryKey(t.TableName)
            If keys.Length > 0 AndAlso keys.All(Function(k) t.Columns.Contains(k)) Then t.PrimaryKey = keys.Select(Function(k) t.Columns(k)).ToArray()
            ' As the server's data sets: a row may wait without its key (ucGridSetting's blank lookup row); the database refuses it on save.
            For Each c In t.PrimaryKey
                c.AllowDBNull = True
            Next
            Return t
        End Function

        ''' <summary>Runs one statement inside a transaction; the number of rows it touched.</summary>
        Friend Function Run(cn As MySqlConnection, tx As MySqlTransaction, sql As String, ParamArray values() As Object) As Integer
            Using cmd = Command(cn, tx, sql, values)
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Friend Function Scalar(sql As String, ParamArray values() As Object) As Object
            Using cn = Open(), cmd = Command(cn, Nothing, OracleSql.Adapt(sql), values)
                Return cmd.ExecuteScalar()
            End Using
        End Function

        ''' <summary>Runs one statement; False (and the reason on stderr) when the database refuses it.</summary>
        Friend Function Exec(sql As String, ParamArray values() As Object) As Boolean
            Dim s = OracleSql.Adapt(sql)
            If s Is Nothing Then Return True
            Try
                Using cn = Open(), cmd = Command(cn, Nothing, s, values)
                    cmd.ExecuteNonQuery()
                End Using
                If System.Text.RegularExpressions.Regex.IsMatch(s, "^\s*(ALTER|CREATE|DROP|RENAME)\b", System.Text.RegularExpressions.RegexOptions.IgnoreCase) Then ForgetSchema()
                Return True
            Catch ex As Exception
                Report(ex, sql)
                Return False
            End Try
        End Function

        ''' <summary>Runs work in one transaction: committed when it returns True, rolled back when False or on an error.</summary>
        Friend Function InTransaction(work As Func(Of MySqlConnection, MySqlTransaction, Boolean)) As Boolean
            Using cn = Open(), tx = cn.BeginTransaction()
                Try
                    If work(cn, tx) Then
                        tx.Commit()
                        Return True
                    End If
                    tx.Rollback()
                Catch ex As Exception
                    tx.Rollback()
                    Report(ex, "")
                End Try
                Return False
            End Using
        End Function

        Friend Sub Report(ex As Exception, sql As String)
            Console.Error.WriteLine("UIProxy: " & ex.Message & If(sql = "", "", " [" & sql & "]"))
        End Sub

        ''' <summary>Saves the pending added, changed and deleted rows of every table of ds to the table named by its
        ''' TableName, keyed by that table's primary key; only the columns the table has. All or nothing.</summary>
        Friend Function Save(ds As DataSet) As Boolean
            Dim work = ds.Tables.Cast(Of DataTable)().Select(Function(t) New With {.Table = t, .Rows = t.Rows.Cast(Of DataRow)().Where(Function(r) r.RowState = DataRowState.Added OrElse r.RowState = DataRowState.Modified OrElse r.RowState = DataRowState.Deleted).ToList()}).Where(Function(w) w.Rows.Count > 0).ToList()
            If work.Count = 0 Then Return True
            Return InTransaction(Function(cn, tx)
                                     For Each w In work
                                         Dim name = w.Table.TableName
                                         Dim cols = Columns(name)
                                         If cols.Count = 0 Then Throw New DataException("no table " & name)
                                         Dim keys = PrimaryKey(name)
                                         If keys.Length = 0 Then keys = w.Table.PrimaryKey.Select(Function(c) c.ColumnName).ToArray()
                                         Dim saved = w.Table.Columns.Cast(Of DataColumn)().Where(Function(c) cols.Contains(c.ColumnName) AndAlso c.Expression = "").ToList()
                                         For Each r In w.Rows.OrderBy(Function(x) If(x.RowState = DataRowState.Deleted, 0, If(x.RowState = DataRowState.Modified, 1, 2)))
                                             Dim sql As String, values As New List(Of Object)
                                             Select Case r.RowState
                                                 Case DataRowState.Added
                                                     Dim set_ = saved.Where(Function(c) DbValue(r(c)) IsNot DBNull.Value).ToList()
                                                     If set_.Count = 0 Then Continue For
                                                     values.AddRange(set_.Select(Function(c) r(c)))
                                                     sql = "INSERT INTO " & name & " (" & String.Join(",", set_.Select(Function(c) Quote(c.ColumnName))) & ") VALUES (" & String.Join(",", set_.Select(Function(c, i) "@p" & i.ToString())) & ")"
                                                 Case DataRowState.Modified
                                                     Dim changed = saved.Where(Function(c) Not Object.Equals(r(c, DataRowVersion.Original), r(c, DataRowVersion.Current))).ToList()
                                                     If changed.Count = 0 Then Continue For
                                                     values.AddRange(changed.Select(Function(c) r(c)))
                                                     sql = "UPDATE " & name & " SET " & String.Join(",", changed.Select(Function(c, i) Quote(c.ColumnName) & "=@p" & i.ToString())) & KeyWhere(r, keys, values)
                                                 Case Else
                                                     sql = "DELETE FROM " & name & KeyWhere(r, keys, values)
                                             End Select
                                             Run(cn, tx, sql, values.ToArray())
                                         Next
                                     Next
                                     Return True
                                 End Function)
        End Function

        Private Function KeyWhere(r As DataRow, keys As String(), values As List(Of Object)) As String
            If keys.Length = 0 OrElse Not keys.All(Function(k) r.Table.Columns.Contains(k)) Then Throw New DataException("no primary key for " & r.Table.TableName)
            Dim parts As New List(Of String)
            For Each k In keys
                values.Add(r(k, DataRowVersion.Original))
                parts.Add(Quote(k) & "=@p" & (values.Count - 1).ToString())
            Next
            Return " WHERE " & String.Join(" AND ", parts)
        End Function

        Private Function Quote(name As String) As String
            Return """" & name.Replace("""", """""") & """"
        End Function

        ''' <summary>The table's columns (upper case), empty when there is no such table.</summary>
        Friend Function Columns(table As String) As HashSet(Of String)
            SyncLock columnCache
                If Not columnCache.ContainsKey(table) Then
                    Dim t = Query("SELECT COLUMN_NAME FROM information_schema.COLUMNS WHERE TABLE_SCHEMA = DATABASE() AND LOWER(TABLE_NAME) = LOWER(@p0)", "C", table)
                    columnCache(table) = New HashSet(Of String)(t.Rows.Cast(Of DataRow)().Select(Function(r) r(0).ToString().ToUpperInvariant()), StringComparer.OrdinalIgnoreCase)
                End If
                Return columnCache(table)
            End SyncLock
        End Function

        ''' <summary>The columns of the table's primary key (upper case), in key order.</summary>
        Friend Function PrimaryKey(table As String) As String()
            SyncLock keyCache
                If Not keyCache.ContainsKey(table) Then
                    Dim t = Query("SELECT COLUMN_NAME FROM information_schema.KEY_COLUMN_USAGE WHERE TABLE_SCHEMA = DATABASE() AND LOWER(TABLE_NAME) = LOWER(@p0) AND CONSTRAINT_NAME = 'PRIMARY' ORDER BY ORDINAL_POSITION", "K", table)
                    keyCache(table) = t.Rows.Cast(Of DataRow)().Select(Function(r) r(0).ToString().ToUpperInvariant()).ToArray()
                End If
                Return keyCache(table)
            End SyncLock
        End Function

        Private Sub ForgetSchema()
            SyncLock columnCache
                columnCache.Clear()
            End SyncLock
            SyncLock keyCache
                keyCache.Clear()
            End SyncLock
        End Sub
    End Module
End Namespace
