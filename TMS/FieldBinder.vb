Imports DevExpress.XtraEditors

Namespace TMS.GUI.Control

    ''' <summary>BindFields of CBaseForm and CUserControl: editors tagged "TABLE.COLUMN" are bound two-way,
    ''' by EditValue, to that column of ds.Tables(TABLE) (its current row, the first one for a new table).</summary>
    Friend NotInheritable Class FieldBinder
        Private Sub New()
        End Sub

        Friend Shared Sub BindFields(ByVal container As Windows.Forms.Control, ByVal ds As DataSet)
            If container Is Nothing Then Exit Sub
            For Each ctl As Windows.Forms.Control In container.Controls
                Dim edt As BaseEdit = TryCast(ctl, BaseEdit)
                Dim tag As String = If(edt Is Nothing OrElse edt.Tag Is Nothing, "", edt.Tag.ToString.Trim)
                Dim dot As Integer = tag.IndexOf("."c)
                If dot > 0 AndAlso dot < tag.Length - 1 Then
                    edt.DataBindings.Clear()
                    Dim tableName As String = tag.Substring(0, dot), column As String = tag.Substring(dot + 1)
                    If ds IsNot Nothing AndAlso ds.Tables.Contains(tableName) AndAlso ds.Tables(tableName).Columns.Contains(column) Then
                        Dim dt As DataTable = ds.Tables(tableName)
                        Dim b As New Binding("EditValue", dt, dt.Columns(column).ColumnName, True, DataSourceUpdateMode.OnPropertyChanged)
                        AddHandler b.Parse, AddressOf ParseValue
                        AddHandler b.BindingComplete, AddressOf CommitValue
                        edt.DataBindings.Add(b)
                    End If
                End If
                If ctl.HasChildren Then BindFields(ctl, ds)
            Next
        End Sub

        ' A blank entry in a non-text column is stored as NULL.
        Private Shared Sub ParseValue(ByVal sender As Object, ByVal e As ConvertEventArgs)
            If e.Value Is Nothing OrElse (TypeOf e.Value Is String AndAlso e.DesiredType IsNot GetType(String) AndAlso CStr(e.Value).Trim = "") Then
                e.Value = DBNull.Value
            End If
        End Sub

        ' Each edit is committed to the row at once, so ds.HasChanges and UpdateDataSet see it.
        Private Shared Sub CommitValue(ByVal sender As Object, ByVal e As BindingCompleteEventArgs)
            If e.BindingCompleteContext = BindingCompleteContext.DataSourceUpdate AndAlso e.BindingCompleteState = BindingCompleteState.Success Then
                e.Binding.BindingManagerBase.EndCurrentEdit()
            End If
        End Sub
    End Class

End Namespace
