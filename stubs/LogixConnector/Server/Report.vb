' Stand-in for the application server's business object Report (print templates and the data they print).
Namespace TMS.GUI.LogixConnector.Server
    Friend NotInheritable Class Report
        ''' <summary>The templates of a report source, table S_REPORT.</summary>
        Public Shared Function GetReportList(sourceName As String) As DataSet
            Return CommonBiz.Pack(Db.TableData("S_REPORT", " AND SOURCE_NAME = @p0 ORDER BY REPORT_NAME", sourceName))
        End Function

        ''' <summary>The data a source prints for the records ids (one key or several joined by commas): each table with
        ''' the rows whose key column (any of them, as the keys are unique across tables) is one of ids.</summary>
        Public Shared Function GetReportData(sourceName As String, design As Boolean, ids As String) As DataSet
            Dim tables As String()()
            If sourceName = "派车单" Then
                tables = {({"IFM_JOB_TRANS", "TRANS_ID"}), ({"IFM_PRE_LIST", "TRANS_ID"}), ({"IFM_TRANS_LINE", "TRANS_ID"}), ({"ACC_CHARGE", "TRANS_ID"})}
            ElseIf sourceName = "报销单" Then
                tables = {({"IFM_JOB_TRANS", "TRANS_ID"}), ({"ACC_EXPENSE", "EXPENSE_ID"}), ({"ACC_CHARGE", "TRANS_ID", "EXPENSE_ID"})}
            ElseIf sourceName = "质损单" Then
                tables = {({"IFM_DAMAGE", "DAMAGE_ID"}), ({"IFM_DAMAGE_HX", "DAMAGE_ID"}), ({"IFM_DAMAGE_PAY", "DAMAGE_ID"}), ({"IFM_DAMAGE_PAY2", "DAMAGE_ID"}), ({"IFM_DAMAGE_CAR", "DAMAGE_ID"}), ({"IFM_DAMAGE_LOG", "DAMAGE_ID"})}
            ElseIf sourceName = "司机结算单" Then
                tables = {({"IFM_JS", "JS_ID"}), ({"IFM_JS_INFO", "JS_ID"})}
            ElseIf If(sourceName, "").StartsWith("自定义报销-") Then
                tables = {({"IFM_EXPENSE", "EXP_ID"}), ({"ACC_TRADE", "EXP_ID"})}
            Else
                Return New DataSet()
            End If
            Dim values As Object() = If(ids, "").Split(","c).Select(Function(x) x.Trim()).Where(Function(x) x <> "").Cast(Of Object)().ToArray()
            Dim list = If(values.Length = 0, "NULL", String.Join(",", values.Select(Function(v, i) "@p" & i.ToString())))
            Return CommonBiz.Pack(tables.Select(Function(t) Db.TableData(t(0), " AND (" & String.Join(" OR ", t.Skip(1).Select(Function(k) k & " IN (" & list & ")")) & ")", values)).ToArray())
        End Function
    End Class
End Namespace
