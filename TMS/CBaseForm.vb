Namespace TMS.GUI.Control

    ''' <summary>Base of every dialog.</summary>
    Public Class CBaseForm
        Inherits DevExpress.XtraEditors.XtraForm

        ''' <summary>Binds every editor under container whose Tag is "TABLE.COLUMN" to ds.Tables(TABLE);
        ''' earlier bindings of those editors are dropped first.</summary>
        Public Sub BindFields(ByVal container As Windows.Forms.Control, ByVal ds As DataSet)
            FieldBinder.BindFields(container, ds)
        End Sub

        ' The modal forms shown, and the forms each of them disabled.
        Private Shared ReadOnly openDialogs As New List(Of CBaseForm)
        Private disabledForMe As List(Of Form)

        Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
            If Visible AndAlso Modal AndAlso Not openDialogs.Contains(Me) Then
                Dim before = openDialogs.SelectMany(Function(d) d.disabledForMe).ToList()
                disabledForMe = Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot Me AndAlso Not f.Enabled AndAlso Not before.Contains(f)).ToList()
                openDialogs.Add(Me)
            End If
            MyBase.OnVisibleChanged(e)
        End Sub

        ''' <summary>Hiding a modal form ends its dialog; Mono leaves the forms it disabled disabled, so they are enabled again here.</summary>
        Protected Overrides Sub SetVisibleCore(ByVal value As Boolean)
            MyBase.SetVisibleCore(value)
            If Not value AndAlso openDialogs.Remove(Me) Then
                For Each f In disabledForMe
                    f.Enabled = True
                Next
            End If
        End Sub
    End Class

End Namespace
