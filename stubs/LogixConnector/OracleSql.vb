' Stand-in for the Oracle database behind the application server: adapts the code's Oracle SQL to MariaDB in ORACLE mode.
Imports System.Text
Imports System.Text.RegularExpressions

Namespace TMS.GUI.LogixConnector
    ''' <summary>Rewrites what MariaDB in ORACLE mode does not take as written: (+) outer joins, DELETE without FROM,
    ''' wm_concat and COMMENT ON (MariaDB's table and column comments). String literals are left untouched.</summary>
    Friend Module OracleSql
        Private Const Lit As Char = ChrW(1), Plus As Char = ChrW(2), Grp As Char = ChrW(3)
        Private Const IC As RegexOptions = RegexOptions.IgnoreCase

        Friend Function Adapt(sql As String) As String
            If String.IsNullOrEmpty(sql) Then Return sql
            Dim lits As New List(Of String)
            Dim s = Regex.Replace(sql, "'(?:[^']|'')*'", Function(m)
                                                             lits.Add(m.Value)
                                                             Return Lit & (lits.Count - 1).ToString() & Lit
                                                         End Function)
            ' COMMENT ON TABLE t IS '…' / COMMENT ON COLUMN t.c IS '…': the column keeps its definition as it stands.
            Dim cm = Regex.Match(s, "^\s*COMMENT\s+ON\s+(?:TABLE\s+([\w$#]+)|COLUMN\s+([\w$#]+)\s*\.\s*([\w$#]+))\s+IS\s+(" & Lit & "\d+" & Lit & ")\s*$", IC)
            If cm.Success AndAlso cm.Groups(1).Success Then s = "ALTER TABLE " & cm.Groups(1).Value & " COMMENT = " & cm.Groups(4).Value
            If cm.Success AndAlso cm.Groups(2).Success Then
                Dim col = Db.Query("SELECT COLUMN_TYPE, IS_NULLABLE, COLUMN_DEFAULT FROM information_schema.COLUMNS WHERE TABLE_SCHEMA = DATABASE() AND TABLE_NAME = @p0 AND COLUMN_NAME = @p1", "c", cm.Groups(2).Value, cm.Groups(3).Value)
                ' MariaDB's MODIFY COLUMN redefines the whole column, and only its type,
                ' nullability and default are restated here, whereas Oracle's COMMENT ON COLUMN
                ' changes the comment alone.
                If col.Rows.Count = 1 Then s = "ALTER TABLE " & cm.Groups(2).Value & " MODIFY COLUMN " & cm.Groups(3).Value & " " & col.Rows(0)("COLUMN_TYPE").ToString() &
                    If(col.Rows(0)("IS_NULLABLE").ToString() = "NO", " NOT NULL", "") & If(IsDBNull(col.Rows(0)("COLUMN_DEFAULT")), "", " DEFAULT " & col.Rows(0)("COLUMN_DEFAULT").ToString()) & " COMMENT " & cm.Groups(4).Value
            End If
            s = Regex.Replace(s, "^(\s*DELETE\s+)(?!\s*FROM\b)", "$1FROM ", IC)
            s = Regex.Replace(s, "\bwm_concat\s*\(", "GROUP_CONCAT(", IC)
            ' Oracle adds days to a date with a number: create_date+30, date_to+1.
            s = Regex.Replace(s, "\b((?:\w+\.)?(?:sysdate|\w*_date|date_\w+))\s*([-+])\s*(\d+)\b", "$1 $2 INTERVAL $3 DAY", IC)
            If Regex.IsMatch(s, "\(\s*\+\s*\)") Then s = Level(Regex.Replace(s, "\(\s*\+\s*\)", Plus))
            Return Regex.Replace(s, Lit & "(\d+)" & Lit, Function(m) lits(CInt(m.Groups(1).Value)))
        End Function

        ''' <summary>One nesting level: the parenthesised groups first, then the (+) joins of each SELECT at this level.</summary>
        Private Function Level(s As String) As String
            Dim groups As New List(Of String), flat As New StringBuilder, depth = 0, start = 0
            For i = 0 To s.Length - 1
                Dim c = s(i)
                If c = "("c Then
                    If depth = 0 Then start = i
                    depth += 1
                ElseIf c = ")"c AndAlso depth > 0 Then
                    depth -= 1
                    If depth = 0 Then
                        groups.Add("(" & Level(s.Substring(start + 1, i - start - 1)) & ")")
                        flat.Append(Grp & (groups.Count - 1).ToString() & Grp)
                    End If
                ElseIf depth = 0 Then
                    flat.Append(c)
                End If
            Next
            If depth <> 0 Then Return s
            Dim t = flat.ToString()
            If t.Contains(Plus) Then
                t = String.Concat(Regex.Split(t, "(\bUNION\s+ALL\b|\bUNION\b|\bINTERSECT\b|\bMINUS\b)", IC).Select(Function(p) If(p.Contains(Plus), AnsiJoins(p), p)))
            End If
            Return Regex.Replace(t, Grp & "(\d+)" & Grp, Function(m) groups(CInt(m.Groups(1).Value)))
        End Function

        ''' <summary>FROM a, b WHERE a.x = b.x(+) AND … becomes FROM a LEFT JOIN b ON a.x = b.x WHERE …; left as it is when it doesn't fit that shape.</summary>
        Private Function AnsiJoins(q As String) As String
            Dim mFrom = Regex.Match(q, "\bFROM\b", IC), mWhere = Regex.Match(q, "\bWHERE\b", IC)
            If Not mFrom.Success OrElse Not mWhere.Success OrElse mWhere.Index < mFrom.Index Then Return q
            Dim mEnd = Regex.Match(q.Substring(mWhere.Index), "\b(GROUP\s+BY|ORDER\s+BY|HAVING)\b", IC)
            Dim whereEnd = If(mEnd.Success, mWhere.Index + mEnd.Index, q.Length)
            Dim fromText = q.Substring(mFrom.Index + 4, mWhere.Index - mFrom.Index - 4)
            If Regex.IsMatch(fromText, "\bJOIN\b", IC) Then Return q
            Dim items = fromText.Split(","c).Select(Function(x) x.Trim()).ToList()
            Dim names = items.Select(AddressOf NameOf_).ToList()
            Dim known As New HashSet(Of String)(names, StringComparer.OrdinalIgnoreCase)
            Dim ons As New Dictionary(Of String, List(Of String))(StringComparer.OrdinalIgnoreCase)
            Dim deps As New Dictionary(Of String, HashSet(Of String))(StringComparer.OrdinalIgnoreCase)
            Dim rest As New List(Of String)
            For Each c In SplitAnd(q.Substring(mWhere.Index + 5, whereEnd - mWhere.Index - 5))
                If Not c.Contains(Plus) Then rest.Add(c) : Continue For
                Dim m = Regex.Match(c, "([\w$#]+)\s*\.\s*[\w$#""]+\s*" & Plus)
                If Not m.Success OrElse Not known.Contains(m.Groups(1).Value) Then Return q
                Dim outer = m.Groups(1).Value
                If Not ons.ContainsKey(outer) Then ons(outer) = New List(Of String) : deps(outer) = New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
                ons(outer).Add(c.Replace(Plus, ""))
                For Each r As Match In Regex.Matches(c, "([\w$#]+)\s*\.")
                    Dim n = r.Groups(1).Value
                    If known.Contains(n) AndAlso Not String.Equals(n, outer, StringComparison.OrdinalIgnoreCase) Then deps(outer).Add(n)
                Next
            Next
            Dim placed As New HashSet(Of String)(names.Where(Function(n) Not ons.ContainsKey(n)), StringComparer.OrdinalIgnoreCase)
            If placed.Count = 0 Then Return q
            Dim joined As New StringBuilder(String.Join(" CROSS JOIN ", items.Where(Function(x, i) Not ons.ContainsKey(names(i)))))
            Dim pending = Enumerable.Range(0, items.Count).Where(Function(i) ons.ContainsKey(names(i))).ToList()
            While pending.Count > 0
                Dim nextIdx = pending.Where(Function(i) deps(names(i)).All(AddressOf placed.Contains)).DefaultIfEmpty(-1).First()
                If nextIdx < 0 Then Return q
                joined.Append(" LEFT JOIN ").Append(items(nextIdx)).Append(" ON ").Append(String.Join(" AND ", ons(names(nextIdx))))
                placed.Add(names(nextIdx)) : pending.Remove(nextIdx)
            End While
            Return q.Substring(0, mFrom.Index) & "FROM " & joined.ToString() & " WHERE " & If(rest.Count = 0, "1=1", String.Join(" AND ", rest)) & " " & q.Substring(whereEnd)
        End Function

        ''' <summary>The name a FROM item is referred to by: its alias, else the table name.</summary>
        Private Function NameOf_(item As String) As String
            Dim words = Regex.Split(item.Trim(), "\s+").Where(Function(w) Not w.Equals("AS", StringComparison.OrdinalIgnoreCase)).ToArray()
            Dim n = words(words.Length - 1)
            Return If(words.Length > 1, n, n.Substring(n.LastIndexOf("."c) + 1))
        End Function

        ''' <summary>Conditions joined by AND at this level (the AND of BETWEEN … AND … stays).</summary>
        Private Function SplitAnd(where As String) As List(Of String)
            Dim res As New List(Of String)
            For Each p In Regex.Split(where, "\bAND\b", IC)
                If res.Count > 0 AndAlso Regex.Matches(res(res.Count - 1), "\bBETWEEN\b", IC).Count > Regex.Matches(res(res.Count - 1), "\bAND\b", IC).Count Then
                    res(res.Count - 1) &= " AND " & p.Trim()
                Else
                    res.Add(p.Trim())
                End If
            Next
            Return res.Where(Function(x) x <> "").ToList()
        End Function
    End Module
End Namespace
