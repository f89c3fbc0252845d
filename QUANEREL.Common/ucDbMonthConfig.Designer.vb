<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDbMonthConfig
    Inherits TMS.GUI.Control.CUserControl

    'UserControl 重写 Dispose，以清理组件列表。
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
        Me.CGridControl1 = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.CGridControl2 = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CRefreshButton1 = New TMS.GUI.Control.CRefreshButton()
        Me.CAddButton1 = New TMS.GUI.Control.CAddButton()
        Me.CDeleteButton1 = New TMS.GUI.Control.CDeleteButton()
        Me.CSaveButton1 = New TMS.GUI.Control.CSaveButton()
        Me.pnl.SuspendLayout()
        CType(Me.CGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CGridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnl
        '
        Me.pnl.Appearance.BackColor = System.Drawing.Color.White
        Me.pnl.Appearance.Options.UseBackColor = True
        Me.pnl.Controls.Add(Me.CSaveButton1)
        Me.pnl.Controls.Add(Me.CDeleteButton1)
        Me.pnl.Controls.Add(Me.CAddButton1)
        Me.pnl.Controls.Add(Me.CRefreshButton1)
        Me.pnl.Controls.Add(Me.CGridControl2)
        Me.pnl.Controls.Add(Me.CGridControl1)
        Me.pnl.Size = New System.Drawing.Size(930, 626)
        '
        'CGridControl1
        '
        Me.CGridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CGridControl1.BizType = ""
        Me.CGridControl1.CanExport = True
        Me.CGridControl1.CanF1Copy = False
        Me.CGridControl1.CanPrint = False
        Me.CGridControl1.Location = New System.Drawing.Point(27, 352)
        Me.CGridControl1.MainView = Me.GridView1
        Me.CGridControl1.Name = "CGridControl1"
        Me.CGridControl1.QuickUpdateView = False
        Me.CGridControl1.ShowRowNumber = False
        Me.CGridControl1.Size = New System.Drawing.Size(868, 280)
        Me.CGridControl1.TabIndex = 0
        Me.CGridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView1.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView1.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Appearance.Row.Options.UseForeColor = True
        Me.GridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.GridView1.GridControl = Me.CGridControl1
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 28
        '
        'CGridControl2
        '
        Me.CGridControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CGridControl2.BizType = ""
        Me.CGridControl2.CanExport = True
        Me.CGridControl2.CanF1Copy = False
        Me.CGridControl2.CanPrint = False
        Me.CGridControl2.Location = New System.Drawing.Point(27, 83)
        Me.CGridControl2.MainView = Me.GridView2
        Me.CGridControl2.Name = "CGridControl2"
        Me.CGridControl2.QuickUpdateView = False
        Me.CGridControl2.ShowRowNumber = False
        Me.CGridControl2.Size = New System.Drawing.Size(868, 198)
        Me.CGridControl2.TabIndex = 1
        Me.CGridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView2.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView2.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView2.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView2.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView2.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView2.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView2.Appearance.Row.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.GridView2.Appearance.Row.Options.UseFont = True
        Me.GridView2.Appearance.Row.Options.UseForeColor = True
        Me.GridView2.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView2.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3})
        Me.GridView2.GridControl = Me.CGridControl2
        Me.GridView2.GroupRowHeight = 28
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsPrint.AutoWidth = False
        Me.GridView2.OptionsView.EnableAppearanceOddRow = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.RowHeight = 28
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "报表名称"
        Me.GridColumn1.FieldName = "REP_NAME"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "权限点"
        Me.GridColumn2.FieldName = "PRIVILEGE_ID"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "备注"
        Me.GridColumn3.FieldName = "REMARK"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'CRefreshButton1
        '
        Me.CRefreshButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.CRefreshButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.CRefreshButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CRefreshButton1.Appearance.Options.UseBackColor = True
        Me.CRefreshButton1.Appearance.Options.UseBorderColor = True
        Me.CRefreshButton1.Appearance.Options.UseForeColor = True
        Me.CRefreshButton1.ButtonColor = TMS.GUI.Control.buttonColor.ButtonColor3
        Me.CRefreshButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CRefreshButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CRefreshButton1.Location = New System.Drawing.Point(27, 43)
        Me.CRefreshButton1.Name = "CRefreshButton1"
        Me.CRefreshButton1.Size = New System.Drawing.Size(88, 34)
        Me.CRefreshButton1.TabIndex = 3
        Me.CRefreshButton1.Text = "查询(&R)"
        '
        'CAddButton1
        '
        Me.CAddButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.CAddButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.CAddButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CAddButton1.Appearance.Options.UseBackColor = True
        Me.CAddButton1.Appearance.Options.UseBorderColor = True
        Me.CAddButton1.Appearance.Options.UseForeColor = True
        Me.CAddButton1.ButtonColor = TMS.GUI.Control.buttonColor.ButtonColor2
        Me.CAddButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CAddButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAddButton1.Location = New System.Drawing.Point(27, 314)
        Me.CAddButton1.Name = "CAddButton1"
        Me.CAddButton1.Size = New System.Drawing.Size(88, 32)
        Me.CAddButton1.TabIndex = 4
        Me.CAddButton1.Text = "新增(&A)"
        '
        'CDeleteButton1
        '
        Me.CDeleteButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.CDeleteButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.CDeleteButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CDeleteButton1.Appearance.Options.UseBackColor = True
        Me.CDeleteButton1.Appearance.Options.UseBorderColor = True
        Me.CDeleteButton1.Appearance.Options.UseForeColor = True
        Me.CDeleteButton1.ButtonColor = TMS.GUI.Control.buttonColor.ButtonColor5
        Me.CDeleteButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CDeleteButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CDeleteButton1.Location = New System.Drawing.Point(125, 314)
        Me.CDeleteButton1.Name = "CDeleteButton1"
        Me.CDeleteButton1.Size = New System.Drawing.Size(88, 32)
        Me.CDeleteButton1.TabIndex = 5
        Me.CDeleteButton1.Text = "删除(&D)"
        '
        'CSaveButton1
        '
        Me.CSaveButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSaveButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSaveButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CSaveButton1.Appearance.Options.UseBackColor = True
        Me.CSaveButton1.Appearance.Options.UseBorderColor = True
        Me.CSaveButton1.Appearance.Options.UseForeColor = True
        Me.CSaveButton1.ButtonColor = TMS.GUI.Control.buttonColor.ButtonColor4
        Me.CSaveButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CSaveButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSaveButton1.Location = New System.Drawing.Point(125, 43)
        Me.CSaveButton1.Name = "CSaveButton1"
        Me.CSaveButton1.Size = New System.Drawing.Size(84, 34)
        Me.CSaveButton1.TabIndex = 6
        Me.CSaveButton1.Text = "保存(&S)"
        '
        'ucDbMonthConfig
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.Name = "ucDbMonthConfig"
        Me.Size = New System.Drawing.Size(930, 626)
        Me.pnl.ResumeLayout(False)
        CType(Me.CGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CGridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CGridControl1 As TMS.GUI.Control.CGridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CGridControl2 As TMS.GUI.Control.CGridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CRefreshButton1 As TMS.GUI.Control.CRefreshButton
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CDeleteButton1 As TMS.GUI.Control.CDeleteButton
    Friend WithEvents CAddButton1 As TMS.GUI.Control.CAddButton
    Friend WithEvents CSaveButton1 As TMS.GUI.Control.CSaveButton

End Class
