<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReportSelect
    Inherits TMS.GUI.Control.CBaseForm

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReportSelect))
        Me.gcReportName = New TMS.GUI.Control.CGridControl(Me.components)
        Me.gvReportName = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CButton1 = New TMS.GUI.Control.CButton()
        Me.CButton2 = New TMS.GUI.Control.CButton()
        Me.CButton3 = New TMS.GUI.Control.CButton()
        Me.CCancelButton1 = New TMS.GUI.Control.CCancelButton()
        CType(Me.gcReportName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvReportName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcReportName
        '
        Me.gcReportName.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcReportName.BizType = ""
        Me.gcReportName.CanExport = True
        Me.gcReportName.CanF1Copy = False
        Me.gcReportName.CanPrint = False
        Me.gcReportName.Location = New System.Drawing.Point(2, 1)
        Me.gcReportName.MainView = Me.gvReportName
        Me.gcReportName.Name = "gcReportName"
        Me.gcReportName.QuickUpdateView = False
        Me.gcReportName.ShowRowNumber = False
        Me.gcReportName.Size = New System.Drawing.Size(440, 311)
        Me.gcReportName.TabIndex = 0
        Me.gcReportName.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvReportName})
        '
        'gvReportName
        '
        Me.gvReportName.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1})
        Me.gvReportName.GridControl = Me.gcReportName
        Me.gvReportName.Name = "gvReportName"
        Me.gvReportName.OptionsBehavior.Editable = False
        Me.gvReportName.OptionsPrint.AutoWidth = False
        Me.gvReportName.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "模板名"
        Me.GridColumn1.FieldName = "REPORT_NAME"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'CButton1
        '
        Me.CButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton1.Location = New System.Drawing.Point(110, 324)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Size = New System.Drawing.Size(75, 30)
        Me.CButton1.TabIndex = 1
        Me.CButton1.Text = "预览"
        '
        'CButton2
        '
        Me.CButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton2.Location = New System.Drawing.Point(191, 324)
        Me.CButton2.Name = "CButton2"
        Me.CButton2.Size = New System.Drawing.Size(75, 30)
        Me.CButton2.TabIndex = 2
        Me.CButton2.Text = "打印"
        '
        'CButton3
        '
        Me.CButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton3.Location = New System.Drawing.Point(272, 324)
        Me.CButton3.Name = "CButton3"
        Me.CButton3.Size = New System.Drawing.Size(75, 30)
        Me.CButton3.TabIndex = 3
        Me.CButton3.Text = "另存为"
        '
        'CCancelButton1
        '
        Me.CCancelButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CCancelButton1.Image = CType(resources.GetObject("CCancelButton1.Image"), System.Drawing.Image)
        Me.CCancelButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.CCancelButton1.Location = New System.Drawing.Point(353, 324)
        Me.CCancelButton1.Name = "CCancelButton1"
        Me.CCancelButton1.Size = New System.Drawing.Size(80, 30)
        Me.CCancelButton1.TabIndex = 4
        Me.CCancelButton1.Text = "取消(&C)"
        '
        'frmReportSelect
        '
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseFont = True
        Me.ClientSize = New System.Drawing.Size(445, 366)
        Me.Controls.Add(Me.CCancelButton1)
        Me.Controls.Add(Me.CButton3)
        Me.Controls.Add(Me.CButton2)
        Me.Controls.Add(Me.CButton1)
        Me.Controls.Add(Me.gcReportName)
        Me.Name = "frmReportSelect"
        Me.Text = "打印模板选择"
        CType(Me.gcReportName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvReportName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gcReportName As TMS.GUI.Control.CGridControl
    Friend WithEvents gvReportName As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CButton1 As TMS.GUI.Control.CButton
    Friend WithEvents CButton2 As TMS.GUI.Control.CButton
    Friend WithEvents CButton3 As TMS.GUI.Control.CButton
    Friend WithEvents CCancelButton1 As TMS.GUI.Control.CCancelButton
End Class
