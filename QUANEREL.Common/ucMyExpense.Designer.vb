<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucMyExpense
    Inherits TMS.GUI.Control.CUserControl

    'UserControl 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.grdList = New TMS.GUI.Control.CGridControl(components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.CSearchButton1 = New TMS.GUI.Control.CSearchButton()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.CResetButton1 = New TMS.GUI.Control.CResetButton()
        Me.CAddButton1 = New TMS.GUI.Control.CAddButton()
        Me.pnl.SuspendLayout()
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnl
        '
        Me.pnl.Appearance.BackColor = System.Drawing.Color.White
        Me.pnl.Appearance.Options.UseBackColor = True
        Me.pnl.Controls.Add(Me.CAddButton1)
        Me.pnl.Controls.Add(Me.CResetButton1)
        Me.pnl.Controls.Add(Me.FlowLayoutPanel1)
        Me.pnl.Controls.Add(Me.CSearchButton1)
        Me.pnl.Controls.Add(Me.grdList)
        Me.pnl.Size = New System.Drawing.Size(891, 600)
        '
        'grdList
        '
        Me.grdList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdList.BizType = ""
        Me.grdList.CanExport = True
        Me.grdList.CanF1Copy = False
        Me.grdList.CanPrint = False
        Me.grdList.Location = New System.Drawing.Point(24, 206)
        Me.grdList.MainView = Me.GridView1
        Me.grdList.Name = "grdList"
        Me.grdList.QuickUpdateView = False
        Me.grdList.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoExEdit1})
        Me.grdList.ShowRowNumber = True
        Me.grdList.Size = New System.Drawing.Size(841, 369)
        Me.grdList.TabIndex = 0
        Me.grdList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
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
        Me.GridView1.GridControl = Me.grdList
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.IndicatorWidth = 40
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 28
        '
        'RepositoryItemMemoExEdit1
        '
        Me.RepositoryItemMemoExEdit1.AutoHeight = False
        Me.RepositoryItemMemoExEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMemoExEdit1.Name = "RepositoryItemMemoExEdit1"
        '
        'CSearchButton1
        '
        Me.CSearchButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CSearchButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSearchButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSearchButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CSearchButton1.Appearance.Options.UseBackColor = True
        Me.CSearchButton1.Appearance.Options.UseBorderColor = True
        Me.CSearchButton1.Appearance.Options.UseForeColor = True
        Me.CSearchButton1.ButtonColor = TMS.GUI.Control.buttonColor.primary
        Me.CSearchButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CSearchButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSearchButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.CSearchButton1.Location = New System.Drawing.Point(613, 158)
        Me.CSearchButton1.Margin = New System.Windows.Forms.Padding(6)
        Me.CSearchButton1.Name = "CSearchButton1"
        Me.CSearchButton1.Size = New System.Drawing.Size(80, 30)
        Me.CSearchButton1.TabIndex = 4
        Me.CSearchButton1.Text = "检索(&F)"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(24, 25)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(841, 121)
        Me.FlowLayoutPanel1.TabIndex = 5
        '
        'CResetButton1
        '
        Me.CResetButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CResetButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CResetButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.CResetButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CResetButton1.Appearance.Options.UseBackColor = True
        Me.CResetButton1.Appearance.Options.UseBorderColor = True
        Me.CResetButton1.Appearance.Options.UseForeColor = True
        Me.CResetButton1.ButtonColor = TMS.GUI.Control.buttonColor.primary_blue
        Me.CResetButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CResetButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CResetButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.CResetButton1.Location = New System.Drawing.Point(699, 158)
        Me.CResetButton1.Margin = New System.Windows.Forms.Padding(6)
        Me.CResetButton1.Name = "CResetButton1"
        Me.CResetButton1.Size = New System.Drawing.Size(80, 30)
        Me.CResetButton1.TabIndex = 57
        Me.CResetButton1.Text = "重置(&C)"
        '
        'CAddButton1
        '
        Me.CAddButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CAddButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CAddButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CAddButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CAddButton1.Appearance.Options.UseBackColor = True
        Me.CAddButton1.Appearance.Options.UseBorderColor = True
        Me.CAddButton1.Appearance.Options.UseForeColor = True
        Me.CAddButton1.ButtonColor = TMS.GUI.Control.buttonColor.success
        Me.CAddButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CAddButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAddButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.CAddButton1.Location = New System.Drawing.Point(785, 158)
        Me.CAddButton1.Margin = New System.Windows.Forms.Padding(6)
        Me.CAddButton1.Name = "CAddButton1"
        Me.CAddButton1.Size = New System.Drawing.Size(80, 30)
        Me.CAddButton1.TabIndex = 58
        Me.CAddButton1.Text = "新增(&A)"
        '
        'ucMyExpense
        '
        Me.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.Name = "ucMyExpense"
        Me.Size = New System.Drawing.Size(891, 600)
        Me.pnl.ResumeLayout(False)
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CSearchButton1 As TMS.GUI.Control.CSearchButton
    Friend WithEvents grdList As TMS.GUI.Control.CGridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents CResetButton1 As TMS.GUI.Control.CResetButton
    Friend WithEvents CAddButton1 As TMS.GUI.Control.CAddButton

End Class
