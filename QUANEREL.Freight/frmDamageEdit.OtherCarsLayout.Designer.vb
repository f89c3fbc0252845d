Partial Class frmDamageEdit
    Inherits TMS.GUI.Control.CBaseForm

    '注意: 以下过程对于 Windows 窗体设计器是必需的 
    '可以使用 Windows 窗体设计器修改它。
    ' 不要使用代码编辑器修改它。 
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
    '
    'Label83
    '
    Label83.TabIndex = 222
    Label83.Text = "发票"
    Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'CComboBoxEdit3
    '
    Me.CComboBoxEdit3.EditValue = ""
    Me.CComboBoxEdit3.EnterMoveNextControl = True
    Me.CComboBoxEdit3.Location = New System.Drawing.Point(123, 23)
    Me.CComboBoxEdit3.Name = "CComboBoxEdit3"
    Me.CComboBoxEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
    Me.CComboBoxEdit3.Properties.Appearance.Options.UseForeColor = True
    Me.CComboBoxEdit3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
    Me.CComboBoxEdit3.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.CComboBoxEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
    Me.CComboBoxEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.CComboBoxEdit3.Properties.Items.AddRange(New Object() {"待定", "未赔偿", "已赔偿", "不赔偿"})
    Me.CComboBoxEdit3.Size = New System.Drawing.Size(160, 23)
    Me.CComboBoxEdit3.TabIndex = 256
    Me.CComboBoxEdit3.Tag = "IFM_DAMAGE.B_PC"
    Me.CComboBoxEdit3.TypeCode = ""
    '
    'Label59
    '
    Me.Label59.Location = New System.Drawing.Point(19, 24)
    Me.Label59.Name = "Label59"
    Me.Label59.Size = New System.Drawing.Size(101, 21)
    Me.Label59.TabIndex = 257
    Me.Label59.Text = "赔偿"
    Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'CDateEdit5
    '
    Me.CDateEdit5.EditValue = Nothing
    Me.CDateEdit5.EnterMoveNextControl = True
    Me.CDateEdit5.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.CDateEdit5.Location = New System.Drawing.Point(123, 77)
    Me.CDateEdit5.Margin = New System.Windows.Forms.Padding(2)
    Me.CDateEdit5.Name = "CDateEdit5"
    Me.CDateEdit5.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
    Me.CDateEdit5.Properties.Appearance.Options.UseForeColor = True
    Me.CDateEdit5.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
    Me.CDateEdit5.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.CDateEdit5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
    Me.CDateEdit5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.CDateEdit5.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
    Me.CDateEdit5.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
    Me.CDateEdit5.Properties.EditFormat.FormatString = "yyyy-MM-dd"
    Me.CDateEdit5.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
    Me.CDateEdit5.Properties.Mask.EditMask = "yyyy-MM-dd"
    Me.CDateEdit5.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.CDateEdit5.Size = New System.Drawing.Size(160, 23)
    Me.CDateEdit5.TabIndex = 255
    Me.CDateEdit5.Tag = "IFM_DAMAGE.YJRQ"
    '
    'Label85
    '
    Me.Label85.Location = New System.Drawing.Point(19, 78)
    Me.Label85.Name = "Label85"
    Me.Label85.Size = New System.Drawing.Size(101, 21)
    Me.Label85.TabIndex = 254
    Me.Label85.Text = "邮寄日期"
    Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'CTextEdit56
    '
    Me.CTextEdit56.EnterMoveNextControl = True
    Me.CTextEdit56.Location = New System.Drawing.Point(399, 77)
    Me.CTextEdit56.Margin = New System.Windows.Forms.Padding(2)
    Me.CTextEdit56.Name = "CTextEdit56"
    Me.CTextEdit56.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
    Me.CTextEdit56.Properties.Appearance.Options.UseForeColor = True
    Me.CTextEdit56.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
    Me.CTextEdit56.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.CTextEdit56.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
    Me.CTextEdit56.Size = New System.Drawing.Size(160, 23)
    Me.CTextEdit56.TabIndex = 252
    Me.CTextEdit56.Tag = "IFM_DAMAGE.YJDH"
    '
    'Label84
    '
    Me.Label84.Location = New System.Drawing.Point(289, 78)
    Me.Label84.Name = "Label84"
    Me.Label84.Size = New System.Drawing.Size(99, 21)
    Me.Label84.TabIndex = 253
    Me.Label84.Text = "邮寄单号"
    Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'CTextEdit14
    '
    Me.CTextEdit14.EnterMoveNextControl = True
    Me.CTextEdit14.Location = New System.Drawing.Point(123, 104)
    Me.CTextEdit14.Margin = New System.Windows.Forms.Padding(2)
    Me.CTextEdit14.Name = "CTextEdit14"
    Me.CTextEdit14.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
    Me.CTextEdit14.Properties.Appearance.Options.UseForeColor = True
    Me.CTextEdit14.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
    Me.CTextEdit14.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.CTextEdit14.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
    Me.CTextEdit14.Size = New System.Drawing.Size(160, 23)
    Me.CTextEdit14.TabIndex = 248
    Me.CTextEdit14.Tag = "IFM_DAMAGE.MD_AMOUNT"
    '
    'Label28
    '
    Me.Label28.ForeColor = System.Drawing.Color.Blue
    Me.Label28.Location = New System.Drawing.Point(19, 105)
    Me.Label28.Name = "Label28"
    Me.Label28.Size = New System.Drawing.Size(101, 21)
    Me.Label28.TabIndex = 249
    Me.Label28.Text = "买断金额"
    Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'CTextEdit29
    '
    Me.CTextEdit29.EnterMoveNextControl = True
    Me.CTextEdit29.Location = New System.Drawing.Point(123, 158)
    Me.CTextEdit29.Margin = New System.Windows.Forms.Padding(2)
    Me.CTextEdit29.Name = "CTextEdit29"
    Me.CTextEdit29.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
    Me.CTextEdit29.Properties.Appearance.Options.UseForeColor = True
    Me.CTextEdit29.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
    Me.CTextEdit29.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.CTextEdit29.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
    Me.CTextEdit29.Size = New System.Drawing.Size(160, 23)
    Me.CTextEdit29.TabIndex = 245
    Me.CTextEdit29.Tag = "IFM_DAMAGE.WX_AMOUNT"
    '
    'Label40
    '
    Me.Label40.ForeColor = System.Drawing.Color.Blue
    Me.Label40.Location = New System.Drawing.Point(19, 159)
    Me.Label40.Name = "Label40"
    Me.Label40.Size = New System.Drawing.Size(101, 21)
    Me.Label40.TabIndex = 247
    Me.Label40.Text = "维修费"
    Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'CTextEdit28
    '
    Me.CTextEdit28.EnterMoveNextControl = True
    Me.CTextEdit28.Location = New System.Drawing.Point(123, 131)
    Me.CTextEdit28.Margin = New System.Windows.Forms.Padding(2)
    Me.CTextEdit28.Name = "CTextEdit28"
    Me.CTextEdit28.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
    Me.CTextEdit28.Properties.Appearance.Options.UseForeColor = True
    Me.CTextEdit28.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
    Me.CTextEdit28.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.CTextEdit28.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
    Me.CTextEdit28.Size = New System.Drawing.Size(160, 23)
    Me.CTextEdit28.TabIndex = 244
    Me.CTextEdit28.Tag = "IFM_DAMAGE.JJ_AMOUNT"
    '
    'Label14
    '
    Me.Label14.ForeColor = System.Drawing.Color.Blue
    Me.Label14.Location = New System.Drawing.Point(19, 132)
    Me.Label14.Name = "Label14"
    Me.Label14.Size = New System.Drawing.Size(101, 21)
    Me.Label14.TabIndex = 246
    Me.Label14.Text = "降价费"
    Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'CTextEdit37
    '
    Me.CTextEdit37.EnterMoveNextControl = True
    Me.CTextEdit37.Location = New System.Drawing.Point(399, 50)
    Me.CTextEdit37.Margin = New System.Windows.Forms.Padding(2)
    Me.CTextEdit37.Name = "CTextEdit37"
    Me.CTextEdit37.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
    Me.CTextEdit37.Properties.Appearance.Options.UseForeColor = True
    Me.CTextEdit37.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
    Me.CTextEdit37.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.CTextEdit37.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
    Me.CTextEdit37.Size = New System.Drawing.Size(160, 23)
    Me.CTextEdit37.TabIndex = 5
    Me.CTextEdit37.Tag = "IFM_DAMAGE.BAOXIAN_NAME"
    '
    'Label27
    '
    Me.Label27.Location = New System.Drawing.Point(289, 51)
    Me.Label27.Name = "Label27"
    Me.Label27.Size = New System.Drawing.Size(99, 21)
    Me.Label27.TabIndex = 231
    Me.Label27.Text = "保险公司"
    Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'pageOther
    '
    Me.pageOther.Controls.Add(Me.CButton21)
    Me.pageOther.Controls.Add(Me.CButton20)
    Me.pageOther.Controls.Add(Me.grdOther)
    Me.pageOther.Name = "pageOther"
    Me.pageOther.Size = New System.Drawing.Size(567, 229)
    Me.pageOther.Text = "其他质损车"
    '
    'CButton21
    '
    Me.CButton21.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
    Me.CButton21.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
    Me.CButton21.Appearance.ForeColor = System.Drawing.Color.White
    Me.CButton21.Appearance.Options.UseBackColor = True
    Me.CButton21.Appearance.Options.UseBorderColor = True
    Me.CButton21.Appearance.Options.UseForeColor = True
    Me.CButton21.ButtonColor = TMS.GUI.Control.buttonColor.btnDefault
    Me.CButton21.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
    Me.CButton21.Cursor = System.Windows.Forms.Cursors.Hand
    Me.CButton21.Location = New System.Drawing.Point(109, 7)
    Me.CButton21.Name = "CButton21"
    Me.CButton21.Size = New System.Drawing.Size(55, 21)
    Me.CButton21.TabIndex = 2
    Me.CButton21.Text = "删除"
    '
    'CButton20
    '
    Me.CButton20.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
    Me.CButton20.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
    Me.CButton20.Appearance.ForeColor = System.Drawing.Color.White
    Me.CButton20.Appearance.Options.UseBackColor = True
    Me.CButton20.Appearance.Options.UseBorderColor = True
    Me.CButton20.Appearance.Options.UseForeColor = True
    Me.CButton20.ButtonColor = TMS.GUI.Control.buttonColor.btnAdd
    Me.CButton20.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
    Me.CButton20.Cursor = System.Windows.Forms.Cursors.Hand
    Me.CButton20.Location = New System.Drawing.Point(19, 7)
    Me.CButton20.Name = "CButton20"
    Me.CButton20.Size = New System.Drawing.Size(75, 21)
    Me.CButton20.TabIndex = 1
    Me.CButton20.Text = "导入质损车"
    '
    'grdOther
    '
    Me.grdOther.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
    Me.grdOther.BizType = ""
    Me.grdOther.CanExport = True
    Me.grdOther.CanF1Copy = False
    Me.grdOther.CanPrint = False
    Me.grdOther.Location = New System.Drawing.Point(5, 33)
    Me.grdOther.MainView = Me.GridView5
    Me.grdOther.Name = "grdOther"
    Me.grdOther.QuickUpdateView = False
    Me.grdOther.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemButtonEdit1})
    Me.grdOther.RowStyleField = ""
    Me.grdOther.ShowOdd = True
    Me.grdOther.ShowRowNumber = True
    Me.grdOther.Size = New System.Drawing.Size(554, 193)
    Me.grdOther.TabIndex = 0
    Me.grdOther.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
    '
    'GridView5
    '
    Me.GridView5.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.GridView5.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GridView5.Appearance.FocusedRow.Options.UseBackColor = True
    Me.GridView5.Appearance.FocusedRow.Options.UseFont = True
    Me.GridView5.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.GridView5.Appearance.HideSelectionRow.Options.UseBackColor = True
    Me.GridView5.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.GridView5.Appearance.OddRow.Options.UseBackColor = True
    Me.GridView5.Appearance.Row.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GridView5.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
    Me.GridView5.Appearance.Row.Options.UseFont = True
    Me.GridView5.Appearance.Row.Options.UseForeColor = True
    Me.GridView5.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.GridView5.Appearance.SelectedRow.Options.UseBackColor = True
    Me.GridView5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
    Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn26, Me.GridColumn27, Me.GridColumn28, Me.GridColumn29, Me.GridColumn30, Me.GridColumn31, Me.GridColumn32, Me.GridColumn33})
    Me.GridView5.GridControl = Me.grdOther
    Me.GridView5.GroupRowHeight = 28
    Me.GridView5.IndicatorWidth = 40
    Me.GridView5.Name = "GridView5"
    Me.GridView5.OptionsPrint.AutoWidth = False
    Me.GridView5.OptionsView.ColumnAutoWidth = False
    Me.GridView5.OptionsView.EnableAppearanceOddRow = True
    Me.GridView5.OptionsView.ShowFooter = True
    Me.GridView5.OptionsView.ShowGroupPanel = False
    Me.GridView5.RowHeight = 28
    '
    'GridColumn26
    '
    Me.GridColumn26.Caption = "车架号"
    Me.GridColumn26.ColumnEdit = Me.RepositoryItemButtonEdit1
    Me.GridColumn26.FieldName = "VIN"
    Me.GridColumn26.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
    Me.GridColumn26.Name = "GridColumn26"
    Me.GridColumn26.OptionsColumn.ReadOnly = True
    Me.GridColumn26.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count)})
    Me.GridColumn26.Visible = True
    Me.GridColumn26.VisibleIndex = 0
    Me.GridColumn26.Width = 104
    '
    'RepositoryItemButtonEdit1
    '
    Me.RepositoryItemButtonEdit1.AutoHeight = False
    Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
    '
    'GridColumn27
    '
    Me.GridColumn27.Caption = "品牌"
    Me.GridColumn27.FieldName = "BRAND"
    Me.GridColumn27.Name = "GridColumn27"
    Me.GridColumn27.OptionsColumn.AllowEdit = False
    Me.GridColumn27.Visible = True
    Me.GridColumn27.VisibleIndex = 1
    Me.GridColumn27.Width = 86
    '
    'GridColumn28
    '
    Me.GridColumn28.Caption = "车型"
    Me.GridColumn28.FieldName = "CAR_MODEL"
    Me.GridColumn28.Name = "GridColumn28"
    Me.GridColumn28.OptionsColumn.AllowEdit = False
    Me.GridColumn28.Visible = True
    Me.GridColumn28.VisibleIndex = 2
    Me.GridColumn28.Width = 70
    '
    'GridColumn29
    '
    Me.GridColumn29.Caption = "目的地"
    Me.GridColumn29.FieldName = "DEL"
    Me.GridColumn29.Name = "GridColumn29"
    Me.GridColumn29.Visible = True
    Me.GridColumn29.VisibleIndex = 3
    Me.GridColumn29.Width = 80
    '
    'GridColumn30
    '
    Me.GridColumn30.Caption = "损伤类型"
    Me.GridColumn30.FieldName = "DMG_TYPE"
    Me.GridColumn30.Name = "GridColumn30"
    Me.GridColumn30.Visible = True
    Me.GridColumn30.VisibleIndex = 4
    Me.GridColumn30.Width = 69
    '
    'GridColumn31
    '
    Me.GridColumn31.Caption = "估损金额"
    Me.GridColumn31.FieldName = "GU_AMOUNT"
    Me.GridColumn31.Name = "GridColumn31"
    Me.GridColumn31.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
    Me.GridColumn31.Visible = True
    Me.GridColumn31.VisibleIndex = 5
    '
    'GridColumn32
    '
    Me.GridColumn32.Caption = "质损描述"
    Me.GridColumn32.FieldName = "DAMAGE_DESC"
    Me.GridColumn32.Name = "GridColumn32"
    Me.GridColumn32.Visible = True
    Me.GridColumn32.VisibleIndex = 6
    '
    'GridColumn33
    '
    Me.GridColumn33.Caption = "备注"
    Me.GridColumn33.FieldName = "REMARK"
    Me.GridColumn33.Name = "GridColumn33"
    Me.GridColumn33.Visible = True
    Me.GridColumn33.VisibleIndex = 7
    '
    'CTextEdit46
    '
    Me.CTextEdit46.EnterMoveNextControl = True
    Me.CTextEdit46.Location = New System.Drawing.Point(497, 740)
    Me.CTextEdit46.Margin = New System.Windows.Forms.Padding(2)
    Me.CTextEdit46.Name = "CTextEdit46"
    Me.CTextEdit46.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
    Me.CTextEdit46.Properties.Appearance.Options.UseForeColor = True
    Me.CTextEdit46.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
    Me.CTextEdit46.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.CTextEdit46.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
    Me.CTextEdit46.Properties.ReadOnly = True
    Me.CTextEdit46.Size = New System.Drawing.Size(119, 23)
    Me.CTextEdit46.TabIndex = 256
    Me.CTextEdit46.Tag = "IFM_DAMAGE.EXP_NO"
    '
    'Label32
    '
    Me.Label32.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Label32.Location = New System.Drawing.Point(390, 741)
    Me.Label32.Name = "Label32"
    Me.Label32.Size = New System.Drawing.Size(102, 21)
    Me.Label32.TabIndex = 257
    Me.Label32.Text = "报销单号"
    Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'edtSjMonth
    '
    Me.edtSjMonth.EnterMoveNextControl = True
    Me.edtSjMonth.Location = New System.Drawing.Point(497, 713)
    Me.edtSjMonth.Margin = New System.Windows.Forms.Padding(2)
    Me.edtSjMonth.Name = "edtSjMonth"
    Me.edtSjMonth.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
    Me.edtSjMonth.Properties.Appearance.Options.UseForeColor = True
    Me.edtSjMonth.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
    Me.edtSjMonth.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.edtSjMonth.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
    Me.edtSjMonth.Properties.ReadOnly = True
    Me.edtSjMonth.Size = New System.Drawing.Size(119, 23)
    Me.edtSjMonth.TabIndex = 254
    Me.edtSjMonth.Tag = "IFM_DAMAGE.DRIVER_MONTH"
    '
    'Label21
    '
    Me.Label21.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Label21.Location = New System.Drawing.Point(390, 714)
    Me.Label21.Name = "Label21"
    Me.Label21.Size = New System.Drawing.Size(102, 21)
    Me.Label21.TabIndex = 255
    Me.Label21.Text = "工资结算月"
    Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'edtCLJD
    '
    Me.edtCLJD.EditValue = ""
    Me.edtCLJD.EnterMoveNextControl = True
    Me.edtCLJD.Location = New System.Drawing.Point(92, 32)
    Me.edtCLJD.Name = "edtCLJD"
    Me.edtCLJD.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.edtCLJD.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
    Me.edtCLJD.Properties.Appearance.Options.UseFont = True
    Me.edtCLJD.Properties.Appearance.Options.UseForeColor = True
    Me.edtCLJD.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
    Me.edtCLJD.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.edtCLJD.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
    Me.edtCLJD.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
    Me.edtCLJD.Properties.Items.AddRange(New Object() {"接到报案", "上报保险", "资料收集（已打款）", "资料邮寄", "理赔回销", "完结"})
    Me.edtCLJD.Properties.ReadOnly = True
    Me.edtCLJD.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
    Me.edtCLJD.Size = New System.Drawing.Size(128, 23)
    Me.edtCLJD.TabIndex = 184
    Me.edtCLJD.Tag = "IFM_DAMAGE.CLJD"
    Me.edtCLJD.TypeCode = ""
    '
    'Label66
    '
    Me.Label66.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label66.ForeColor = System.Drawing.Color.Blue
    Me.Label66.Location = New System.Drawing.Point(24, 33)
    Me.Label66.Name = "Label66"
    Me.Label66.Size = New System.Drawing.Size(100, 21)
    Me.Label66.TabIndex = 185
    Me.Label66.Text = "处理进度"
    Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'edtRemark
    '
    Me.edtRemark.EnterMoveNextControl = True
    Me.edtRemark.Location = New System.Drawing.Point(101, 713)
    Me.edtRemark.Margin = New System.Windows.Forms.Padding(2)
    Me.edtRemark.Name = "edtRemark"
    Me.edtRemark.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
    Me.edtRemark.Properties.Appearance.Options.UseForeColor = True
    Me.edtRemark.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
    Me.edtRemark.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.edtRemark.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
    Me.edtRemark.Size = New System.Drawing.Size(280, 23)
    Me.edtRemark.TabIndex = 186
    Me.edtRemark.Tag = "IFM_DAMAGE.REMARK"
    '
    'Label16
    '
    Me.Label16.Location = New System.Drawing.Point(25, 713)
    Me.Label16.Name = "Label16"
    Me.Label16.Size = New System.Drawing.Size(64, 21)
    Me.Label16.TabIndex = 187
    Me.Label16.Text = "备注"
    Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'btnImage
    '
    Me.btnImage.Appearance.BackColor = System.Drawing.Color.White
    Me.btnImage.Appearance.BorderColor = System.Drawing.Color.Black
    Me.btnImage.Appearance.ForeColor = System.Drawing.Color.Black
    Me.btnImage.Appearance.Options.UseBackColor = True
    Me.btnImage.Appearance.Options.UseBorderColor = True
    Me.btnImage.Appearance.Options.UseForeColor = True
    Me.btnImage.ButtonColor = TMS.GUI.Control.buttonColor.btnDefault1
    Me.btnImage.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
    Me.btnImage.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnImage.Location = New System.Drawing.Point(643, 9)
    Me.btnImage.Name = "btnImage"
    Me.btnImage.Size = New System.Drawing.Size(105, 20)
    Me.btnImage.TabIndex = 188
    Me.btnImage.Text = "刷新所有图片"
    '
    'pic5
    '
    Me.pic5.Location = New System.Drawing.Point(829, 165)
    Me.pic5.Name = "pic5"
    Me.pic5.Properties.NullText = "图片加载中..."
    Me.pic5.Properties.ReadOnly = True
    Me.pic5.Properties.ShowMenu = False
    Me.pic5.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
    Me.pic5.Size = New System.Drawing.Size(182, 128)
    Me.pic5.TabIndex = 230
    '
    'pic4
    '
    Me.pic4.Location = New System.Drawing.Point(643, 165)
    Me.pic4.Name = "pic4"
    Me.pic4.Properties.NullText = "图片加载中..."
    Me.pic4.Properties.ReadOnly = True
    Me.pic4.Properties.ShowMenu = False
    Me.pic4.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
    Me.pic4.Size = New System.Drawing.Size(182, 128)
    Me.pic4.TabIndex = 229
    '
    'pic3
    '
    Me.pic3.Location = New System.Drawing.Point(1014, 34)
    Me.pic3.Name = "pic3"
    Me.pic3.Properties.NullText = "图片加载中..."
    Me.pic3.Properties.ReadOnly = True
    Me.pic3.Properties.ShowMenu = False
    Me.pic3.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
    Me.pic3.Size = New System.Drawing.Size(182, 128)
    Me.pic3.TabIndex = 186
    '
    'pic2
    '
    Me.pic2.Location = New System.Drawing.Point(829, 34)
    Me.pic2.Name = "pic2"
    Me.pic2.Properties.NullText = "图片加载中..."
    Me.pic2.Properties.ReadOnly = True
    Me.pic2.Properties.ShowMenu = False
    Me.pic2.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
    Me.pic2.Size = New System.Drawing.Size(182, 128)
    Me.pic2.TabIndex = 185
    '
    'pic1
    '
    Me.pic1.Location = New System.Drawing.Point(643, 34)
    Me.pic1.Name = "pic1"
    Me.pic1.Properties.NullText = "图片加载中..."
    Me.pic1.Properties.ReadOnly = True
    Me.pic1.Properties.ShowMenu = False
    Me.pic1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
    Me.pic1.Size = New System.Drawing.Size(182, 128)
    Me.pic1.TabIndex = 184
    '
    'Label41
    '
    Me.Label41.Location = New System.Drawing.Point(25, 741)
    Me.Label41.Name = "Label41"
    Me.Label41.Size = New System.Drawing.Size(77, 21)
    Me.Label41.TabIndex = 126
    Me.Label41.Text = "申请人"
    Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'pic6
    '
    Me.pic6.Location = New System.Drawing.Point(1014, 165)
    Me.pic6.Name = "pic6"
    Me.pic6.Properties.NullText = "图片加载中..."
    Me.pic6.Properties.ReadOnly = True
    Me.pic6.Properties.ShowMenu = False
    Me.pic6.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
    Me.pic6.Size = New System.Drawing.Size(182, 128)
    Me.pic6.TabIndex = 231
    '
    'bgwPic
    '
    Me.bgwPic.WorkerReportsProgress = True
    '
    'XtraTabControl2
    '
    Me.XtraTabControl2.Location = New System.Drawing.Point(643, 301)
    Me.XtraTabControl2.Name = "XtraTabControl2"
    Me.XtraTabControl2.SelectedTabPage = Me.XtraTabPage3
    Me.XtraTabControl2.Size = New System.Drawing.Size(609, 274)
    Me.XtraTabControl2.TabIndex = 232
    Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage3, Me.XtraTabPage4, Me.XtraTabPage9})
    Me.XtraTabControl2.TabPageWidth = 150
    '
    'XtraTabPage3
    '
    Me.XtraTabPage3.Controls.Add(Me.Label54)
    Me.XtraTabPage3.Controls.Add(Me.CTextEdit38)
    Me.XtraTabPage3.Controls.Add(Me.btnBackCreateBy)
    Me.XtraTabPage3.Controls.Add(Me.CButton12)
    Me.XtraTabPage3.Controls.Add(Me.Label64)
    Me.XtraTabPage3.Controls.Add(Me.CTextEdit45)
    Me.XtraTabPage3.Controls.Add(Me.CTextEdit42)
    Me.XtraTabPage3.Controls.Add(Me.Label62)
    Me.XtraTabPage3.Controls.Add(Me.CMemoEdit1)
    Me.XtraTabPage3.Controls.Add(Me.btnK6)
    Me.XtraTabPage3.Controls.Add(Me.btnK5)
    Me.XtraTabPage3.Controls.Add(Me.btnK4)
    Me.XtraTabPage3.Controls.Add(Me.btnK3)
    Me.XtraTabPage3.Controls.Add(Me.CTextEdit36)
    Me.XtraTabPage3.Controls.Add(Me.Label51)
    Me.XtraTabPage3.Controls.Add(Me.CTextEdit41)
    Me.XtraTabPage3.Controls.Add(Me.Label61)
    Me.XtraTabPage3.Controls.Add(Me.CTextEdit35)
    Me.XtraTabPage3.Controls.Add(Me.Label50)
    Me.XtraTabPage3.Controls.Add(Me.CTextEdit33)
    Me.XtraTabPage3.Controls.Add(Me.Label49)
    Me.XtraTabPage3.Controls.Add(Me.btnK2)
    Me.XtraTabPage3.Controls.Add(Me.CButton6)
    Me.XtraTabPage3.Controls.Add(Me.Label48)
    Me.XtraTabPage3.Controls.Add(Me.CButton5)
    Me.XtraTabPage3.Controls.Add(Me.CButton4)
    Me.XtraTabPage3.Controls.Add(Me.Label46)
    Me.XtraTabPage3.Controls.Add(Me.CTextEdit32)
    Me.XtraTabPage3.Controls.Add(Me.Label44)
    Me.XtraTabPage3.Controls.Add(Me.edtNextUser)
    Me.XtraTabPage3.Name = "XtraTabPage3"
    Me.XtraTabPage3.Size = New System.Drawing.Size(601, 245)
    Me.XtraTabPage3.Text = "签字流转"
    '
    'Label54
    '
    Me.Label54.Location = New System.Drawing.Point(248, 43)
    Me.Label54.Name = "Label54"
    Me.Label54.Size = New System.Drawing.Size(72, 21)
    Me.Label54.TabIndex = 235
    Me.Label54.Text = "财务核对"
    Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'CTextEdit38
    '
    Me.CTextEdit38.EnterMoveNextControl = True
    Me.CTextEdit38.Location = New System.Drawing.Point(325, 42)
    Me.CTextEdit38.Margin = New System.Windows.Forms.Padding(2)
    Me.CTextEdit38.Name = "CTextEdit38"
    Me.CTextEdit38.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
    Me.CTextEdit38.Properties.Appearance.Options.UseForeColor = True
    Me.CTextEdit38.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
    Me.CTextEdit38.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.CTextEdit38.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
    Me.CTextEdit38.Properties.ReadOnly = True
    Me.CTextEdit38.Size = New System.Drawing.Size(160, 23)
    Me.CTextEdit38.TabIndex = 234
    Me.CTextEdit38.Tag = "IFM_DAMAGE.K5"
    '
    'btnBackCreateBy
    '
    Me.btnBackCreateBy.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
    Me.btnBackCreateBy.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
    Me.btnBackCreateBy.Appearance.ForeColor = System.Drawing.Color.White
    Me.btnBackCreateBy.Appearance.Options.UseBackColor = True
    Me.btnBackCreateBy.Appearance.Options.UseBorderColor = True
    Me.btnBackCreateBy.Appearance.Options.UseForeColor = True
    Me.btnBackCreateBy.ButtonColor = TMS.GUI.Control.buttonColor.btnDefault
    Me.btnBackCreateBy.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
    Me.btnBackCreateBy.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnBackCreateBy.Location = New System.Drawing.Point(367, 203)
    Me.btnBackCreateBy.Name = "btnBackCreateBy"
    Me.btnBackCreateBy.Size = New System.Drawing.Size(107, 23)
    Me.btnBackCreateBy.TabIndex = 246
    Me.btnBackCreateBy.Text = "返回给经办人"
    '
    'CButton12
    '
    Me.CButton12.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
    Me.CButton12.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
    Me.CButton12.Appearance.ForeColor = System.Drawing.Color.Black
    Me.CButton12.Appearance.Options.UseBackColor = True
    Me.CButton12.Appearance.Options.UseBorderColor = True
    Me.CButton12.Appearance.Options.UseForeColor = True
    Me.CButton12.ButtonColor = TMS.GUI.Control.buttonColor.btnDefault2
    Me.CButton12.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
    Me.CButton12.Cursor = System.Windows.Forms.Cursors.Hand
    Me.CButton12.Location = New System.Drawing.Point(278, 203)
    Me.CButton12.Name = "CButton12"
    Me.CButton12.Size = New System.Drawing.Size(75, 23)
    Me.CButton12.TabIndex = 245
    Me.CButton12.Text = "撤回"
    '
    'Label64
    '
    Me.Label64.Location = New System.Drawing.Point(9, 205)
    Me.Label64.Name = "Label64"
    Me.Label64.Size = New System.Drawing.Size(58, 21)
    Me.Label64.TabIndex = 244
    Me.Label64.Text = "提交给"
    Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'CTextEdit45
    '
    Me.CTextEdit45.EnterMoveNextControl = True
    Me.CTextEdit45.Location = New System.Drawing.Point(428, 166)
    Me.CTextEdit45.Margin = New System.Windows.Forms.Padding(2)
    Me.CTextEdit45.Name = "CTextEdit45"
    Me.CTextEdit45.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
    Me.CTextEdit45.Properties.Appearance.Options.UseForeColor = True
    Me.CTextEdit45.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
    Me.CTextEdit45.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.CTextEdit45.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
    Me.CTextEdit45.Properties.ReadOnly = True
    Me.CTextEdit45.Size = New System.Drawing.Size(93, 23)
    Me.CTextEdit45.TabIndex = 243
    Me.CTextEdit45.Tag = "IFM_DAMAGE.CURR_USER"
    '
    'CTextEdit42
    '
    Me.CTextEdit42.EnterMoveNextControl = True
    Me.CTextEdit42.Location = New System.Drawing.Point(444, 129)
    Me.CTextEdit42.Margin = New System.Windows.Forms.Padding(2)
    Me.CTextEdit42.Name = "CTextEdit42"
    Me.CTextEdit42.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
    Me.CTextEdit42.Properties.Appearance.Options.UseForeColor = True
    Me.CTextEdit42.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
    Me.CTextEdit42.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.CTextEdit42.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
    Me.CTextEdit42.Properties.ReadOnly = True
    Me.CTextEdit42.Size = New System.Drawing.Size(88, 23)
    Me.CTextEdit42.TabIndex = 241
    Me.CTextEdit42.Tag = "IFM_DAMAGE.K6"
    '
    'Label62
    '
    Me.Label62.Location = New System.Drawing.Point(37, 131)
    Me.Label62.Name = "Label62"
    Me.Label62.Size = New System.Drawing.Size(55, 21)
    Me.Label62.TabIndex = 240
    Me.Label62.Text = "提交人"
    Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'CMemoEdit1
    '
    Me.CMemoEdit1.EnterMoveNextControl = True
    Me.CMemoEdit1.Location = New System.Drawing.Point(91, 76)
    Me.CMemoEdit1.Name = "CMemoEdit1"
    Me.CMemoEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
    Me.CMemoEdit1.Properties.Appearance.Options.UseForeColor = True
    Me.CMemoEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
    Me.CMemoEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.CMemoEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
    Me.CMemoEdit1.Properties.ReadOnly = True
    Me.CMemoEdit1.Size = New System.Drawing.Size(379, 50)
    Me.CMemoEdit1.TabIndex = 238
    Me.CMemoEdit1.Tag = "IFM_DAMAGE.K4 "
    '
    'btnK6
    '
    Me.btnK6.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
    Me.btnK6.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
    Me.btnK6.Appearance.ForeColor = System.Drawing.Color.White
    Me.btnK6.Appearance.Options.UseBackColor = True
    Me.btnK6.Appearance.Options.UseBorderColor = True
    Me.btnK6.Appearance.Options.UseForeColor = True
    Me.btnK6.ButtonColor = TMS.GUI.Control.buttonColor.btnAdd
    Me.btnK6.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
    Me.btnK6.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnK6.Location = New System.Drawing.Point(292, 155)
    Me.btnK6.Name = "btnK6"
    Me.btnK6.Size = New System.Drawing.Size(75, 22)
    Me.btnK6.TabIndex = 237
    Me.btnK6.Text = "提交"
    '
    'btnK5
    '
    Me.btnK5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
    Me.btnK5.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
    Me.btnK5.Appearance.ForeColor = System.Drawing.Color.White
    Me.btnK5.Appearance.Options.UseBackColor = True
    Me.btnK5.Appearance.Options.UseBorderColor = True
    Me.btnK5.Appearance.Options.UseForeColor = True
    Me.btnK5.ButtonColor = TMS.GUI.Control.buttonColor.btnDefault
    Me.btnK5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
    Me.btnK5.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnK5.Location = New System.Drawing.Point(203, 155)
    Me.btnK5.Name = "btnK5"
    Me.btnK5.Size = New System.Drawing.Size(75, 22)
    Me.btnK5.TabIndex = 236
    Me.btnK5.Text = "撤回"
    '
    'btnK4
    '
    Me.btnK4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
    Me.btnK4.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
    Me.btnK4.Appearance.ForeColor = System.Drawing.Color.White
    Me.btnK4.Appearance.Options.UseBackColor = True
    Me.btnK4.Appearance.Options.UseBorderColor = True
    Me.btnK4.Appearance.Options.UseForeColor = True
    Me.btnK4.ButtonColor = TMS.GUI.Control.buttonColor.btnDefault
    Me.btnK4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
    Me.btnK4.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnK4.Location = New System.Drawing.Point(180, 131)
    Me.btnK4.Name = "btnK4"
    Me.btnK4.Size = New System.Drawing.Size(96, 22)
    Me.btnK4.TabIndex = 235
    Me.btnK4.Text = "理保部审核"
    '
    'btnK3
    '
    Me.btnK3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
    Me.btnK3.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
    Me.btnK3.Appearance.ForeColor = System.Drawing.Color.White
    Me.btnK3.Appearance.Options.UseBackColor = True
    Me.btnK3.Appearance.Options.UseBorderColor = True
    Me.btnK3.Appearance.Options.UseForeColor = True
    Me.btnK3.ButtonColor = TMS.GUI.Control.buttonColor.btnDefault
    Me.btnK3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
    Me.btnK3.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnK3.Location = New System.Drawing.Point(180, 104)
    Me.btnK3.Name = "btnK3"
    Me.btnK3.Size = New System.Drawing.Size(89, 22)
    Me.btnK3.TabIndex = 234
    Me.btnK3.Text = "理赔科受理"
    '
    'CTextEdit36
    '
    Me.CTextEdit36.EnterMoveNextControl = True
    Me.CTextEdit36.Location = New System.Drawing.Point(92, 18)
    Me.CTextEdit36.Margin = New System.Windows.Forms.Padding(2)
    Me.CTextEdit36.Name = "CTextEdit36"
    Me.CTextEdit36.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
    Me.CTextEdit36.Properties.Appearance.Options.UseForeColor = True
    Me.CTextEdit36.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
    Me.CTextEdit36.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.CTextEdit36.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
    Me.CTextEdit36.Properties.ReadOnly = True
    Me.CTextEdit36.Size = New System.Drawing.Size(162, 23)
    Me.CTextEdit36.TabIndex = 228
    Me.CTextEdit36.Tag = "IFM_DAMAGE.CURR_USER"
    '
    'Label51
    '
    Me.Label51.Location = New System.Drawing.Point(9, 18)
    Me.Label51.Name = "Label51"
    Me.Label51.Size = New System.Drawing.Size(83, 21)
    Me.Label51.TabIndex = 227
    Me.Label51.Text = "下一步处理人"
    Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'CTextEdit41
    '
    Me.CTextEdit41.EnterMoveNextControl = True
    Me.CTextEdit41.Location = New System.Drawing.Point(192, 42)
    Me.CTextEdit41.Margin = New System.Windows.Forms.Padding(2)
    Me.CTextEdit41.Name = "CTextEdit41"
    Me.CTextEdit41.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
    Me.CTextEdit41.Properties.Appearance.Options.UseForeColor = True
    Me.CTextEdit41.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
    Me.CTextEdit41.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.CTextEdit41.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
    Me.CTextEdit41.Properties.ReadOnly = True
    Me.CTextEdit41.Size = New System.Drawing.Size(93, 23)
    Me.CTextEdit41.TabIndex = 225
    Me.CTextEdit41.Tag = "IFM_DAMAGE.K3"
    '
    'Label61
    '
    Me.Label61.Location = New System.Drawing.Point(120, 42)
    Me.Label61.Name = "Label61"
    Me.Label61.Size = New System.Drawing.Size(72, 21)
    Me.Label61.TabIndex = 224
    Me.Label61.Text = "理赔科受理"
    Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'CTextEdit35
    '
    Me.CTextEdit35.EnterMoveNextControl = True
    Me.CTextEdit35.Location = New System.Drawing.Point(509, 105)
    Me.CTextEdit35.Margin = New System.Windows.Forms.Padding(2)
    Me.CTextEdit35.Name = "CTextEdit35"
    Me.CTextEdit35.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
    Me.CTextEdit35.Properties.Appearance.Options.UseForeColor = True
    Me.CTextEdit35.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
    Me.CTextEdit35.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.CTextEdit35.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
    Me.CTextEdit35.Properties.ReadOnly = True
    Me.CTextEdit35.Size = New System.Drawing.Size(19, 23)
    Me.CTextEdit35.TabIndex = 216
    Me.CTextEdit35.Tag = "IFM_DAMAGE.K6_XUHAO"
    '
    'Label50
    '
    Me.Label50.Location = New System.Drawing.Point(522, 238)
    Me.Label50.Name = "Label50"
    Me.Label50.Size = New System.Drawing.Size(75, 21)
    Me.Label50.TabIndex = 215
    Me.Label50.Text = "审批序号"
    Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'CTextEdit33
    '
    Me.CTextEdit33.EnterMoveNextControl = True
    Me.CTextEdit33.Location = New System.Drawing.Point(505, 238)
    Me.CTextEdit33.Margin = New System.Windows.Forms.Padding(2)
    Me.CTextEdit33.Name = "CTextEdit33"
    Me.CTextEdit33.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
    Me.CTextEdit33.Properties.Appearance.Options.UseForeColor = True
    Me.CTextEdit33.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
    Me.CTextEdit33.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.CTextEdit33.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
    Me.CTextEdit33.Properties.ReadOnly = True
    Me.CTextEdit33.Size = New System.Drawing.Size(22, 23)
    Me.CTextEdit33.TabIndex = 213
    Me.CTextEdit33.Visible = False
    '
    'Label49
    '
    Me.Label49.Location = New System.Drawing.Point(498, 261)
    Me.Label49.Name = "Label49"
    Me.Label49.Size = New System.Drawing.Size(99, 21)
    Me.Label49.TabIndex = 212
    Me.Label49.Text = "审批序号"
    Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Label49.Visible = False
    '
    'btnK2
    '
    Me.btnK2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
    Me.btnK2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
    Me.btnK2.Appearance.ForeColor = System.Drawing.Color.White
    Me.btnK2.Appearance.Options.UseBackColor = True
    Me.btnK2.Appearance.Options.UseBorderColor = True
    Me.btnK2.Appearance.Options.UseForeColor = True
    Me.btnK2.ButtonColor = TMS.GUI.Control.buttonColor.btnDefault
    Me.btnK2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
    Me.btnK2.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnK2.Location = New System.Drawing.Point(397, 109)
    Me.btnK2.Name = "btnK2"
    Me.btnK2.Size = New System.Drawing.Size(109, 22)
    Me.btnK2.TabIndex = 201
    Me.btnK2.Text = "对口业务部确认"
    '
    'CButton6
    '
    Me.CButton6.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
    Me.CButton6.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
    Me.CButton6.Appearance.ForeColor = System.Drawing.Color.White
    Me.CButton6.Appearance.Options.UseBackColor = True
    Me.CButton6.Appearance.Options.UseBorderColor = True
    Me.CButton6.Appearance.Options.UseForeColor = True
    Me.CButton6.ButtonColor = TMS.GUI.Control.buttonColor.btnAdd
    Me.CButton6.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
    Me.CButton6.Cursor = System.Windows.Forms.Cursors.Hand
    Me.CButton6.Location = New System.Drawing.Point(69, 155)
    Me.CButton6.Name = "CButton6"
    Me.CButton6.Size = New System.Drawing.Size(83, 22)
    Me.CButton6.TabIndex = 200
    Me.CButton6.Text = "提交"
    '
    'Label48
    '
    Me.Label48.Location = New System.Drawing.Point(106, 73)
    Me.Label48.Name = "Label48"
    Me.Label48.Size = New System.Drawing.Size(86, 21)
    Me.Label48.TabIndex = 199
    Me.Label48.Text = "批示意见"
    Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'CButton5
    '
    Me.CButton5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
    Me.CButton5.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
    Me.CButton5.Appearance.ForeColor = System.Drawing.Color.White
    Me.CButton5.Appearance.Options.UseBackColor = True
    Me.CButton5.Appearance.Options.UseBorderColor = True
    Me.CButton5.Appearance.Options.UseForeColor = True
    Me.CButton5.ButtonColor = TMS.GUI.Control.buttonColor.btnDefault
    Me.CButton5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
    Me.CButton5.Cursor = System.Windows.Forms.Cursors.Hand
    Me.CButton5.Location = New System.Drawing.Point(158, 155)
    Me.CButton5.Name = "CButton5"
    Me.CButton5.Size = New System.Drawing.Size(83, 22)
    Me.CButton5.TabIndex = 202
    Me.CButton5.Text = "撤回"
    '
    'CButton4
    '
    Me.CButton4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
    Me.CButton4.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
    Me.CButton4.Appearance.ForeColor = System.Drawing.Color.White
    Me.CButton4.Appearance.Options.UseBackColor = True
    Me.CButton4.Appearance.Options.UseBorderColor = True
    Me.CButton4.Appearance.Options.UseForeColor = True
    Me.CButton4.ButtonColor = TMS.GUI.Control.buttonColor.btnDefault
    Me.CButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
    Me.CButton4.Cursor = System.Windows.Forms.Cursors.Hand
    Me.CButton4.Location = New System.Drawing.Point(193, 76)
    Me.CButton4.Name = "CButton4"
    Me.CButton4.Size = New System.Drawing.Size(98, 22)
    Me.CButton4.TabIndex = 204
    Me.CButton4.Text = "客服部财务"
    '
    'Label46
    '
    Me.Label46.Location = New System.Drawing.Point(9, 77)
    Me.Label46.Name = "Label46"
    Me.Label46.Size = New System.Drawing.Size(83, 21)
    Me.Label46.TabIndex = 198
    Me.Label46.Text = "提交人"
    Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'CTextEdit32
    '
    Me.CTextEdit32.EnterMoveNextControl = True
    Me.CTextEdit32.Location = New System.Drawing.Point(92, 44)
    Me.CTextEdit32.Margin = New System.Windows.Forms.Padding(2)
    Me.CTextEdit32.Name = "CTextEdit32"
    Me.CTextEdit32.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
    Me.CTextEdit32.Properties.Appearance.Options.UseForeColor = True
    Me.CTextEdit32.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
    Me.CTextEdit32.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.CTextEdit32.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
    Me.CTextEdit32.Properties.ReadOnly = True
    Me.CTextEdit32.Size = New System.Drawing.Size(92, 23)
    Me.CTextEdit32.TabIndex = 196
    Me.CTextEdit32.Tag = "IFM_DAMAGE.K1"
    '
    'Label44
    '
    Me.Label44.Location = New System.Drawing.Point(37, 44)
    Me.Label44.Name = "Label44"
    Me.Label44.Size = New System.Drawing.Size(55, 21)
    Me.Label44.TabIndex = 195
    Me.Label44.Text = "提交人"
    Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'edtNextUser
    '
    Me.edtNextUser.EnterMoveNextControl = True
    Me.edtNextUser.Location = New System.Drawing.Point(169, 18)
    Me.edtNextUser.Margin = New System.Windows.Forms.Padding(2)
    Me.edtNextUser.Name = "edtNextUser"
    Me.edtNextUser.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
    Me.edtNextUser.Properties.Appearance.Options.UseForeColor = True
    Me.edtNextUser.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
    Me.edtNextUser.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.edtNextUser.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
    Me.edtNextUser.Properties.ReadOnly = True
    Me.edtNextUser.Size = New System.Drawing.Size(117, 23)
    Me.edtNextUser.TabIndex = 193
    Me.edtNextUser.Tag = "IFM_DAMAGE.K2"
    '
    'frmDamageEdit
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
    Me.AutoScroll = True
    Me.ClientSize = New System.Drawing.Size(1279, 1020)

    End Sub
End Class
