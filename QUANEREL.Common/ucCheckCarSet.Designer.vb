<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucCheckCarSet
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
        Me.grdList = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CAddButton1 = New TMS.GUI.Control.CAddButton()
        Me.CDeleteButton1 = New TMS.GUI.Control.CDeleteButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CSearchButton7 = New TMS.GUI.Control.CSearchButton()
        Me.lblNotice = New System.Windows.Forms.Label()
        Me.pnl.SuspendLayout()
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl
        '
        Me.pnl.Appearance.BackColor = System.Drawing.Color.White
        Me.pnl.Appearance.Options.UseBackColor = True
        Me.pnl.Controls.Add(Me.lblNotice)
        Me.pnl.Controls.Add(Me.Panel1)
        Me.pnl.Size = New System.Drawing.Size(855, 520)
        '
        'grdList
        '
        Me.grdList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdList.BizType = ""
        Me.grdList.CanExport = True
        Me.grdList.CanF1Copy = False
        Me.grdList.CanPrint = False
        Me.grdList.Location = New System.Drawing.Point(19, 49)
        Me.grdList.MainView = Me.GridView1
        Me.grdList.Name = "grdList"
        Me.grdList.QuickUpdateView = False
        Me.grdList.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox1})
        Me.grdList.ShowRowNumber = True
        Me.grdList.Size = New System.Drawing.Size(812, 456)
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
        Me.GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn1, Me.GridColumn2, Me.GridColumn4, Me.GridColumn5})
        Me.GridView1.GridControl = Me.grdList
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.IndicatorWidth = 40
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsBehavior.ReadOnly = True
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 28
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "轿运车/商品车"
        Me.GridColumn3.ColumnEdit = Me.RepositoryItemComboBox1
        Me.GridColumn3.FieldName = "B_CAR_TRUCK"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 0
        Me.GridColumn3.Width = 139
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Items.AddRange(New Object() {"轿运车", "商品车"})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        Me.RepositoryItemComboBox1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "点检项目"
        Me.GridColumn1.FieldName = "CHECK_ITEM"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        Me.GridColumn1.Width = 183
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "排序号"
        Me.GridColumn2.FieldName = "SEQ_NO"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 90
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "特定客户"
        Me.GridColumn4.FieldName = "CUSTOMER"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 172
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.Caption = "特定品牌"
        Me.GridColumn5.FieldName = "BRAND"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 148
        '
        'CAddButton1
        '
        Me.CAddButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CAddButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CAddButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CAddButton1.Appearance.Options.UseBackColor = True
        Me.CAddButton1.Appearance.Options.UseBorderColor = True
        Me.CAddButton1.Appearance.Options.UseForeColor = True
        Me.CAddButton1.ButtonColor = TMS.GUI.Control.buttonColor.blue_big
        Me.CAddButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CAddButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAddButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.BeforeText
        Me.CAddButton1.Location = New System.Drawing.Point(105, 13)
        Me.CAddButton1.Name = "CAddButton1"
        Me.CAddButton1.Size = New System.Drawing.Size(80, 30)
        Me.CAddButton1.TabIndex = 1
        Me.CAddButton1.Text = "新增(&A)"
        '
        'CDeleteButton1
        '
        Me.CDeleteButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CDeleteButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CDeleteButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CDeleteButton1.Appearance.Options.UseBackColor = True
        Me.CDeleteButton1.Appearance.Options.UseBorderColor = True
        Me.CDeleteButton1.Appearance.Options.UseForeColor = True
        Me.CDeleteButton1.ButtonColor = TMS.GUI.Control.buttonColor.gray_big
        Me.CDeleteButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CDeleteButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CDeleteButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.BeforeText
        Me.CDeleteButton1.Location = New System.Drawing.Point(191, 13)
        Me.CDeleteButton1.Name = "CDeleteButton1"
        Me.CDeleteButton1.Size = New System.Drawing.Size(80, 30)
        Me.CDeleteButton1.TabIndex = 3
        Me.CDeleteButton1.Text = "删除(&D)"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.CSearchButton7)
        Me.Panel1.Controls.Add(Me.CAddButton1)
        Me.Panel1.Controls.Add(Me.CDeleteButton1)
        Me.Panel1.Controls.Add(Me.grdList)
        Me.Panel1.Location = New System.Drawing.Point(3, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(849, 517)
        Me.Panel1.TabIndex = 4
        Me.Panel1.Visible = False
        '
        'CSearchButton7
        '
        Me.CSearchButton7.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSearchButton7.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSearchButton7.Appearance.ForeColor = System.Drawing.Color.White
        Me.CSearchButton7.Appearance.Options.UseBackColor = True
        Me.CSearchButton7.Appearance.Options.UseBorderColor = True
        Me.CSearchButton7.Appearance.Options.UseForeColor = True
        Me.CSearchButton7.ButtonColor = TMS.GUI.Control.buttonColor.red_big
        Me.CSearchButton7.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CSearchButton7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSearchButton7.ImageLocation = DevExpress.XtraEditors.ImageLocation.BeforeText
        Me.CSearchButton7.Location = New System.Drawing.Point(19, 13)
        Me.CSearchButton7.Name = "CSearchButton7"
        Me.CSearchButton7.Size = New System.Drawing.Size(80, 30)
        Me.CSearchButton7.TabIndex = 4
        Me.CSearchButton7.Text = "检索(&F)"
        '
        'lblNotice
        '
        Me.lblNotice.AutoSize = True
        Me.lblNotice.Font = New System.Drawing.Font("微软雅黑", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotice.Location = New System.Drawing.Point(357, 264)
        Me.lblNotice.Name = "lblNotice"
        Me.lblNotice.Size = New System.Drawing.Size(132, 27)
        Me.lblNotice.TabIndex = 0
        Me.lblNotice.Text = "此功能未开启"
        Me.lblNotice.Visible = False
        '
        'ucCheckCarSet
        '
        Me.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.Name = "ucCheckCarSet"
        Me.Size = New System.Drawing.Size(855, 520)
        Me.pnl.ResumeLayout(False)
        Me.pnl.PerformLayout()
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CDeleteButton1 As TMS.GUI.Control.CDeleteButton
    Friend WithEvents CAddButton1 As TMS.GUI.Control.CAddButton
    Friend WithEvents grdList As TMS.GUI.Control.CGridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblNotice As System.Windows.Forms.Label
    Friend WithEvents CSearchButton7 As TMS.GUI.Control.CSearchButton
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
End Class
