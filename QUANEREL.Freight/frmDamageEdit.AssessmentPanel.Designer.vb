Partial Class frmDamageEdit
    Inherits TMS.GUI.Control.CBaseForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        CTextEdit15.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        CTextEdit15.Properties.Appearance.Options.UseForeColor = true
        CTextEdit15.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        CTextEdit15.Properties.AppearanceFocused.Options.UseBackColor = true
        CTextEdit15.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        CTextEdit15.Properties.ReadOnly = true
        CTextEdit15.Size = New System.Drawing.Size(90, 23)
        CTextEdit15.TabIndex = 258
        CTextEdit15.Tag = "IFM_DAMAGE.T4"
        CTextEdit13.EnterMoveNextControl = true
        CTextEdit13.Location = New System.Drawing.Point(327, 60)
        CTextEdit13.Margin = New System.Windows.Forms.Padding(2)
        CTextEdit13.Name = "CTextEdit13"
        CTextEdit13.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        CTextEdit13.Properties.Appearance.Options.UseForeColor = true
        CTextEdit13.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        CTextEdit13.Properties.AppearanceFocused.Options.UseBackColor = true
        CTextEdit13.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        CTextEdit13.Properties.ReadOnly = true
        CTextEdit13.Size = New System.Drawing.Size(90, 23)
        CTextEdit13.TabIndex = 257
        CTextEdit13.Tag = "IFM_DAMAGE.T3"
        CTextEdit9.EnterMoveNextControl = true
        CTextEdit9.Location = New System.Drawing.Point(111, 87)
        CTextEdit9.Margin = New System.Windows.Forms.Padding(2)
        CTextEdit9.Name = "CTextEdit9"
        CTextEdit9.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        CTextEdit9.Properties.Appearance.Options.UseForeColor = true
        CTextEdit9.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        CTextEdit9.Properties.AppearanceFocused.Options.UseBackColor = true
        CTextEdit9.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        CTextEdit9.Properties.ReadOnly = true
        CTextEdit9.Size = New System.Drawing.Size(71, 23)
        CTextEdit9.TabIndex = 256
        CTextEdit9.Tag = "IFM_DAMAGE.T2"
        CTextEdit8.EnterMoveNextControl = true
        CTextEdit8.Location = New System.Drawing.Point(111, 60)
        CTextEdit8.Margin = New System.Windows.Forms.Padding(2)
        CTextEdit8.Name = "CTextEdit8"
        CTextEdit8.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        CTextEdit8.Properties.Appearance.Options.UseForeColor = true
        CTextEdit8.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        CTextEdit8.Properties.AppearanceFocused.Options.UseBackColor = true
        CTextEdit8.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        CTextEdit8.Properties.ReadOnly = true
        CTextEdit8.Size = New System.Drawing.Size(71, 23)
        CTextEdit8.TabIndex = 255
        CTextEdit8.Tag = "IFM_DAMAGE.T1"
        Label34.AutoSize = true
        Label34.Cursor = System.Windows.Forms.Cursors.Hand
        Label34.ForeColor = System.Drawing.Color.Black
        Label34.Location = New System.Drawing.Point(984, 707)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(164, 17)
        Label34.TabIndex = 258
        Label34.Text = "变更处理进度后，请点击保存"
        Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        CButton19.Appearance.BackColor = System.Drawing.Color.White
        CButton19.Appearance.BorderColor = System.Drawing.Color.Black
        CButton19.Appearance.ForeColor = System.Drawing.Color.Black
        CButton19.Appearance.Options.UseBackColor = true
        CButton19.Appearance.Options.UseBorderColor = true
        CButton19.Appearance.Options.UseForeColor = true
        CButton19.ButtonColor = TMS.GUI.Control.buttonColor.Default_Color
        CButton19.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        CButton19.Cursor = System.Windows.Forms.Cursors.Hand
        CButton19.Location = New System.Drawing.Point(777, 732)
        CButton19.Name = "CButton19"
        CButton19.Size = New System.Drawing.Size(63, 30)
        CButton19.TabIndex = 260
        CButton19.Text = "撤回提交"
        btnConfirm.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(198, Byte), Integer))
        btnConfirm.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(198, Byte), Integer))
        btnConfirm.Appearance.ForeColor = System.Drawing.Color.White
        btnConfirm.Appearance.Options.UseBackColor = true
        btnConfirm.Appearance.Options.UseBorderColor = true
        btnConfirm.Appearance.Options.UseForeColor = true
        btnConfirm.ButtonColor = TMS.GUI.Control.buttonColor.Default_Color8
        btnConfirm.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        btnConfirm.Cursor = System.Windows.Forms.Cursors.Hand
        btnConfirm.Location = New System.Drawing.Point(850, 732)
        btnConfirm.Name = "btnConfirm"
        btnConfirm.Size = New System.Drawing.Size(123, 30)
        btnConfirm.TabIndex = 261
        btnConfirm.Text = "考核确认 入工资单"
        CTextEdit48.EnterMoveNextControl = true
        CTextEdit48.Location = New System.Drawing.Point(842, 704)
        CTextEdit48.Margin = New System.Windows.Forms.Padding(2)
        CTextEdit48.Name = "CTextEdit48"
        CTextEdit48.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        CTextEdit48.Properties.Appearance.Options.UseForeColor = true
        CTextEdit48.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        CTextEdit48.Properties.AppearanceFocused.Options.UseBackColor = true
        CTextEdit48.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        CTextEdit48.Properties.ReadOnly = true
        CTextEdit48.Size = New System.Drawing.Size(119, 23)
        CTextEdit48.TabIndex = 262
        CTextEdit48.Tag = "IFM_DAMAGE.CONFIRM_DATE"
        Label69.Cursor = System.Windows.Forms.Cursors.Hand
        Label69.Location = New System.Drawing.Point(735, 705)
        Label69.Name = "Label69"
        Label69.Size = New System.Drawing.Size(99, 21)
        Label69.TabIndex = 263
        Label69.Text = "考核确认日期"
        Label69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        CTextEdit12.EnterMoveNextControl = true
        CTextEdit12.Location = New System.Drawing.Point(643, 704)
        CTextEdit12.Margin = New System.Windows.Forms.Padding(2)
        CTextEdit12.Name = "CTextEdit12"
        CTextEdit12.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        CTextEdit12.Properties.Appearance.Options.UseForeColor = true
        CTextEdit12.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        CTextEdit12.Properties.AppearanceFocused.Options.UseBackColor = true
        CTextEdit12.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        CTextEdit12.Properties.ReadOnly = true
        CTextEdit12.Size = New System.Drawing.Size(88, 23)
        CTextEdit12.TabIndex = 264
        CTextEdit12.Tag = "IFM_DAMAGE.SALARY_STATUS"
        CButton18.Appearance.BackColor = System.Drawing.Color.Gold
        CButton18.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        CButton18.Appearance.ForeColor = System.Drawing.Color.Black
        CButton18.Appearance.Options.UseBackColor = true
        CButton18.Appearance.Options.UseBorderColor = true
        CButton18.Appearance.Options.UseForeColor = true
        CButton18.ButtonColor = TMS.GUI.Control.buttonColor.Default_Color1
        CButton18.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        CButton18.Cursor = System.Windows.Forms.Cursors.Hand
        CButton18.Location = New System.Drawing.Point(643, 732)
        CButton18.Name = "CButton18"
        CButton18.Size = New System.Drawing.Size(124, 30)
        CButton18.TabIndex = 259
        CButton18.Text = "司机考核提交至财务"
        CButton18.Visible = false
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerBottom})
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        Me.hideContainerBottom.BackColor = System.Drawing.Color.White
        Me.hideContainerBottom.Controls.Add(Me.DockPanel1)
        Me.hideContainerBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.hideContainerBottom.Font = New System.Drawing.Font("微软雅黑", 11!)
        Me.hideContainerBottom.Location = New System.Drawing.Point(0, 760)
        Me.hideContainerBottom.Name = "hideContainerBottom"
        Me.hideContainerBottom.Size = New System.Drawing.Size(1266, 20)
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Bottom
        Me.DockPanel1.ID = New System.Guid("be3224f2-a2e3-4698-b0ec-b7270fb10581")
        Me.DockPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.AllowDockFill = false
        Me.DockPanel1.Options.AllowDockLeft = false
        Me.DockPanel1.Options.AllowDockRight = false
        Me.DockPanel1.Options.AllowDockTop = false
        Me.DockPanel1.Options.AllowFloating = false
        Me.DockPanel1.Options.FloatOnDblClick = false
        Me.DockPanel1.Options.ShowCloseButton = false
        Me.DockPanel1.Options.ShowMaximizeButton = false
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(200, 439)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Bottom
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(1266, 439)
        Me.DockPanel1.Text = "财务考核"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        Me.DockPanel1_Container.Controls.Add(Me.btnBack)
        Me.DockPanel1_Container.Controls.Add(Me.CButton28)
        Me.DockPanel1_Container.Controls.Add(Me.CButton27)
        Me.DockPanel1_Container.Controls.Add(Me.btnReject)
        Me.DockPanel1_Container.Controls.Add(Me.grdApproved)
        Me.DockPanel1_Container.Controls.Add(Me.btnApprove)
        Me.DockPanel1_Container.Controls.Add(Me.CButton24)
        Me.DockPanel1_Container.Controls.Add(Me.CButton23)
        Me.DockPanel1_Container.Controls.Add(Me.CButton22)
        Me.DockPanel1_Container.Controls.Add(Me.grdJS)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(3, 25)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(1260, 411)
        Me.DockPanel1_Container.TabIndex = 0
        btnBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        btnBack.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(34, Byte), Integer))
        btnBack.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(34, Byte), Integer))
        btnBack.Appearance.ForeColor = System.Drawing.Color.White
        btnBack.Appearance.Options.UseBackColor = true
        btnBack.Appearance.Options.UseBorderColor = true
        btnBack.Appearance.Options.UseForeColor = true
        btnBack.ButtonColor = TMS.GUI.Control.buttonColor.Default_Color7
        btnBack.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        btnBack.Cursor = System.Windows.Forms.Cursors.Hand
        btnBack.Location = New System.Drawing.Point(11, 371)
        btnBack.Name = "btnBack"
        btnBack.Size = New System.Drawing.Size(82, 23)
        btnBack.TabIndex = 265
        btnBack.Text = "撤销审批"
        CButton28.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(255, Byte), Integer))
        CButton28.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(255, Byte), Integer))
        CButton28.Appearance.ForeColor = System.Drawing.Color.White
        CButton28.Appearance.Options.UseBackColor = true
        CButton28.Appearance.Options.UseBorderColor = true
        CButton28.Appearance.Options.UseForeColor = true
        CButton28.ButtonColor = TMS.GUI.Control.buttonColor.Default_Color4
        CButton28.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        CButton28.Cursor = System.Windows.Forms.Cursors.Hand
        CButton28.Location = New System.Drawing.Point(11, 94)
        CButton28.Name = "CButton28"
        CButton28.Size = New System.Drawing.Size(82, 23)
        CButton28.TabIndex = 8
        CButton28.Text = "保存"
        CButton27.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(170, Byte), Integer))
        CButton27.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(170, Byte), Integer))
        CButton27.Appearance.ForeColor = System.Drawing.Color.White
        CButton27.Appearance.Options.UseBackColor = true
        CButton27.Appearance.Options.UseBorderColor = true
        CButton27.Appearance.Options.UseForeColor = true
        CButton27.ButtonColor = TMS.GUI.Control.buttonColor.Default_Color3
        CButton27.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        CButton27.Cursor = System.Windows.Forms.Cursors.Hand
        CButton27.Location = New System.Drawing.Point(11, 123)
        CButton27.Name = "CButton27"
        CButton27.Size = New System.Drawing.Size(82, 23)
        CButton27.TabIndex = 7
        CButton27.Text = "提交申请"
        btnReject.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(34, Byte), Integer))
        btnReject.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(34, Byte), Integer))
        btnReject.Appearance.ForeColor = System.Drawing.Color.White
        btnReject.Appearance.Options.UseBackColor = true
        btnReject.Appearance.Options.UseBorderColor = true
        btnReject.Appearance.Options.UseForeColor = true
        btnReject.ButtonColor = TMS.GUI.Control.buttonColor.Default_Color7
        btnReject.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        btnReject.Cursor = System.Windows.Forms.Cursors.Hand
        btnReject.Location = New System.Drawing.Point(11, 186)
        btnReject.Name = "btnReject"
        btnReject.Size = New System.Drawing.Size(82, 23)
        btnReject.TabIndex = 6
        btnReject.Text = "退回"
        grdApproved.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        grdApproved.BizType = ""
        grdApproved.CanExport = true
        grdApproved.CanF1Copy = false
        grdApproved.CanPrint = false
        grdApproved.Location = New System.Drawing.Point(98, 211)
        grdApproved.MainView = Me.grvApproved
        grdApproved.Name = "grdApproved"
        grdApproved.QuickUpdateView = false
        grdApproved.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox2})
        grdApproved.RowStyleField = ""
        grdApproved.ShowOdd = true
        grdApproved.ShowRowNumber = false
        grdApproved.Size = New System.Drawing.Size(1158, 197)
        grdApproved.TabIndex = 5
        grdApproved.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvApproved})
        Me.grvApproved.Appearance.FocusedRow.BackColor = System.Drawing.Color.DodgerBlue
        Me.grvApproved.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9!)
        Me.grvApproved.Appearance.FocusedRow.Options.UseBackColor = true
        Me.grvApproved.Appearance.FocusedRow.Options.UseFont = true
        Me.grvApproved.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.DodgerBlue
        Me.grvApproved.Appearance.HideSelectionRow.Options.UseBackColor = true
        Me.grvApproved.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvApproved.Appearance.OddRow.Options.UseBackColor = true
        Me.grvApproved.Appearance.Row.Font = New System.Drawing.Font("微软雅黑", 9!)
        Me.grvApproved.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.grvApproved.Appearance.Row.Options.UseFont = true
        Me.grvApproved.Appearance.Row.Options.UseForeColor = true
        Me.grvApproved.Appearance.SelectedRow.BackColor = System.Drawing.Color.DodgerBlue
        Me.grvApproved.Appearance.SelectedRow.Options.UseBackColor = true
        Me.grvApproved.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.grvApproved.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn47, Me.GridColumn48, Me.GridColumn49, Me.GridColumn50, Me.GridColumn51, Me.GridColumn52, Me.GridColumn53, Me.GridColumn54, Me.GridColumn55, Me.GridColumn57, Me.GridColumn58, Me.GridColumn59, Me.GridColumn56})
        Me.grvApproved.GridControl = Me.grdApproved
        Me.grvApproved.GroupRowHeight = 28
        Me.grvApproved.Name = "grvApproved"
        Me.grvApproved.OptionsPrint.AutoWidth = false
        Me.grvApproved.OptionsView.ColumnAutoWidth = false
        Me.grvApproved.OptionsView.EnableAppearanceOddRow = true
        Me.grvApproved.OptionsView.ShowFooter = true
        Me.grvApproved.OptionsView.ShowGroupPanel = false
        Me.grvApproved.OptionsView.ShowViewCaption = true
        Me.grvApproved.RowHeight = 28
        Me.grvApproved.ViewCaption = "已审核"
        GridColumn47.Caption = "流水号"
        GridColumn47.FieldName = "INTER_ID"
        GridColumn47.Name = "GridColumn47"
        GridColumn47.OptionsColumn.AllowEdit = false
        GridColumn47.Visible = true
        GridColumn47.VisibleIndex = 1
        GridColumn47.Width = 60
        GridColumn48.Caption = "司机"
        GridColumn48.FieldName = "DRIVER"
        GridColumn48.Name = "GridColumn48"
        GridColumn48.OptionsColumn.AllowEdit = false
        GridColumn48.Visible = true
        GridColumn48.VisibleIndex = 3
        GridColumn48.Width = 78
        GridColumn49.Caption = "费用项目"
        GridColumn49.FieldName = "CHARGE_NAME"
        GridColumn49.Name = "GridColumn49"
        GridColumn49.OptionsColumn.AllowEdit = false
        GridColumn49.Visible = true
        GridColumn49.VisibleIndex = 5
        GridColumn49.Width = 91
        GridColumn50.Caption = "金额（扣款填负数）"
        GridColumn50.FieldName = "AMOUNT"
        GridColumn50.Name = "GridColumn50"
        GridColumn50.OptionsColumn.AllowEdit = false
        GridColumn50.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        GridColumn50.Visible = true
        GridColumn50.VisibleIndex = 6
        GridColumn50.Width = 121
        GridColumn51.Caption = "申请人"
        GridColumn51.FieldName = "CREATE_BY"
        GridColumn51.Name = "GridColumn51"
        GridColumn51.OptionsColumn.AllowEdit = false
        GridColumn51.Visible = true
        GridColumn51.VisibleIndex = 8
        GridColumn51.Width = 69
        GridColumn52.Caption = "申请日期"
        GridColumn52.FieldName = "CREATE_DATE"
        GridColumn52.Name = "GridColumn52"
        GridColumn52.OptionsColumn.AllowEdit = false
        GridColumn52.Visible = true
        GridColumn52.VisibleIndex = 9
        GridColumn52.Width = 69
        GridColumn53.Caption = "审核人"
        GridColumn53.FieldName = "APPROVE_BY"
        GridColumn53.Name = "GridColumn53"
        GridColumn53.OptionsColumn.AllowEdit = false
        GridColumn53.Visible = true
        GridColumn53.VisibleIndex = 10
        GridColumn53.Width = 69
        GridColumn54.Caption = "工资月"
        GridColumn54.FieldName = "DRIVER_MONTH"
        GridColumn54.Name = "GridColumn54"
        GridColumn54.OptionsColumn.AllowEdit = false
        GridColumn54.Visible = true
        GridColumn54.VisibleIndex = 11
        GridColumn54.Width = 69
        GridColumn55.Caption = "状态"
        GridColumn55.FieldName = "JS_STATUS"
        GridColumn55.Name = "GridColumn55"
        GridColumn55.OptionsColumn.AllowEdit = false
        GridColumn55.Visible = true
        GridColumn55.VisibleIndex = 0
        GridColumn55.Width = 68
        GridColumn57.Caption = "申请备注"
        GridColumn57.FieldName = "REMARK"
        GridColumn57.Name = "GridColumn57"
        GridColumn57.OptionsColumn.AllowEdit = false
        GridColumn57.Visible = true
        GridColumn57.VisibleIndex = 7
        GridColumn57.Width = 103
        GridColumn58.Caption = "承运单位"
        GridColumn58.FieldName = "GROUP_NAME"
        GridColumn58.Name = "GridColumn58"
        GridColumn58.OptionsColumn.AllowEdit = false
        GridColumn58.Visible = true
        GridColumn58.VisibleIndex = 4
        GridColumn58.Width = 94
        GridColumn59.Caption = "考核对象"
        GridColumn59.ColumnEdit = Me.RepositoryItemComboBox2
        GridColumn59.FieldName = "KAOHE"
        GridColumn59.Name = "GridColumn59"
        GridColumn59.OptionsColumn.AllowEdit = false
        GridColumn59.Visible = true
        GridColumn59.VisibleIndex = 2
        GridColumn59.Width = 87
        Me.RepositoryItemComboBox2.AutoHeight = false
        Me.RepositoryItemComboBox2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox2.Items.AddRange(New Object() {"司机", "承运单位"})
        Me.RepositoryItemComboBox2.Name = "RepositoryItemComboBox2"
        GridColumn56.Caption = "审批备注"
        GridColumn56.FieldName = "APPROVE_REMARK"
        GridColumn56.Name = "GridColumn56"
        GridColumn56.Visible = true
        GridColumn56.VisibleIndex = 12
        GridColumn56.Width = 159
        btnApprove.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(170, Byte), Integer))
        btnApprove.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(170, Byte), Integer))
        btnApprove.Appearance.ForeColor = System.Drawing.Color.White
        btnApprove.Appearance.Options.UseBackColor = true
        btnApprove.Appearance.Options.UseBorderColor = true
        btnApprove.Appearance.Options.UseForeColor = true
        btnApprove.ButtonColor = TMS.GUI.Control.buttonColor.Default_Color3
        btnApprove.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        btnApprove.Cursor = System.Windows.Forms.Cursors.Hand
        btnApprove.Location = New System.Drawing.Point(11, 154)
        btnApprove.Name = "btnApprove"
        btnApprove.Size = New System.Drawing.Size(82, 23)
        btnApprove.TabIndex = 4
        btnApprove.Text = "审核通过"
        CButton24.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        CButton24.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
        CButton24.Appearance.ForeColor = System.Drawing.Color.White
        CButton24.Appearance.Options.UseBackColor = true
        CButton24.Appearance.Options.UseBorderColor = true
        CButton24.Appearance.Options.UseForeColor = true
        CButton24.ButtonColor = TMS.GUI.Control.buttonColor.Default_Color5
        CButton24.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        CButton24.Cursor = System.Windows.Forms.Cursors.Hand
        CButton24.Location = New System.Drawing.Point(11, 65)
        CButton24.Name = "CButton24"
        CButton24.Size = New System.Drawing.Size(82, 23)
        CButton24.TabIndex = 3
        CButton24.Text = "删除"
        CButton23.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        CButton23.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        CButton23.Appearance.ForeColor = System.Drawing.Color.White
        CButton23.Appearance.Options.UseBackColor = true
        CButton23.Appearance.Options.UseBorderColor = true
        CButton23.Appearance.Options.UseForeColor = true
        CButton23.ButtonColor = TMS.GUI.Control.buttonColor.Default_Color2
        CButton23.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        CButton23.Cursor = System.Windows.Forms.Cursors.Hand
        CButton23.Location = New System.Drawing.Point(11, 36)
        CButton23.Name = "CButton23"
        CButton23.Size = New System.Drawing.Size(82, 23)
        CButton23.TabIndex = 2
        CButton23.Text = "新申请"
        CButton22.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(255, Byte), Integer))
        CButton22.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(255, Byte), Integer))
        CButton22.Appearance.ForeColor = System.Drawing.Color.White
        CButton22.Appearance.Options.UseBackColor = true
        CButton22.Appearance.Options.UseBorderColor = true
        CButton22.Appearance.Options.UseForeColor = true
        CButton22.ButtonColor = TMS.GUI.Control.buttonColor.Default_Color4
        CButton22.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        CButton22.Cursor = System.Windows.Forms.Cursors.Hand
        CButton22.Location = New System.Drawing.Point(11, 7)
        CButton22.Name = "CButton22"
        CButton22.Size = New System.Drawing.Size(82, 23)
        CButton22.TabIndex = 1
        CButton22.Text = "刷新"
        grdJS.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        grdJS.BizType = ""
        grdJS.CanExport = true
        grdJS.CanF1Copy = false
        grdJS.CanPrint = false
        grdJS.Location = New System.Drawing.Point(99, 7)
        grdJS.MainView = Me.grvJS
        grdJS.Name = "grdJS"
        grdJS.QuickUpdateView = false
        grdJS.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox1})
        grdJS.RowStyleField = ""
        grdJS.ShowOdd = true
        grdJS.ShowRowNumber = false
        grdJS.Size = New System.Drawing.Size(1158, 196)
        grdJS.TabIndex = 0
        grdJS.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvJS})
        Me.grvJS.Appearance.FocusedRow.BackColor = System.Drawing.Color.DodgerBlue
        Me.grvJS.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9!)
        Me.grvJS.Appearance.FocusedRow.Options.UseBackColor = true
        Me.grvJS.Appearance.FocusedRow.Options.UseFont = true
        Me.grvJS.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.DodgerBlue
        Me.grvJS.Appearance.HideSelectionRow.Options.UseBackColor = true
        Me.grvJS.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvJS.Appearance.OddRow.Options.UseBackColor = true
        Me.grvJS.Appearance.Row.Font = New System.Drawing.Font("微软雅黑", 9!)
        Me.grvJS.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.grvJS.Appearance.Row.Options.UseFont = true
        Me.grvJS.Appearance.Row.Options.UseForeColor = true
        Me.grvJS.Appearance.SelectedRow.BackColor = System.Drawing.Color.DodgerBlue
        Me.grvJS.Appearance.SelectedRow.Options.UseBackColor = true
        Me.grvJS.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.grvJS.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn39, Me.GridColumn34, Me.GridColumn44, Me.GridColumn35, Me.GridColumn36, Me.GridColumn37, Me.GridColumn38, Me.GridColumn40, Me.GridColumn41, Me.GridColumn42, Me.GridColumn43, Me.GridColumn45, Me.GridColumn46})
        Me.grvJS.GridControl = Me.grdJS
        Me.grvJS.GroupRowHeight = 28
        Me.grvJS.Name = "grvJS"
        Me.grvJS.OptionsPrint.AutoWidth = false
        Me.grvJS.OptionsView.ColumnAutoWidth = false
        Me.grvJS.OptionsView.EnableAppearanceOddRow = true
        Me.grvJS.OptionsView.ShowFooter = true
        Me.grvJS.OptionsView.ShowGroupPanel = false
        Me.grvJS.OptionsView.ShowViewCaption = true
        Me.grvJS.RowHeight = 28
        Me.grvJS.ViewCaption = "申请中"
        GridColumn39.Caption = "流水号"
        GridColumn39.FieldName = "INTER_ID"
        GridColumn39.Name = "GridColumn39"
        GridColumn39.OptionsColumn.AllowEdit = false
        GridColumn39.Visible = true
        GridColumn39.VisibleIndex = 1
        GridColumn39.Width = 63
        GridColumn34.Caption = "司机"
        GridColumn34.FieldName = "DRIVER"
        GridColumn34.Name = "GridColumn34"
        GridColumn34.Visible = true
        GridColumn34.VisibleIndex = 3
        GridColumn34.Width = 88
        GridColumn44.Caption = "费用项目"
        GridColumn44.FieldName = "CHARGE_NAME"
        GridColumn44.Name = "GridColumn44"
        GridColumn44.Visible = true
        GridColumn44.VisibleIndex = 5
        GridColumn44.Width = 89
        GridColumn35.Caption = "金额（扣款填负数）"
        GridColumn35.FieldName = "AMOUNT"
        GridColumn35.Name = "GridColumn35"
        GridColumn35.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        GridColumn35.Visible = true
        GridColumn35.VisibleIndex = 6
        GridColumn35.Width = 126
        GridColumn36.Caption = "申请人"
        GridColumn36.FieldName = "CREATE_BY"
        GridColumn36.Name = "GridColumn36"
        GridColumn36.OptionsColumn.AllowEdit = false
        GridColumn36.Visible = true
        GridColumn36.VisibleIndex = 8
        GridColumn36.Width = 108
        GridColumn37.Caption = "申请日期"
        GridColumn37.FieldName = "CREATE_DATE"
        GridColumn37.Name = "GridColumn37"
        GridColumn37.OptionsColumn.AllowEdit = false
        GridColumn37.Visible = true
        GridColumn37.VisibleIndex = 9
        GridColumn37.Width = 108
        GridColumn38.Caption = "审核人"
        GridColumn38.FieldName = "APPROVE_BY"
        GridColumn38.Name = "GridColumn38"
        GridColumn38.Width = 88
        GridColumn40.Caption = "结算月"
        GridColumn40.FieldName = "DRIVER_MONTH"
        GridColumn40.Name = "GridColumn40"
        GridColumn40.Width = 88
        GridColumn41.Caption = "状态"
        GridColumn41.FieldName = "JS_STATUS"
        GridColumn41.Name = "GridColumn41"
        GridColumn41.OptionsColumn.AllowEdit = false
        GridColumn41.Visible = true
        GridColumn41.VisibleIndex = 0
        GridColumn41.Width = 70
        GridColumn42.Caption = "审批备注"
        GridColumn42.FieldName = "APPROVE_REMARK"
        GridColumn42.Name = "GridColumn42"
        GridColumn42.OptionsColumn.AllowEdit = false
        GridColumn42.Visible = true
        GridColumn42.VisibleIndex = 10
        GridColumn42.Width = 196
        GridColumn43.Caption = "申请备注"
        GridColumn43.FieldName = "REMARK"
        GridColumn43.Name = "GridColumn43"
        GridColumn43.Visible = true
        GridColumn43.VisibleIndex = 7
        GridColumn43.Width = 104
        GridColumn45.Caption = "承运单位"
        GridColumn45.FieldName = "GROUP_NAME"
        GridColumn45.Name = "GridColumn45"
        GridColumn45.Visible = true
        GridColumn45.VisibleIndex = 4
        GridColumn45.Width = 100
        GridColumn46.Caption = "考核对象"
        GridColumn46.ColumnEdit = Me.RepositoryItemComboBox1
        GridColumn46.FieldName = "KAOHE"
        GridColumn46.Name = "GridColumn46"
        GridColumn46.Visible = true
        GridColumn46.VisibleIndex = 2
        GridColumn46.Width = 85
        Me.RepositoryItemComboBox1.AutoHeight = false
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Items.AddRange(New Object() {"司机", "承运单位"})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        Me.RepositoryItemComboBox1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Appearance.BackColor = System.Drawing.Color.White
        Appearance.Font = New System.Drawing.Font("微软雅黑", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance.Options.UseBackColor = true
        Appearance.Options.UseFont = true
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96!, 96!)
        Me.ClientSize = New System.Drawing.Size(1266, 780)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.pic6)
        Me.Controls.Add(Me.pic5)
        Me.Controls.Add(Me.pic4)
        Me.Controls.Add(Me.pic3)
        Me.Controls.Add(Me.pic2)
        Me.Controls.Add(Me.pic1)
        Me.Controls.Add(Me.btnImage)
        Me.Controls.Add(Me.btnAttachment)
        Me.Controls.Add(Me.CTextEdit12)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.CTextEdit48)
        Me.Controls.Add(Me.btnConfirm)
        Me.Controls.Add(Me.CButton19)
        Me.Controls.Add(Me.CButton18)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.CTextEdit46)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.edtSjMonth)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.edtRemark)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.edtApply)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.XtraTabControl2)
        Me.Controls.Add(Me.hideContainerBottom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = false
        Me.Name = "frmDamageEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    End Sub


End Class
