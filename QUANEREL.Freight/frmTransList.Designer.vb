<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTransList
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
        Me.components = New System.ComponentModel.Container
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.CButton1 = New TMS.GUI.Control.CButton
        Me.CGridControl1 = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.CDateEdit1 = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.CButton2 = New TMS.GUI.Control.CButton
        Me.CDateEdit2 = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.CButton3 = New TMS.GUI.Control.CButton
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.CButton4 = New TMS.GUI.Control.CButton
        Me.CButton5 = New TMS.GUI.Control.CButton
        Me.CButton6 = New TMS.GUI.Control.CButton
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.CGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDateEdit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(253, 43)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(473, 389)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.CGridControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(465, 360)
        Me.XtraTabPage1.Text = "XtraTabPage1"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(459, 368)
        Me.XtraTabPage2.Text = "XtraTabPage2"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl1.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl1.Controls.Add(Me.FlowLayoutPanel1)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 43)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(226, 391)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "待选车辆"
        '
        'CButton1
        '
        Me.CButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton1.Location = New System.Drawing.Point(367, 12)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Size = New System.Drawing.Size(150, 23)
        Me.CButton1.TabIndex = 2
        Me.CButton1.Text = "保存并生成派车单"
        '
        'CGridControl1
        '
        Me.CGridControl1.CanExport = True
        Me.CGridControl1.CanF1Copy = False
        Me.CGridControl1.CanPrint = False
        Me.CGridControl1.Location = New System.Drawing.Point(3, 7)
        Me.CGridControl1.MainView = Me.GridView1
        Me.CGridControl1.Name = "CGridControl1"
        Me.CGridControl1.Size = New System.Drawing.Size(453, 358)
        Me.CGridControl1.TabIndex = 0
        Me.CGridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.CGridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'CDateEdit1
        '
        Me.CDateEdit1.EditValue = Nothing
        Me.CDateEdit1.EnterMoveNextControl = True
        Me.CDateEdit1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.CDateEdit1.Location = New System.Drawing.Point(12, 14)
        Me.CDateEdit1.Name = "CDateEdit1"
        Me.CDateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CDateEdit1.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CDateEdit1.Size = New System.Drawing.Size(100, 21)
        Me.CDateEdit1.TabIndex = 3
        '
        'CButton2
        '
        Me.CButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton2.Location = New System.Drawing.Point(13, 13)
        Me.CButton2.Name = "CButton2"
        Me.CButton2.Size = New System.Drawing.Size(195, 23)
        Me.CButton2.TabIndex = 0
        Me.CButton2.Text = "1# - 10车"
        '
        'CDateEdit2
        '
        Me.CDateEdit2.EditValue = Nothing
        Me.CDateEdit2.EnterMoveNextControl = True
        Me.CDateEdit2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.CDateEdit2.Location = New System.Drawing.Point(255, 14)
        Me.CDateEdit2.Name = "CDateEdit2"
        Me.CDateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CDateEdit2.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CDateEdit2.Size = New System.Drawing.Size(100, 21)
        Me.CDateEdit2.TabIndex = 4
        '
        'CButton3
        '
        Me.CButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton3.Location = New System.Drawing.Point(13, 42)
        Me.CButton3.Name = "CButton3"
        Me.CButton3.Size = New System.Drawing.Size(195, 23)
        Me.CButton3.TabIndex = 1
        Me.CButton3.Text = "2#"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.CButton2)
        Me.FlowLayoutPanel1.Controls.Add(Me.CButton3)
        Me.FlowLayoutPanel1.Controls.Add(Me.CButton6)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(2, 23)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(10)
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(222, 366)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'CButton4
        '
        Me.CButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton4.Location = New System.Drawing.Point(118, 12)
        Me.CButton4.Name = "CButton4"
        Me.CButton4.Size = New System.Drawing.Size(56, 23)
        Me.CButton4.TabIndex = 5
        Me.CButton4.Text = "前一天"
        '
        'CButton5
        '
        Me.CButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton5.Location = New System.Drawing.Point(180, 12)
        Me.CButton5.Name = "CButton5"
        Me.CButton5.Size = New System.Drawing.Size(56, 23)
        Me.CButton5.TabIndex = 6
        Me.CButton5.Text = "后一天"
        '
        'CButton6
        '
        Me.CButton6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton6.Location = New System.Drawing.Point(13, 71)
        Me.CButton6.Name = "CButton6"
        Me.CButton6.Size = New System.Drawing.Size(195, 23)
        Me.CButton6.TabIndex = 2
        Me.CButton6.Text = "3#"
        '
        'frmTransList
        '
        Me.ClientSize = New System.Drawing.Size(738, 452)
        Me.Controls.Add(Me.CButton5)
        Me.Controls.Add(Me.CButton4)
        Me.Controls.Add(Me.CDateEdit2)
        Me.Controls.Add(Me.CDateEdit1)
        Me.Controls.Add(Me.CButton1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Name = "frmTransList"
        Me.Opacity = 1
        Me.Text = "车辆调度"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.CGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDateEdit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CButton1 As TMS.GUI.Control.CButton
    Friend WithEvents CGridControl1 As TMS.GUI.Control.CGridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CDateEdit1 As TMS.GUI.Control.CDateEdit
    Friend WithEvents CButton2 As TMS.GUI.Control.CButton
    Friend WithEvents CDateEdit2 As TMS.GUI.Control.CDateEdit
    Friend WithEvents CButton3 As TMS.GUI.Control.CButton
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents CButton4 As TMS.GUI.Control.CButton
    Friend WithEvents CButton5 As TMS.GUI.Control.CButton
    Friend WithEvents CButton6 As TMS.GUI.Control.CButton
End Class
