' Stand-in for the application server's business object CommonBiz (generic reads, statements and saves).
Namespace TMS.GUI.LogixConnector.Server
    Friend NotInheritable Class CommonBiz
        Public Shared Function GetDataBySql(sql As String) As DataSet
            Return Pack(Db.Query(sql, "Table"))
        End Function

        Public Shared Function GetData(tableName As String, where As String) As DataSet
            Return Pack(Db.TableData(tableName, where))
        End Function

        ''' <summary>The same database: there is one.</summary>
        Public Shared Function GetDataBySqlTMS(sql As String) As DataSet
            Return GetDataBySql(sql)
        End Function

        Public Shared Function ExeSql(sql As String) As Boolean
            Return Db.Exec(sql)
        End Function

        Public Shared Function SaveDataTMS(ds As DataSet) As Boolean
            Return Db.Save(ds)
        End Function

        ''' <summary>The tables as one DataSet.</summary>
        Friend Shared Function Pack(ParamArray tables() As DataTable) As DataSet
            Dim ds As New DataSet()
            ds.Tables.AddRange(tables)
            Return ds
        End Function
    End Class
End Namespace
