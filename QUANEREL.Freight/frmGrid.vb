''' <summary>
''' Shows grdData through a read-only view; this constructor binds no data.
''' </summary>
Public Class frmGrid

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。

    End Sub
End Class
