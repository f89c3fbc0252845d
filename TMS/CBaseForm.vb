Namespace TMS.GUI.Control

    ''' <summary>Base of every dialog.</summary>
    Public Class CBaseForm
        Inherits DevExpress.XtraEditors.XtraForm

        ''' <summary>Binds every editor under container whose Tag is "TABLE.COLUMN" to ds.Tables(TABLE);
        ''' earlier bindings of those editors are dropped first.</summary>
        Public Sub BindFields(ByVal container As Windows.Forms.Control, ByVal ds As DataSet)
            FieldBinder.BindFields(container, ds)
        End Sub
    End Class

End Namespace
