<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectAccounts
    Inherits TMS.GUI.Control.CBaseForm

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.btnSearch = New TMS.GUI.Control.CSearchButton()
        Me.gcAccounts = New TMS.GUI.Control.CGridControl(Me.components)
        Me.gvAccounts = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnConfirm = New TMS.GUI.Control.CConfirmButton()
        Me.CButton1 = New TMS.GUI.Control.CButton()
        Me.CCancelButton1 = New TMS.GUI.Control.CCancelButton()
        CType(Me.gcAccounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAccounts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSearch
        '
        Me.btnSearch.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSearch.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSearch.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnSearch.Appearance.Options.UseBackColor = True
        Me.btnSearch.Appearance.Options.UseBorderColor = True
        Me.btnSearch.Appearance.Options.UseForeColor = True
        Me.btnSearch.ButtonColor = TMS.GUI.Control.buttonColor.blue
        Me.btnSearch.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnSearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSearch.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnSearch.Location = New System.Drawing.Point(12, 22)
        Me.btnSearch.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(80, 28)
        Me.btnSearch.TabIndex = 1
        Me.btnSearch.Text = "检索(&F)"
        '
        'gcAccounts
        '
        Me.gcAccounts.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcAccounts.BizType = ""
        Me.gcAccounts.CanExport = True
        Me.gcAccounts.CanF1Copy = False
        Me.gcAccounts.CanPrint = False
        Me.gcAccounts.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcAccounts.Location = New System.Drawing.Point(12, 58)
        Me.gcAccounts.MainView = Me.gvAccounts
        Me.gcAccounts.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcAccounts.Name = "gcAccounts"
        Me.gcAccounts.QuickUpdateView = False
        Me.gcAccounts.ShowRowNumber = True
        Me.gcAccounts.Size = New System.Drawing.Size(670, 375)
        Me.gcAccounts.TabIndex = 2
        Me.gcAccounts.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAccounts})
        '
        'gvAccounts
        '
        Me.gvAccounts.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvAccounts.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvAccounts.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvAccounts.Appearance.FocusedRow.Options.UseFont = True
        Me.gvAccounts.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvAccounts.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.gvAccounts.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvAccounts.Appearance.OddRow.Options.UseBackColor = True
        Me.gvAccounts.Appearance.Row.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvAccounts.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.gvAccounts.Appearance.Row.Options.UseFont = True
        Me.gvAccounts.Appearance.Row.Options.UseForeColor = True
        Me.gvAccounts.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvAccounts.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvAccounts.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.gvAccounts.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4})
        Me.gvAccounts.GridControl = Me.gcAccounts
        Me.gvAccounts.GroupRowHeight = 28
        Me.gvAccounts.IndicatorWidth = 40
        Me.gvAccounts.Name = "gvAccounts"
        Me.gvAccounts.OptionsBehavior.Editable = False
        Me.gvAccounts.OptionsFind.AlwaysVisible = True
        Me.gvAccounts.OptionsPrint.AutoWidth = False
        Me.gvAccounts.OptionsView.EnableAppearanceOddRow = True
        Me.gvAccounts.OptionsView.ShowGroupPanel = False
        Me.gvAccounts.RowHeight = 28
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "代码"
        Me.GridColumn1.FieldName = "ACCOUNTS_CODE"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        Me.GridColumn1.Width = 84
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "英文名"
        Me.GridColumn2.FieldName = "ACCOUNTS_ENAME"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Width = 147
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "全称"
        Me.GridColumn3.FieldName = "ACCOUNTS_CNAME"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        Me.GridColumn3.Width = 406
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "简称"
        Me.GridColumn4.FieldName = "ACCOUNTS_SNAME"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        Me.GridColumn4.Width = 186
        '
        'btnConfirm
        '
        Me.btnConfirm.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnConfirm.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnConfirm.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnConfirm.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnConfirm.Appearance.Options.UseBackColor = True
        Me.btnConfirm.Appearance.Options.UseBorderColor = True
        Me.btnConfirm.Appearance.Options.UseForeColor = True
        Me.btnConfirm.ButtonColor = TMS.GUI.Control.buttonColor.blue
        Me.btnConfirm.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnConfirm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnConfirm.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnConfirm.Location = New System.Drawing.Point(602, 451)
        Me.btnConfirm.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnConfirm.Name = "btnConfirm"
        Me.btnConfirm.Size = New System.Drawing.Size(80, 34)
        Me.btnConfirm.TabIndex = 3
        Me.btnConfirm.Text = "确定(&O)"
        '
        'CButton1
        '
        Me.CButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.CButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton1.Appearance.Options.UseBackColor = True
        Me.CButton1.Appearance.Options.UseBorderColor = True
        Me.CButton1.Appearance.Options.UseForeColor = True
        Me.CButton1.ButtonColor = TMS.GUI.Control.buttonColor.Transparent
        Me.CButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton1.Location = New System.Drawing.Point(12, 451)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Size = New System.Drawing.Size(75, 35)
        Me.CButton1.TabIndex = 5
        Me.CButton1.Text = "清空"
        '
        'CCancelButton1
        '
        Me.CCancelButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CCancelButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CCancelButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.CCancelButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CCancelButton1.Appearance.Options.UseBackColor = True
        Me.CCancelButton1.Appearance.Options.UseBorderColor = True
        Me.CCancelButton1.Appearance.Options.UseForeColor = True
        Me.CCancelButton1.ButtonColor = TMS.GUI.Control.buttonColor.Transparent
        Me.CCancelButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CCancelButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CCancelButton1.Location = New System.Drawing.Point(506, 451)
        Me.CCancelButton1.Name = "CCancelButton1"
        Me.CCancelButton1.Size = New System.Drawing.Size(87, 34)
        Me.CCancelButton1.TabIndex = 6
        Me.CCancelButton1.Text = "取消(&C)"
        '
        'frmSelectAccounts
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(694, 499)
        Me.Controls.Add(Me.CCancelButton1)
        Me.Controls.Add(Me.CButton1)
        Me.Controls.Add(Me.btnConfirm)
        Me.Controls.Add(Me.gcAccounts)
        Me.Controls.Add(Me.btnSearch)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.LookAndFeel.SkinName = "Lilian"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelectAccounts"
        Me.Text = "客户/承运商选择"
        CType(Me.gcAccounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAccounts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSearch As TMS.GUI.Control.CSearchButton
    Friend WithEvents gcAccounts As TMS.GUI.Control.CGridControl
    Friend WithEvents gvAccounts As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnConfirm As TMS.GUI.Control.CConfirmButton
    Friend WithEvents CButton1 As TMS.GUI.Control.CButton
    Friend WithEvents CCancelButton1 As TMS.GUI.Control.CCancelButton
End Class
