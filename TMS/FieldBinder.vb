Imports System.Globalization
Imports System.Runtime.CompilerServices
Imports DevExpress.XtraEditors

Namespace TMS.GUI.Control

    ''' <summary>BindFields of CBaseForm and CUserControl: every editor under the container tagged
    ''' "TABLE.COLUMN" shows that column of the first row of ds.Tables(TABLE), and each change of its
    ''' EditValue is written into that row at once (so ds.HasChanges and UpdateDataSet see it); changes
    ''' made to the row in code show in the editor. Each call first drops the editors' earlier links.</summary>
    Friend NotInheritable Class FieldBinder
        ''' <summary>
        ''' Each editor maps to at most one FieldLink. The table holds its editor keys weakly, so an
        ''' entry lasts only while the editor is reachable. A later BindFields call uses the entry
        ''' to find the earlier link and detach it before binding again.
        ''' </summary>
        Private Shared ReadOnly links As New ConditionalWeakTable(Of BaseEdit, FieldLink)

        Private Sub New()
        End Sub

        ''' <summary>
        ''' Walks the whole control tree under container, depth first. Controls that are not
        ''' BaseEdit, and editors with no usable tag, are not bound, but their children are still
        ''' visited.
        ''' </summary>
        Friend Shared Sub BindFields(ByVal container As Windows.Forms.Control, ByVal ds As DataSet)
            If container Is Nothing Then Exit Sub
            For Each ctl As Windows.Forms.Control In container.Controls
                Dim edt As BaseEdit = TryCast(ctl, BaseEdit)
                Dim tag As String = If(edt Is Nothing OrElse edt.Tag Is Nothing, "", edt.Tag.ToString.Trim)
                Dim dot As Integer = tag.IndexOf("."c)
                ' The dot must have a table name before it and a column name after it. "ORDERS.NO"
                ' gives ORDERS and NO, while ".NO" and "ORDERS." are skipped. With "A.B.C" the
                ' table is "A" and the column is "B.C".
                If dot > 0 AndAlso dot < tag.Length - 1 Then
                    Dim old As FieldLink = Nothing
                    ' The old link is dropped even when the new binding fails below. An editor
                    ' re-bound to a DataSet that lacks its table stays unbound and keeps the last
                    ' value it showed.
                    If links.TryGetValue(edt, old) Then
                        old.Detach()
                        links.Remove(edt)
                    End If
                    Dim tableName As String = tag.Substring(0, dot), column As String = tag.Substring(dot + 1)
                    If ds IsNot Nothing AndAlso ds.Tables.Contains(tableName) AndAlso ds.Tables(tableName).Columns.Contains(column) Then
                        Dim dt As DataTable = ds.Tables(tableName)
                        links.Add(edt, New FieldLink(edt, dt, dt.Columns(column)))
                    End If
                End If
                If ctl.HasChildren Then BindFields(ctl, ds)
            Next
        End Sub

        ''' <summary>One editor bound to one column of the table's first row.</summary>
        Private NotInheritable Class FieldLink
            Private ReadOnly edt As BaseEdit
            Private ReadOnly table As DataTable
            Private ReadOnly column As DataColumn
            Private busy As Boolean

            Friend Sub New(ByVal edt As BaseEdit, ByVal table As DataTable, ByVal column As DataColumn)
                Me.edt = edt : Me.table = table : Me.column = column
                ' The link listens on both sides. Row deletions reuse the RowChanged handler, and
                ' Show in the constructor fills the editor at once.
                AddHandler edt.EditValueChanged, AddressOf EditorChanged
                AddHandler table.RowChanged, AddressOf RowChanged
                AddHandler table.RowDeleted, AddressOf RowChanged
                AddHandler table.TableCleared, AddressOf TableCleared
                Show()
            End Sub

            ''' <summary>
            ''' Removes exactly the handlers added in New. Without this, the old table's events
            ''' would keep overwriting an editor that has been bound elsewhere.
            ''' </summary>
            Friend Sub Detach()
                RemoveHandler edt.EditValueChanged, AddressOf EditorChanged
                RemoveHandler table.RowChanged, AddressOf RowChanged
                RemoveHandler table.RowDeleted, AddressOf RowChanged
                RemoveHandler table.TableCleared, AddressOf TableCleared
            End Sub

            ''' <summary>
            ''' The bound row is the first one that is neither deleted nor detached. When every row
            ''' is deleted, or the table is empty, the result is Nothing and the editor shows empty.
            ''' </summary>
            Private Function CurrentRow() As DataRow
                For Each r As DataRow In table.Rows
                    If r.RowState <> DataRowState.Deleted AndAlso r.RowState <> DataRowState.Detached Then Return r
                Next
                Return Nothing
            End Function

            ' Row → editor.
            Private Sub Show()
                If edt.IsDisposed Then Exit Sub
                ' Table events raised off the UI thread are re-queued onto the editor's thread,
                ' and Show runs again there.
                If edt.InvokeRequired Then
                    edt.BeginInvoke(New MethodInvoker(AddressOf Show))
                    Exit Sub
                End If
                Dim r As DataRow = CurrentRow()
                Dim v As Object = If(r Is Nothing, Nothing, r(column))
                ' Setting EditValue raises EditValueChanged. The busy flag stops EditorChanged
                ' from writing the value straight back into the row.
                busy = True
                Try
                    edt.EditValue = If(IsDBNull(v), Nothing, v)
                Finally
                    busy = False
                End Try
            End Sub

            ' Editor → row. A value the column cannot take leaves the row as it was.
            Private Sub EditorChanged(ByVal sender As Object, ByVal e As EventArgs)
                If busy Then Exit Sub
                Dim r As DataRow = CurrentRow()
                If r Is Nothing Then Exit Sub
                Dim v As Object
                Try
                    ' Text the column type cannot parse, such as "abc" for an Int32 column, is
                    ' ignored. The row keeps its old value until the input converts.
                    v = ToColumnValue(edt.EditValue)
                Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                    Exit Sub
                End Try
                ' Skipping equal values means that a value only echoed from the row, or re-entered
                ' unchanged, does not modify the row, so ds.HasChanges stays false.
                If Object.Equals(r(column), v) Then Exit Sub
                ' The write raises RowChanged. Without busy, Show would reload the editor while
                ' the user is still typing in it.
                busy = True
                Try
                    r(column) = v
                Catch ex As ArgumentException
                Finally
                    busy = False
                End Try
            End Sub

            ''' <summary>
            ''' Editor values are mapped to the column type. For an Int32 column, text "12" goes
            ''' through ChangeType and becomes 12. Text "  " becomes DBNull. A String column keeps
            ''' the text as typed, spaces included. Numbers parse with the current culture.
            ''' </summary>
            Private Function ToColumnValue(ByVal v As Object) As Object
                If v Is Nothing OrElse IsDBNull(v) Then Return DBNull.Value
                Dim t As Type = column.DataType
                If t Is GetType(String) Then Return v.ToString
                If TypeOf v Is String AndAlso CStr(v).Trim = "" Then Return DBNull.Value
                If t.IsInstanceOfType(v) Then Return v
                Return Convert.ChangeType(v, t, CultureInfo.CurrentCulture)
            End Function

            ''' <summary>
            ''' Any row change or deletion in the table reloads the editor, not only changes to the
            ''' bound row. Writes made by this link are skipped through busy.
            ''' </summary>
            Private Sub RowChanged(ByVal sender As Object, ByVal e As DataRowChangeEventArgs)
                If Not busy Then Show()
            End Sub

            Private Sub TableCleared(ByVal sender As Object, ByVal e As DataTableClearEventArgs)
                If Not busy Then Show()
            End Sub
        End Class
    End Class

End Namespace
