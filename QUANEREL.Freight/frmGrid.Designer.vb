<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGrid
    Inherits TMS.GUI.Control.CBaseForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.grdData = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdData
        '
        Me.grdData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdData.BizType = ""
        Me.grdData.CanExport = True
        Me.grdData.CanF1Copy = False
        Me.grdData.CanPrint = False
        Me.grdData.Location = New System.Drawing.Point(12, 23)
        Me.grdData.MainView = Me.GridView1
        Me.grdData.Name = "grdData"
        Me.grdData.QuickUpdateView = False
        Me.grdData.ShowRowNumber = True
        Me.grdData.Size = New System.Drawing.Size(546, 356)
        Me.grdData.TabIndex = 0
        Me.grdData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.grdData
        Me.GridView1.IndicatorWidth = 40
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.ReadOnly = True
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'frmGrid
        '
        Me.ClientSize = New System.Drawing.Size(570, 391)
        Me.Controls.Add(Me.grdData)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGrid"
        Me.Text = "     "
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grdData As TMS.GUI.Control.CGridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
End Class
